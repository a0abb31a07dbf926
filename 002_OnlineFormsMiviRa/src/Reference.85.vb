' Client proxies and XML message types for calling remote update and find operations over WCF.
' Each PortTypeClient class derives from ClientBase, bound to its contract interface. Its public
' method wraps the caller's payload object in a Request message contract, calls itself through the
' interface so that the explicit implementation forwards the request to the base channel, and
' unwraps one field of the reply. The update and find payload classes are XmlSerializer types that
' carry a record, an optional sort list and a facade attribute; the facade value set by the
' constructor is only written when its Specified flag is True. Each payload and record class
' raises PropertyChanged from every setter, so bound views can track edits.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class updateAeIRecEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeIRecEPortType)
    Implements OnlineForms.MiviRa.updateAeIRecEPortType
    
    ''' <summary>
    ''' Builds the client from the one endpoint configured for this contract in the application
    ''' configuration; ClientBase throws if it finds no such endpoint, or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration, for when several endpoints share this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named endpoint's binding and behaviors but replaces its address with the given URI
    ''' string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string form, but takes an EndpointAddress object, which can also carry identity
    ''' and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration: the binding and the address both come from code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation, hidden from IntelliSense by EditorBrowsable Advanced. It
    ''' passes the full message contract to the channel, which serializes it and makes the remote
    ''' call synchronously; faults and communication failures reach the caller as exceptions. The
    ''' reply type is shared with the other update operation in this file.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAeIRecEPortType_updateAeIRecE(ByVal request As OnlineForms.MiviRa.updateAeIRecERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeIRecEPortType.updateAeIRecE
        Return MyBase.Channel.updateAeIRecE(request)
    End Function
    
    ''' <summary>
    ''' The entry point most callers use: it takes only the payload, builds the request wrapper
    ''' itself and returns just the success part of the reply.
    ''' </summary>
    Public Function updateAeIRecE(ByVal updateAeIRecE1 As OnlineForms.MiviRa.updateAeIRecE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeIRecERequest = New OnlineForms.MiviRa.updateAeIRecERequest()
        inValue.updateAeIRecE = updateAeIRecE1
        ' The cast reaches the interface member, whose implementation is the forwarding method
        ' above. A plain call by name would resolve to this public overload, which takes the bare
        ' payload and not the request wrapper.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeIRecEPortType).updateAeIRecE(inValue)
        ' Unwrapping here means callers never handle the message contract for the synchronous
        ' call.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Returns the channel's task as it is, without awaiting it, so any failure shows up when the
    ''' caller awaits the task and not here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAeIRecEPortType_updateAeIRecEAsync(ByVal request As OnlineForms.MiviRa.updateAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeIRecEPortType.updateAeIRecEAsync
        Return MyBase.Channel.updateAeIRecEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this returns the whole reply wrapper, so callers must read
    ''' success from the task's result themselves.
    ''' </summary>
    Public Function updateAeIRecEAsync(ByVal updateAeIRecE As OnlineForms.MiviRa.updateAeIRecE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeIRecERequest = New OnlineForms.MiviRa.updateAeIRecERequest()
        inValue.updateAeIRecE = updateAeIRecE
        ' The same interface cast as in the synchronous method selects the async forwarding
        ' implementation.
        Return CType(Me,OnlineForms.MiviRa.updateAeIRecEPortType).updateAeIRecEAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class updateAeSCtrE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to be updated; it is written as the first child element because its property has
    ''' Order 0.
    ''' </summary>
    Private aeSCtrEField As AeSCtrEType
    
    ''' <summary>
    ''' Backing value for the facade XML attribute on the payload element.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Tells XmlSerializer whether facade is written. While it is False the attribute is left out
    ''' of the request, even though the constructor sets a value. After deserialization it shows
    ''' whether the incoming XML carried the attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to CONTRACT, so a caller who only sets facadeSpecified to True sends that
        ' value. If facadeSpecified stays False, the preset never reaches the wire.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSCtrE() As AeSCtrEType
        Get
            Return Me.aeSCtrEField
        End Get
        Set
            Me.aeSCtrEField = value
            ' Every assignment raises the event, even when the new value equals the old one, so
            ' listeners can get repeated notifications.
            Me.RaisePropertyChanged("aeSCtrE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Switching the flag notifies too, so bound views can react when the attribute is
            ' turned on or off.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' A VB event declaration creates a hidden backing delegate field named PropertyChangedEvent,
    ''' which RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by every setter. The name passed must match the property name exactly, or binding
    ''' frameworks will not match it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local before testing it means that a handler removed on
        ' another thread between the test and the call cannot cause a null reference.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, and no event is raised.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class updateAeSCtrERequest
    
    ''' <summary>
    ''' Because the class sets IsWrapped to False, this member is the message body itself. Its
    ''' element appears directly in the SOAP body, in the given namespace, with no extra wrapper
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSCtrE As OnlineForms.MiviRa.updateAeSCtrE
    
    ''' <summary>
    ''' The parameterless constructor lets the framework create the message before it fills the
    ''' field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps a payload in one step. The client methods in this file set the field after
    ''' construction instead.
    ''' </summary>
    Public Sub New(ByVal updateAeSCtrE As OnlineForms.MiviRa.updateAeSCtrE)
        MyBase.New
        Me.updateAeSCtrE = updateAeSCtrE
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class updateAeSCtrEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeSCtrEPortType)
    Implements OnlineForms.MiviRa.updateAeSCtrEPortType
    
    ''' <summary>
    ''' These constructors mirror those of the first client: default endpoint, named endpoint, named
    ''' endpoint with a replacement address, or binding and address supplied in code.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Forwards the full request to the channel. Like the other update operation, it replies with
    ''' updateAePPhsPredResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAeSCtrEPortType_updateAeSCtrE(ByVal request As OnlineForms.MiviRa.updateAeSCtrERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeSCtrEPortType.updateAeSCtrE
        Return MyBase.Channel.updateAeSCtrE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, calls through the interface so that the explicit implementation runs, and
    ''' returns only success.
    ''' </summary>
    Public Function updateAeSCtrE(ByVal updateAeSCtrE1 As OnlineForms.MiviRa.updateAeSCtrE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeSCtrERequest = New OnlineForms.MiviRa.updateAeSCtrERequest()
        inValue.updateAeSCtrE = updateAeSCtrE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeSCtrEPortType).updateAeSCtrE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAeSCtrEPortType_updateAeSCtrEAsync(ByVal request As OnlineForms.MiviRa.updateAeSCtrERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeSCtrEPortType.updateAeSCtrEAsync
        Return MyBase.Channel.updateAeSCtrEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task for the whole reply; callers unwrap success after awaiting it.
    ''' </summary>
    Public Function updateAeSCtrEAsync(ByVal updateAeSCtrE As OnlineForms.MiviRa.updateAeSCtrE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeSCtrERequest = New OnlineForms.MiviRa.updateAeSCtrERequest()
        inValue.updateAeSCtrE = updateAeSCtrE
        Return CType(Me,OnlineForms.MiviRa.updateAeSCtrEPortType).updateAeSCtrEAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class findAeHEmpEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record sent as the search input, written as the first child element (Order 0).
    ''' </summary>
    Private aeHEmpEField As AeHEmpEType
    
    ''' <summary>
    ''' Optional sort specification, written second. Each array item becomes a sortOrder element
    ''' inside a list element.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' While this is False, the HR preset below is not serialized.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Preset to HR; it is sent only when facadeSpecified is True.
        Me.facadeField = FacadeType.HR
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeHEmpE() As AeHEmpEType
        Get
            Return Me.aeHEmpEField
        End Get
        Set
            Me.aeHEmpEField = value
            Me.RaisePropertyChanged("aeHEmpE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Only replacing the whole array raises a notification. Changing an element inside the
            ' existing array does not.
            Me.listField = value
            ' If list is Nothing when serialized, the list element is left out entirely. Nothing
            ' entries inside the array are skipped rather than written as nil elements, because
            ' the item attribute sets IsNullable to False.
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This follows the same delegate-copy pattern as the other record classes; each class keeps
    ''' its own event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeHEmpEByDocumentRequest
    
    ''' <summary>
    ''' The unwrapped body member: the find payload element goes directly into the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeHEmpEByDocument As OnlineForms.MiviRa.findAeHEmpEByDocument
    
    ''' <summary>
    ''' Parameterless constructor used when the framework creates the message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeHEmpEByDocument As OnlineForms.MiviRa.findAeHEmpEByDocument)
        MyBase.New
        Me.findAeHEmpEByDocument = findAeHEmpEByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeHEmpEByDocumentResponse
    
    ''' <summary>
    ''' Reply body: the matching records, each read from an aeHEmpE item element. If the reply has
    ''' no list element, the field stays Nothing. If the element is present but empty, the result is
    ''' a zero-length array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpE", IsNullable:=false)>  _
    Public aeHEmpEList() As AeHEmpEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a reply be built around an existing array without copying it.
    ''' </summary>
    Public Sub New(ByVal aeHEmpEList() As AeHEmpEType)
        MyBase.New
        Me.aeHEmpEList = aeHEmpEList
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class findAeHEmpEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeHEmpEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeHEmpEByDocumentPortType
    
    ''' <summary>
    ''' These constructors match those of the update clients; only the contract type differs.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeHEmpEByDocumentPortType_findAeHEmpEByDocument(ByVal request As OnlineForms.MiviRa.findAeHEmpEByDocumentRequest) As OnlineForms.MiviRa.findAeHEmpEByDocumentResponse Implements OnlineForms.MiviRa.findAeHEmpEByDocumentPortType.findAeHEmpEByDocument
        ' Synchronous remote call through the channel, returning the full response message.
        Return MyBase.Channel.findAeHEmpEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience form that takes the search payload and returns the array of records directly.
    ''' </summary>
    Public Function findAeHEmpEByDocument(ByVal findAeHEmpEByDocument1 As OnlineForms.MiviRa.findAeHEmpEByDocument) As OnlineForms.MiviRa.AeHEmpEType()
        Dim inValue As OnlineForms.MiviRa.findAeHEmpEByDocumentRequest = New OnlineForms.MiviRa.findAeHEmpEByDocumentRequest()
        inValue.findAeHEmpEByDocument = findAeHEmpEByDocument1
        ' The interface cast reaches the forwarding implementation above and not this overload.
        Dim retVal As OnlineForms.MiviRa.findAeHEmpEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeHEmpEByDocumentPortType).findAeHEmpEByDocument(inValue)
        ' Returns the array field as it is, so callers must allow for Nothing as well as an empty
        ' array when nothing matched.
        Return retVal.aeHEmpEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeHEmpEByDocumentPortType_findAeHEmpEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeHEmpEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeHEmpEByDocumentResponse) Implements OnlineForms.MiviRa.findAeHEmpEByDocumentPortType.findAeHEmpEByDocumentAsync
        Return MyBase.Channel.findAeHEmpEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task for the whole response; after awaiting it, callers read aeHEmpEList
    ''' themselves.
    ''' </summary>
    Public Function findAeHEmpEByDocumentAsync(ByVal findAeHEmpEByDocument As OnlineForms.MiviRa.findAeHEmpEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeHEmpEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeHEmpEByDocumentRequest = New OnlineForms.MiviRa.findAeHEmpEByDocumentRequest()
        inValue.findAeHEmpEByDocument = findAeHEmpEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeHEmpEByDocumentPortType).findAeHEmpEByDocumentAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class findAeCpPrjCompAcctByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record used as the search input, written first (Order 0).
    ''' </summary>
    Private aeCpPrjCompAcctField As AeCpPrjCompAcctType
    
    ''' <summary>
    ''' Optional sort list, written second, with sortOrder item elements.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Controls whether facade is serialized; it stays False unless the caller sets it.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Preset to CP. As in the other payload classes, it is sent only when facadeSpecified is
        ' True.
        Me.facadeField = FacadeType.CP
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPrjCompAcct() As AeCpPrjCompAcctType
        Get
            Return Me.aeCpPrjCompAcctField
        End Get
        Set
            Me.aeCpPrjCompAcctField = value
            Me.RaisePropertyChanged("aeCpPrjCompAcct")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Setting a new array raises a notification; editing items in place does not.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged for the named property, using a local copy of the delegate.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeCpPrjCompAcctByDocumentRequest
    
    ''' <summary>
    ''' Unwrapped body member carrying the project component account search payload.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCpPrjCompAcctByDocument As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing payload; the client methods assign the field directly instead.
    ''' </summary>
    Public Sub New(ByVal findAeCpPrjCompAcctByDocument As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocument)
        MyBase.New
        Me.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeCpPrjCompAcctByDocumentResponse
    
    ''' <summary>
    ''' Reply records, each read from an aeCpPrjCompAcct item element. The field is Nothing when the
    ''' reply has no list element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompAcct", IsNullable:=false)>  _
    Public aeCpPrjCompAcctList() As AeCpPrjCompAcctType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a reply around the given array reference.
    ''' </summary>
    Public Sub New(ByVal aeCpPrjCompAcctList() As AeCpPrjCompAcctType)
        MyBase.New
        Me.aeCpPrjCompAcctList = aeCpPrjCompAcctList
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class findAeCpPrjCompAcctByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentPortType
    
    ''' <summary>
    ''' These constructors follow the same pattern as the other clients in this file.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeCpPrjCompAcctByDocumentPortType_findAeCpPrjCompAcctByDocument(ByVal request As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentRequest) As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentResponse Implements OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentPortType.findAeCpPrjCompAcctByDocument
        ' Sends the request over the channel and blocks until the response message arrives or an
        ' exception is thrown.
        Return MyBase.Channel.findAeCpPrjCompAcctByDocument(request)
    End Function
    
    ''' <summary>
    ''' Hides the request and response wrappers: the caller passes the payload and gets the record
    ''' array back.
    ''' </summary>
    Public Function findAeCpPrjCompAcctByDocument(ByVal findAeCpPrjCompAcctByDocument1 As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocument) As OnlineForms.MiviRa.AeCpPrjCompAcctType()
        Dim inValue As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentRequest = New OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentRequest()
        inValue.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentPortType).findAeCpPrjCompAcctByDocument(inValue)
        ' May return Nothing when the service sends no list element.
        Return retVal.aeCpPrjCompAcctList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeCpPrjCompAcctByDocumentPortType_findAeCpPrjCompAcctByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentResponse) Implements OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentPortType.findAeCpPrjCompAcctByDocumentAsync
        ' Returns the channel's task without awaiting it.
        Return MyBase.Channel.findAeCpPrjCompAcctByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form, which returns the whole response wrapper and not the unwrapped array.
    ''' </summary>
    Public Function findAeCpPrjCompAcctByDocumentAsync(ByVal findAeCpPrjCompAcctByDocument As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentRequest = New OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentRequest()
        inValue.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeCpPrjCompAcctByDocumentPortType).findAeCpPrjCompAcctByDocumentAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class findAePPstEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The posting record used as the search input; its type is the named AePPstEType declared
    ''' below.
    ''' </summary>
    Private aePPstEField As AePPstEType
    
    ''' <summary>
    ''' Optional sort list, serialized as sortOrder items inside list.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Must be set to True for the WORKMGT preset to be written.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Preset to WORKMGT; as with the other payloads, it has no effect on the wire while
        ' facadeSpecified is False.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePPstE() As AePPstEType
        Get
            Return Me.aePPstEField
        End Get
        Set
            Me.aePPstEField = value
            Me.RaisePropertyChanged("aePPstE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Only replacing the whole array raises a notification.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notification helper as in the other record classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class AePPstEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The attributes part of the record, written before details (Order 0). Unlike the request
    ''' payloads, this type is named in the schema because AnonymousType is not set, and it has no
    ''' facade attribute.
    ''' </summary>
    Private attributesField As AePPstETypeAttributes
    
    ''' <summary>
    ''' The details part, written second (Order 1). It stays Nothing, and so is not written, unless
    ''' the caller assigns it.
    ''' </summary>
    Private detailsField As AePPstETypeDetails
    
    ''' <summary>
    ''' No defaults are set, so both parts start as Nothing and must be assigned before they
    ''' serialize.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPstETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Assigning a new attributes object raises a notification; changes made inside the
            ' existing object do not reach listeners of this record.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPstETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged through a local copy of the delegate, so that a handler removed at
    ''' the same moment cannot cause a null reference.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
