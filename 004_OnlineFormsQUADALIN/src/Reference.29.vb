' Client proxies and SOAP message types for several web service operations, built on WCF
' ClientBase and XmlSerializer. Each client's plain-named method puts the caller's payload into a
' request message contract and calls the operation through the client's own service interface.
' There, an explicitly implemented member forwards the call to the base channel, and the plain
' method then returns one member of the response. Each Async method returns the whole response
' task instead. The payload classes keep values in private fields, raise PropertyChanged from
' every property setter, and set a default facade in their constructors. That facade reaches the
' wire only when the matching facadeSpecified flag is True.
Option Strict On
Option Explicit On



''' <summary>
''' Typed client for the msProjectImport operation. The channel, endpoint and binding all come from
''' ClientBase, so this class only adds constructors and call wrappers. Like any ClientBase, it
''' holds an open communication object that should be closed or aborted when the caller is done with
''' it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class msProjectImportPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.msProjectImportPortType)
    Implements OnlineForms.QUADALIN.msProjectImportPortType
    
    ''' <summary>
    ''' Reads the client endpoint for this contract from the application configuration. ClientBase
    ''' throws when the configuration does not settle on a single endpoint for the contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, which lets several configured endpoints
    ''' share this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and behaviors from the named endpoint but sends to the given address
    ''' string instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the EndpointAddress can also carry identity and headers
    ''' along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no configuration lookup at all.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_msProjectImportPortType_msProjectImport(ByVal request As OnlineForms.QUADALIN.msProjectImportRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.msProjectImportPortType.msProjectImport
        Return MyBase.Channel.msProjectImport(request)
    End Function
    
    ''' <summary>
    ''' Convenience call that wraps the payload in msProjectImportRequest, sends it, and unwraps the
    ''' success member. The reply type is updateAePPhsPredResponse, the same type the updateAePProE
    ''' operation returns. A fault or transport error from the channel surfaces here as an
    ''' exception.
    ''' </summary>
    Public Function msProjectImport(ByVal msProjectImport1 As OnlineForms.QUADALIN.msProjectImport) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.msProjectImportRequest = New OnlineForms.QUADALIN.msProjectImportRequest()
        inValue.msProjectImport = msProjectImport1
        ' The interface member can only be reached through the interface, so Me is cast to it.
        ' That dispatch lands in the prefixed method above, which calls the channel.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.msProjectImportPortType).msProjectImport(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_msProjectImportPortType_msProjectImportAsync(ByVal request As OnlineForms.QUADALIN.msProjectImportRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.msProjectImportPortType.msProjectImportAsync
        Return MyBase.Channel.msProjectImportAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, the task yields the whole updateAePPhsPredResponse, so
    ''' awaiting code must read its success member itself.
    ''' </summary>
    Public Function msProjectImportAsync(ByVal msProjectImport As OnlineForms.QUADALIN.msProjectImport) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.msProjectImportRequest = New OnlineForms.QUADALIN.msProjectImportRequest()
        inValue.msProjectImport = msProjectImport
        ' The channel's task is returned without awaiting, so any fault shows up only when the
        ' caller awaits it.
        Return CType(Me,OnlineForms.QUADALIN.msProjectImportPortType).msProjectImportAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class updateAePProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Payload element, written first (Order 0) inside the updateAePProE element.
    ''' </summary>
    Private aePProEField As AePProEType
    
    ''' <summary>
    ''' Serialized as an XML attribute on the payload element rather than as a child element.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with facade through the Specified naming rule, and when it is
    ''' False the facade attribute is left out. For example, a new instance holds facade = WORKMGT
    ''' and facadeSpecified = False, so no facade attribute is written. Assigning facade alone does
    ''' not change the flag; the caller must set it to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePProE() As AePProEType
        Get
            Return Me.aePProEField
        End Get
        Set
            Me.aePProEField = value
            ' Raised on every assignment, including one that stores the same value again, so
            ' listeners can see repeated notifications.
            Me.RaisePropertyChanged("aePProE")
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
    
    ''' <summary>
    ''' Standard change notification; every setter in this class routes through RaisePropertyChanged
    ''' with its own property name as a literal string.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Copies the event's hidden backing field PropertyChangedEvent into a local before testing it.
    ''' A handler removed by another thread between the test and the call then cannot leave a null
    ''' delegate to invoke.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the method does nothing.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Public Sub New()
        MyBase.New
        ' Default facade for this operation, sent only once facadeSpecified is also set to True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class updateAePProERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePProE As updateAePProE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps a payload. Because the message contract has IsWrapped False, this field becomes the
    ''' SOAP body's element directly, in the service namespace, with no operation wrapper element
    ''' around it.
    ''' </summary>
    Public Sub New(ByVal updateAePProE As updateAePProE)
        MyBase.New
        Me.updateAePProE = updateAePProE
    End Sub
End Class

''' <summary>
''' Typed client for updateAePProE, built like the msProjectImport client: five ClientBase
''' constructors, a hidden interface member that calls the channel, and public wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAePProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePProEPortType)
    Implements OnlineForms.QUADALIN.updateAePProEPortType
    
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
    Public Function QUADALIN_updateAePProEPortType_updateAePProE(ByVal request As OnlineForms.QUADALIN.updateAePProERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePProEPortType.updateAePProE
        Return MyBase.Channel.updateAePProE(request)
    End Function
    
    ''' <summary>
    ''' Returns only the success member of the reply, whose type matches the one used by
    ''' msProjectImport.
    ''' </summary>
    Public Function updateAePProE(ByVal updateAePProE1 As OnlineForms.QUADALIN.updateAePProE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAePProERequest = New OnlineForms.QUADALIN.updateAePProERequest()
        inValue.updateAePProE = updateAePProE1
        ' The interface cast dispatches to the prefixed member above rather than back to this
        ' overload.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePProEPortType).updateAePProE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAePProEPortType_updateAePProEAsync(ByVal request As OnlineForms.QUADALIN.updateAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePProEPortType.updateAePProEAsync
        ' Passes the prebuilt request to the channel's task-based call unchanged.
        Return MyBase.Channel.updateAePProEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task, so callers unwrap success after awaiting.
    ''' </summary>
    Public Function updateAePProEAsync(ByVal updateAePProE As OnlineForms.QUADALIN.updateAePProE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAePProERequest = New OnlineForms.QUADALIN.updateAePProERequest()
        inValue.updateAePProE = updateAePProE
        Return CType(Me,OnlineForms.QUADALIN.updateAePProEPortType).updateAePProEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeSBldCZoneCodeByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Search criteria element, written first (Order 0).
    ''' </summary>
    Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
    
    ''' <summary>
    ''' Optional sort specification, written second as a list element whose items are named
    ''' sortOrder. With IsNullable False, Nothing entries in the array are left out rather than
    ''' written as nil elements. A Nothing array writes no list element at all.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Specified flag for facade, following the same rule as in updateAePProE: while it is False,
    ''' the attribute stays off the wire.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
        Get
            Return Me.aeSBldCZoneCodeField
        End Get
        Set
            Me.aeSBldCZoneCodeField = value
            Me.RaisePropertyChanged("aeSBldCZoneCode")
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
            ' Stores the caller's array reference, so later changes to that array's elements are
            ' not reported through PropertyChanged.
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
    ''' Same snapshot-then-invoke pattern as the other payload classes, so removing a handler
    ''' concurrently cannot cause a null call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Public Sub New()
        MyBase.New
        ' Default facade PROPERTY, ignored on output while facadeSpecified stays False.
        Me.facadeField = FacadeType.PROPERTY
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeSBldCZoneCodeByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSBldCZoneCodeByDocument As findAeSBldCZoneCodeByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSBldCZoneCodeByDocument As findAeSBldCZoneCodeByDocument)
        MyBase.New
        ' Request contract for the search. It is unwrapped, so the payload element sits directly
        ' in the SOAP body.
        Me.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeSBldCZoneCodeByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCZoneCode", IsNullable:=false)>  _
    Public aeSBldCZoneCodeList() As AeSBldCZoneCodeType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Reply contract: results arrive as a list whose items are aeSBldCZoneCode elements, read into
    ''' this array.
    ''' </summary>
    Public Sub New(ByVal aeSBldCZoneCodeList() As AeSBldCZoneCodeType)
        MyBase.New
        Me.aeSBldCZoneCodeList = aeSBldCZoneCodeList
    End Sub
End Class

''' <summary>
''' Typed client for findAeSBldCZoneCodeByDocument, with the same constructors and hidden-member
''' pattern as the other clients. Its synchronous wrapper returns the result array instead of a
''' success value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSBldCZoneCodeByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType
    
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
    Public Function QUADALIN_findAeSBldCZoneCodeByDocumentPortType_findAeSBldCZoneCodeByDocument(ByVal request As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest) As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentResponse Implements OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType.findAeSBldCZoneCodeByDocument
        Return MyBase.Channel.findAeSBldCZoneCodeByDocument(request)
    End Function
    
    ''' <summary>
    ''' Sends the search and returns aeSBldCZoneCodeList as received, without a null check. Callers
    ''' that loop over the result should test it for Nothing first.
    ''' </summary>
    Public Function findAeSBldCZoneCodeByDocument(ByVal findAeSBldCZoneCodeByDocument1 As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocument) As OnlineForms.QUADALIN.AeSBldCZoneCodeType()
        Dim inValue As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest = New OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest()
        inValue.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument1
        Dim retVal As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType).findAeSBldCZoneCodeByDocument(inValue)
        Return retVal.aeSBldCZoneCodeList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSBldCZoneCodeByDocumentPortType_findAeSBldCZoneCodeByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType.findAeSBldCZoneCodeByDocumentAsync
        ' Hands the prebuilt request to the channel's task-based call.
        Return MyBase.Channel.findAeSBldCZoneCodeByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' The async form returns the response object, so callers read aeSBldCZoneCodeList from it
    ''' after awaiting.
    ''' </summary>
    Public Function findAeSBldCZoneCodeByDocumentAsync(ByVal findAeSBldCZoneCodeByDocument As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest = New OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentRequest()
        inValue.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeSBldCZoneCodeByDocumentPortType).findAeSBldCZoneCodeByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeCConEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Criteria element of type AeCConEType, written first (Order 0).
    ''' </summary>
    Private aeCConEField As AeCConEType
    
    ''' <summary>
    ''' Same sortOrder list rule as in findAeSBldCZoneCodeByDocument: Nothing items and a Nothing
    ''' array are not written.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' While this flag is False, the facade attribute is omitted whatever facade holds.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCConE() As AeCConEType
        Get
            Return Me.aeCConEField
        End Get
        Set
            Me.aeCConEField = value
            Me.RaisePropertyChanged("aeCConE")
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    Public Sub New()
        MyBase.New
        ' Default facade CONTRACT, sent only once facadeSpecified is True.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AeCConEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the anonymous payload classes above, AeCConEType is a named schema type, so other
    ''' elements can reuse it. Its attributes element is written before details (Order 0, then 1).
    ''' </summary>
    Private attributesField As AeCConETypeAttributes
    
    ''' <summary>
    ''' When details is Nothing, XmlSerializer writes no details element.
    ''' </summary>
    Private detailsField As AeCConETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConETypeDetails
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
    ''' Uses the same local-copy guard as the other classes before invoking handlers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Both parts start as Nothing and are therefore omitted when written, until the caller assigns
    ''' them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeCConETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field backs an AttributeType element named after its property. With no XmlElement
    ''' attributes here, XmlSerializer takes element names straight from the property names, so
    ''' renaming a property changes the XML the service sees.
    ''' </summary>
    Private contractorField As AttributeType
    
    Private acctypeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private minorityIdField As AttributeType
    
    Private federaltaxIdField As AttributeType
    
    Private noContractsField As AttributeType
    
    Private qualifiedField As AttributeType
    
    Private expDateField As AttributeType
    
    ''' <summary>
    ''' The element appears on the wire as v1099Ind exactly, because no attribute renames it.
    ''' </summary>
    Private v1099IndField As AttributeType
    
    Private ratingCodeField As AttributeType
    
    Private ediCondscField As AttributeType
    
    Private ediUserField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private activeField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private longDescField As AttributeType
    
    Private docIdField As AttributeType
    
    Private reviewDateField As AttributeType
    
    Private specialityIdField As AttributeType
    
    '''<remarks/>
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            ' Each setter passes its property name as a literal string. Renaming a property
            ' without updating that string makes listeners receive the wrong name.
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property acctype() As AttributeType
        Get
            Return Me.acctypeField
        End Get
        Set
            Me.acctypeField = value
            Me.RaisePropertyChanged("acctype")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property minorityId() As AttributeType
        Get
            Return Me.minorityIdField
        End Get
        Set
            Me.minorityIdField = value
            Me.RaisePropertyChanged("minorityId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property federaltaxId() As AttributeType
        Get
            Return Me.federaltaxIdField
        End Get
        Set
            Me.federaltaxIdField = value
            Me.RaisePropertyChanged("federaltaxId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property noContracts() As AttributeType
        Get
            Return Me.noContractsField
        End Get
        Set
            Me.noContractsField = value
            Me.RaisePropertyChanged("noContracts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property qualified() As AttributeType
        Get
            Return Me.qualifiedField
        End Get
        Set
            Me.qualifiedField = value
            Me.RaisePropertyChanged("qualified")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expDate() As AttributeType
        Get
            Return Me.expDateField
        End Get
        Set
            Me.expDateField = value
            Me.RaisePropertyChanged("expDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property v1099Ind() As AttributeType
        Get
            Return Me.v1099IndField
        End Get
        Set
            Me.v1099IndField = value
            Me.RaisePropertyChanged("v1099Ind")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ratingCode() As AttributeType
        Get
            Return Me.ratingCodeField
        End Get
        Set
            Me.ratingCodeField = value
            Me.RaisePropertyChanged("ratingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ediCondsc() As AttributeType
        Get
            Return Me.ediCondscField
        End Get
        Set
            Me.ediCondscField = value
            Me.RaisePropertyChanged("ediCondsc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ediUser() As AttributeType
        Get
            Return Me.ediUserField
        End Get
        Set
            Me.ediUserField = value
            Me.RaisePropertyChanged("ediUser")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    '''<remarks/>
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reviewDate() As AttributeType
        Get
            Return Me.reviewDateField
        End Get
        Set
            Me.reviewDateField = value
            Me.RaisePropertyChanged("reviewDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property specialityId() As AttributeType
        Get
            Return Me.specialityIdField
        End Get
        Set
            Me.specialityIdField = value
            Me.RaisePropertyChanged("specialityId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same local-copy guard: the handler list is read once, then invoked only if it is not
    ''' Nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' All twenty attribute members start as Nothing, and each is omitted from the serialized
    ''' element until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class
