' Client proxies and XML data classes for calling a SOAP service through WCF, with XmlSerializer
' handling the payloads. Each ...PortTypeClient takes a payload object from the caller and places
' it in an unwrapped ...Request message contract. It sends that request over the ClientBase
' channel, then returns one member of the reply from the synchronous wrapper, or the task of the
' whole reply from the Async wrapper. The payload classes carry a query or update record and a
' facade XML attribute. Their preset facade values reach the wire only when the matching
' facadeSpecified flag is True. Each XML-mapped class raises PropertyChanged from every setter,
' which lets UI bindings follow edits.
Imports System.ServiceModel
Imports System.Xml.Serialization
Imports System.ComponentModel


''' <summary>
''' Typed proxy for the updateAeSOciE operation. The chosen constructor fixes the endpoint, binding
''' and address, and ClientBase creates the channel. Because ClientBase is a WCF communication
''' object, the code that creates an instance must close it, or abort it after a failure, when the
''' calls are done.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSOciEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeSOciEPortType)
    Implements OnlineForms.QUADALIN.updateAeSOciEPortType
    
    ''' <summary>
    ''' Uses the client endpoint in application configuration whose contract matches this port type.
    ''' ClientBase throws if it cannot find exactly one usable endpoint for that contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the client endpoint element with this name from configuration and takes its binding
    ''' and address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named endpoint configuration, but this string replaces the configured address. It
    ''' must parse as an absolute URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the EndpointAddress object can also carry identity and
    ''' address headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Skips configuration entirely: the binding and address built by the caller define the whole
    ''' endpoint.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract method, reached only through the interface. It hands
    ''' the full request message to the channel, which performs the SOAP exchange and blocks until
    ''' the reply arrives. Service faults and transport errors come out of this call as exceptions.
    ''' The reply type is updateAePPhsPredResponse, the same response message that the updateAeCConE
    ''' proxy receives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeSOciEPortType_updateAeSOciE(ByVal request As OnlineForms.QUADALIN.updateAeSOciERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeSOciEPortType.updateAeSOciE
        Return MyBase.Channel.updateAeSOciE(request)
    End Function
    
    ''' <summary>
    ''' Convenience form that takes only the payload. It builds the unwrapped request message, sends
    ''' it through the interface member above, and returns just the success member of the reply.
    ''' </summary>
    Public Function updateAeSOciE(ByVal updateAeSOciE1 As OnlineForms.QUADALIN.updateAeSOciE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeSOciERequest = New OnlineForms.QUADALIN.updateAeSOciERequest()
        inValue.updateAeSOciE = updateAeSOciE1
        ' The cast to the port type is needed because the implementing method has a different
        ' public name. VB binds the interface call to
        ' QUADALIN_updateAeSOciEPortType_updateAeSOciE.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeSOciEPortType).updateAeSOciE(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit member above. It starts the exchange on the channel
    ''' and returns at once, without waiting for the reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeSOciEPortType_updateAeSOciEAsync(ByVal request As OnlineForms.QUADALIN.updateAeSOciERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeSOciEPortType.updateAeSOciEAsync
        Return MyBase.Channel.updateAeSOciEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the task of the whole response message, so
    ''' callers read success themselves. For example, Dim r = Await
    ''' client.updateAeSOciEAsync(payload), then r.success.
    ''' </summary>
    Public Function updateAeSOciEAsync(ByVal updateAeSOciE As OnlineForms.QUADALIN.updateAeSOciE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeSOciERequest = New OnlineForms.QUADALIN.updateAeSOciERequest()
        inValue.updateAeSOciE = updateAeSOciE
        Return CType(Me,OnlineForms.QUADALIN.updateAeSOciEPortType).updateAeSOciEAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for the find-by-document query on AeSFndApiType records. AnonymousType means its
''' XML type is defined inline, so it appears only as the body element of
''' findAeSFndApiByDocumentRequest, qualified by the declared namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSFndApiByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSFndApiField As AeSFndApiType
    
    ''' <summary>
    ''' Sort specification, written after aeSFndApi as a list element whose children are named
    ''' sortOrder.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Set to FINANCE when the object is constructed. XmlSerializer writes the facade attribute
    ''' only when facadeSpecified is True, so with the flag left False the attribute is omitted and
    ''' the service receives no facade.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.FINANCE
    
    ''' <summary>
    ''' False by default. When writing, the serializer reads this flag to decide whether to emit
    ''' facade; when reading XML that contains the attribute, it sets the flag to True. Setting
    ''' facade does not change this flag, so callers who want the attribute sent must set both.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The Order values fix the sequence of child elements. XmlSerializer rejects a class in which
    ''' only some element members have an Order, so any new element member here needs one too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFndApi() As AeSFndApiType
        Get
            Return Me.aeSFndApiField
        End Get
        Set
            Me.aeSFndApiField = value
            Me.RaisePropertyChanged("aeSFndApi")
        End Set
    End Property
    
    ''' <summary>
    ''' A Nothing array leaves the list element out entirely. With IsNullable set to false, a
    ''' Nothing entry inside the array is skipped rather than written as a nil sortOrder element.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serialised as an XML attribute of the payload element rather than as a child element, so it
    ''' takes no part in the Order sequence.
    ''' </summary>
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
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still pairs it with facade
    ''' through the Specified name suffix, so renaming either one breaks the pairing.
    ''' </summary>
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
    ''' Each setter calls this after storing the value, passing the property name as a string
    ''' literal. The event fires even when the new value equals the old one. RaiseEvent does nothing
    ''' when no handler is attached, so no null check is needed. Renaming a property means updating
    ''' its literal too.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the find request. IsWrapped:=false adds no operation wrapper element, so
''' the single body member becomes the direct child of the SOAP body, in the service namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSFndApiByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSFndApiByDocument As OnlineForms.QUADALIN.findAeSFndApiByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the body member in one step. The parameterless constructor leaves it Nothing until it
    ''' is assigned, which is what the client wrapper does.
    ''' </summary>
    Public Sub New(ByVal findAeSFndApiByDocument As OnlineForms.QUADALIN.findAeSFndApiByDocument)
        MyBase.New
        Me.findAeSFndApiByDocument = findAeSFndApiByDocument
    End Sub
End Class

''' <summary>
''' Reply message for the find operation, also unwrapped, so the body's single child element holds
''' the list of matching records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSFndApiByDocumentResponse
    
    ''' <summary>
    ''' Each returned record is read from an aeSFndApi item element. When the reply has no such list
    ''' element, the field stays Nothing rather than becoming an empty array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSFndApi", IsNullable:=false)>  _
    Public aeSFndApiList() As AeSFndApiType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeSFndApiList() As AeSFndApiType)
        MyBase.New
        Me.aeSFndApiList = aeSFndApiList
    End Sub
End Class

''' <summary>
''' Typed proxy for findAeSFndApiByDocument, built like the update proxies. The same five
''' constructor forms choose the endpoint. The operation has an explicit interface member and a
''' wrapper that takes the payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSFndApiByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType
    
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
    ''' Hands the request message to the channel and blocks until the reply arrives. Faults come out
    ''' as exceptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSFndApiByDocumentPortType_findAeSFndApiByDocument(ByVal request As OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest) As OnlineForms.QUADALIN.findAeSFndApiByDocumentResponse Implements OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType.findAeSFndApiByDocument
        Return MyBase.Channel.findAeSFndApiByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the query payload, sends it through the interface member, and returns only
    ''' aeSFndApiList, so the caller gets the record array directly. That array is Nothing when the
    ''' reply carries no list.
    ''' </summary>
    Public Function findAeSFndApiByDocument(ByVal findAeSFndApiByDocument1 As OnlineForms.QUADALIN.findAeSFndApiByDocument) As OnlineForms.QUADALIN.AeSFndApiType()
        Dim inValue As OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest = New OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest()
        inValue.findAeSFndApiByDocument = findAeSFndApiByDocument1
        Dim retVal As OnlineForms.QUADALIN.findAeSFndApiByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType).findAeSFndApiByDocument(inValue)
        ' Reading the member requires a response object. The channel supplies it for a normal
        ' reply, and a fault throws before this line is reached.
        Return retVal.aeSFndApiList
    End Function
    
    ''' <summary>
    ''' Task-based forward to the channel, returning before the reply arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSFndApiByDocumentPortType_findAeSFndApiByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSFndApiByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType.findAeSFndApiByDocumentAsync
        Return MyBase.Channel.findAeSFndApiByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the whole response message. After awaiting it, the caller reads
    ''' aeSFndApiList, unlike the synchronous wrapper, which unwraps the array.
    ''' </summary>
    Public Function findAeSFndApiByDocumentAsync(ByVal findAeSFndApiByDocument As OnlineForms.QUADALIN.findAeSFndApiByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSFndApiByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest = New OnlineForms.QUADALIN.findAeSFndApiByDocumentRequest()
        inValue.findAeSFndApiByDocument = findAeSFndApiByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeSFndApiByDocumentPortType).findAeSFndApiByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Update payload for one AeCConEType record. It has the same shape as the find payloads but no
''' sort list, so the record is its only child element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCConEField As AeCConEType
    
    ''' <summary>
    ''' Set to CONTRACT at construction. As with the other payloads, it is written only when
    ''' facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.CONTRACT
    
    ''' <summary>
    ''' Serializer flag for facade: it defaults to False and must be set by hand for the CONTRACT
    ''' value to be sent.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 is the only element position here. A new element member would need its own Order
    ''' value, or the serializer would reject the class.
    ''' </summary>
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
    ''' Raises PropertyChanged after each setter stores its value, whether or not the value changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request message for updateAeCConE. The payload becomes the direct child of the SOAP
''' body in the service namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAeCConERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCConE As OnlineForms.QUADALIN.updateAeCConE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the payload in one step. The client wrapper uses the parameterless form and assigns the
    ''' field afterwards.
    ''' </summary>
    Public Sub New(ByVal updateAeCConE As OnlineForms.QUADALIN.updateAeCConE)
        MyBase.New
        Me.updateAeCConE = updateAeCConE
    End Sub
End Class

''' <summary>
''' Proxy for updateAeCConE. Its operation replies with updateAePPhsPredResponse, the same response
''' type the updateAeSOciE proxy receives, so both expose success the same way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeCConEPortType)
    Implements OnlineForms.QUADALIN.updateAeCConEPortType
    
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
    ''' Explicit interface member that forwards the request to the channel and blocks until the
    ''' reply arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeCConEPortType_updateAeCConE(ByVal request As OnlineForms.QUADALIN.updateAeCConERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeCConEPortType.updateAeCConE
        Return MyBase.Channel.updateAeCConE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous wrapper. It builds the request from the payload, calls through the interface
    ''' cast, and keeps only the success element of the reply.
    ''' </summary>
    Public Function updateAeCConE(ByVal updateAeCConE1 As OnlineForms.QUADALIN.updateAeCConE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeCConERequest = New OnlineForms.QUADALIN.updateAeCConERequest()
        inValue.updateAeCConE = updateAeCConE1
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeCConEPortType).updateAeCConE(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Starts the exchange on the channel and returns a task without waiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeCConEPortType_updateAeCConEAsync(ByVal request As OnlineForms.QUADALIN.updateAeCConERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeCConEPortType.updateAeCConEAsync
        Return MyBase.Channel.updateAeCConEAsync(request)
    End Function
    
    ''' <summary>
    ''' Async wrapper that returns the task of the whole response message rather than success, so
    ''' awaiting callers read success themselves.
    ''' </summary>
    Public Function updateAeCConEAsync(ByVal updateAeCConE As OnlineForms.QUADALIN.updateAeCConE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeCConERequest = New OnlineForms.QUADALIN.updateAeCConERequest()
        inValue.updateAeCConE = updateAeCConE
        Return CType(Me,OnlineForms.QUADALIN.updateAeCConEPortType).updateAeCConEAsync(inValue)
    End Function
End Class

''' <summary>
''' Find payload for AeJPrjGType records. Its structure matches findAeSFndApiByDocument: the record
''' at Order 0, the sort list at Order 1, and a facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeJPrjGByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeJPrjGField As AeJPrjGType
    
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Set to WORKMGT at construction, but sent only when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' Serializer flag for facade. It stays False unless the caller sets it, or XML containing the
    ''' facade attribute is read.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeJPrjG() As AeJPrjGType
        Get
            Return Me.aeJPrjGField
        End Get
        Set
            Me.aeJPrjGField = value
            Me.RaisePropertyChanged("aeJPrjG")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are written as sortOrder elements after the record. A Nothing array omits the list,
    ''' and Nothing items are skipped.
    ''' </summary>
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
    
    ''' <summary>
    ''' Written as an attribute of the payload element, outside the element Order sequence.
    ''' </summary>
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
    ''' Called by each setter with its property name as a literal. It fires even when the value did
    ''' not change.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Record type with two parts written in a fixed order: an attributes element holding the scalar
''' fields, then a details element holding the child lists. It has no AnonymousType setting, so it
''' is a named schema type that other types, such as findAeJPrjGByDocument, refer to by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeJPrjGTypeAttributes
    
    Private detailsField As AeJPrjGTypeDetails
    
    ''' <summary>
    ''' Orders 0 and 1 keep attributes ahead of details. Any element member added later needs its
    ''' own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjGTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjGTypeDetails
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
    ''' Raised after each setter stores its value. Handlers see the record part that was replaced,
    ''' not changes made inside it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Flat group of seventeen fields, each of type AttributeType, including the dates and the budget.
''' With no XmlAttribute or name overrides, each field becomes a child element named after its
''' property. Any field left Nothing is omitted from the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private projectGroupField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private projectTypeField As AttributeType
    
    Private statusField As AttributeType
    
    Private estimatorField As AttributeType
    
    Private shopField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private estStartDateField As AttributeType
    
    Private estEndDateField As AttributeType
    
    Private actStartDateField As AttributeType
    
    Private actEndDateField As AttributeType
    
    Private budgetField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private enforceDistYnField As AttributeType
    
    ''' <summary>
    ''' No property in this class has an Order. If one is given an Order, every other property here
    ''' must get one too, or the serializer rejects the class.
    ''' </summary>
    Public Property projectGroup() As AttributeType
        Get
            Return Me.projectGroupField
        End Get
        Set
            Me.projectGroupField = value
            Me.RaisePropertyChanged("projectGroup")
        End Set
    End Property
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Property projectType() As AttributeType
        Get
            Return Me.projectTypeField
        End Get
        Set
            Me.projectTypeField = value
            Me.RaisePropertyChanged("projectType")
        End Set
    End Property
    
    ''' <summary>
    ''' Like every field here, status is a nested AttributeType element, so assigning it replaces
    ''' the whole element object.
    ''' </summary>
    Public Property status() As AttributeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("status")
        End Set
    End Property
    
    Public Property estimator() As AttributeType
        Get
            Return Me.estimatorField
        End Get
        Set
            Me.estimatorField = value
            Me.RaisePropertyChanged("estimator")
        End Set
    End Property
    
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property estStartDate() As AttributeType
        Get
            Return Me.estStartDateField
        End Get
        Set
            Me.estStartDateField = value
            Me.RaisePropertyChanged("estStartDate")
        End Set
    End Property
    
    Public Property estEndDate() As AttributeType
        Get
            Return Me.estEndDateField
        End Get
        Set
            Me.estEndDateField = value
            Me.RaisePropertyChanged("estEndDate")
        End Set
    End Property
    
    Public Property actStartDate() As AttributeType
        Get
            Return Me.actStartDateField
        End Get
        Set
            Me.actStartDateField = value
            Me.RaisePropertyChanged("actStartDate")
        End Set
    End Property
    
    Public Property actEndDate() As AttributeType
        Get
            Return Me.actEndDateField
        End Get
        Set
            Me.actEndDateField = value
            Me.RaisePropertyChanged("actEndDate")
        End Set
    End Property
    
    Public Property budget() As AttributeType
        Get
            Return Me.budgetField
        End Get
        Set
            Me.budgetField = value
            Me.RaisePropertyChanged("budget")
        End Set
    End Property
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk use the same AttributeType wrapper as the other fields. Nothing
    ''' restricts which of them the caller sets.
    ''' </summary>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Property enforceDistYn() As AttributeType
        Get
            Return Me.enforceDistYnField
        End Get
        Set
            Me.enforceDistYnField = value
            Me.RaisePropertyChanged("enforceDistYn")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by all seventeen setters. Each passes its own name, so a renamed property needs its
    ''' literal updated.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Child collections of an AeJPrjGType record: three arrays, each written as a list element whose
''' items take the name set on that property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeJPrjGCListField() As AeJPrjGCType
    
    Private aeJPrjGOffsetListField() As AeJPrjGOffsetType
    
    Private aeJPrjGUdfListField() As AeJPrjGUdfType
    
    ''' <summary>
    ''' A Nothing array omits the aeJPrjGCList element. Nothing entries inside it are skipped
    ''' because IsNullable is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjGC", IsNullable:=false)>  _
    Public Property aeJPrjGCList() As AeJPrjGCType()
        Get
            Return Me.aeJPrjGCListField
        End Get
        Set
            Me.aeJPrjGCListField = value
            Me.RaisePropertyChanged("aeJPrjGCList")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are written as aeJPrjGOffset elements. The same Nothing rules apply as for
    ''' aeJPrjGCList.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjGOffset", IsNullable:=false)>  _
    Public Property aeJPrjGOffsetList() As AeJPrjGOffsetType()
        Get
            Return Me.aeJPrjGOffsetListField
        End Get
        Set
            Me.aeJPrjGOffsetListField = value
            Me.RaisePropertyChanged("aeJPrjGOffsetList")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are written as aeJPrjGUdf elements. Replacing the array raises PropertyChanged, but
    ''' changing its elements in place does not.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjGUdf", IsNullable:=false)>  _
    Public Property aeJPrjGUdfList() As AeJPrjGUdfType()
        Get
            Return Me.aeJPrjGUdfListField
        End Get
        Set
            Me.aeJPrjGUdfListField = value
            Me.RaisePropertyChanged("aeJPrjGUdfList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged after each list property is replaced. Changes to the items inside an
    ''' array raise nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
