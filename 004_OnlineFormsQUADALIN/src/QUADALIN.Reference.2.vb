' Defines SOAP client proxies and message types for several remote operations that share one XML
' namespace: a lookup that returns AePPhsPredType records for a document, three insert operations,
' a template request, and an update payload. Every client class here follows one path: the caller
' fills a payload object, the client wraps it in an unwrapped message-contract request, and the
' request goes through the port-type interface to the ClientBase channel. The synchronous form
' then returns one member of the response, and the asynchronous form returns the task for the
' whole response. Payload classes raise PropertyChanged on each set and preset a facade value in
' their constructors. That facade value is written to the wire only when facadeSpecified is True.
Option Strict On
Option Explicit On



''' <summary>
''' Typed proxy for the findAePPhsPredByDocument operation. Each call goes through
''' ClientBase.Channel, so one instance keeps its channel state across calls and must be closed or
''' aborted by its owner when done.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePPhsPredByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for this contract in the application configuration. ClientBase
    ''' raises an error if it cannot settle on a single endpoint for the contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration, so the binding and address come from that
    ''' element.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding from the named configuration element but overrides its address with this
    ''' URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can also
    ''' carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no configuration lookup, from an explicit binding
    ''' and address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation that works at the message-contract level. Editor browsing
    ''' marks it as advanced so that IntelliSense favours the unwrapped overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePPhsPredByDocumentPortType_findAePPhsPredByDocument(ByVal request As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest) As OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse Implements OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType.findAePPhsPredByDocument
        ' The channel is created and opened on first access to Channel. The request object is sent
        ' as-is, and transport or fault errors surface here as exceptions.
        Return MyBase.Channel.findAePPhsPredByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload: the caller passes only the body element, and gets back just the array
    ''' of records rather than the response envelope.
    ''' </summary>
    Public Function findAePPhsPredByDocument(ByVal findAePPhsPredByDocument1 As OnlineForms.QUADALIN.findAePPhsPredByDocument) As OnlineForms.QUADALIN.AePPhsPredType()
        Dim inValue As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest = New OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest()
        inValue.findAePPhsPredByDocument = findAePPhsPredByDocument1
        ' The cast to the port-type interface is what routes this call into the explicit
        ' implementation above, and from there to the channel. Calling the same name on Me would
        ' bind to this overload's own signature instead.
        Dim retVal As OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType).findAePPhsPredByDocument(inValue)
        ' Only aePPhsPredList is handed back, so any other member of the response message is
        ' discarded by this overload.
        Return retVal.aePPhsPredList
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the message-level call. It returns the channel's Task directly,
    ''' without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePPhsPredByDocumentPortType_findAePPhsPredByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse) Implements OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType.findAePPhsPredByDocumentAsync
        Return MyBase.Channel.findAePPhsPredByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this overload returns the full response object in its Task.
    ''' Callers must read aePPhsPredList themselves after awaiting.
    ''' </summary>
    Public Function findAePPhsPredByDocumentAsync(ByVal findAePPhsPredByDocument As OnlineForms.QUADALIN.findAePPhsPredByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest = New OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest()
        inValue.findAePPhsPredByDocument = findAePPhsPredByDocument
        ' Goes through the interface cast for the same reason as the synchronous wrapper.
        Return CType(Me,OnlineForms.QUADALIN.findAePPhsPredByDocumentPortType).findAePPhsPredByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element for the insertAeXSubE call. It carries one AeXSubEType record plus a facade
''' attribute, and notifies listeners on each property change.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeXSubE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record being inserted. It stays Nothing until the caller assigns it, and XmlSerializer
    ''' omits a Nothing element.
    ''' </summary>
    Private aeXSubEField As AeXSubEType
    
    ''' <summary>
    ''' Backing value for the facade XML attribute. It holds an enum, so it is never Nothing.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' By XmlSerializer convention, this flag decides whether facade is emitted at all. It defaults
    ''' to False.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to SYSADMIN. Because facadeFieldSpecified is still False, this default is
        ' not serialized unless the caller also sets facadeSpecified to True.
        Me.facadeField = FacadeType.SYSADMIN
    End Sub
    
    ''' <summary>
    ''' Order 0 places this element first in the sequence, matching the schema order the service
    ''' expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeXSubE() As AeXSubEType
        Get
            Return Me.aeXSubEField
        End Get
        Set
            Me.aeXSubEField = value
            ' Notification fires on every assignment, even when the new value equals the old one.
            Me.RaisePropertyChanged("aeXSubE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute of the insertAeXSubE element, not as a child element.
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
    ''' XmlIgnore keeps this flag off the wire. XmlSerializer reads it only to decide whether facade
    ''' is written. Setting facade does not set this flag, so callers who need the attribute must
    ''' set both.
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
    
    ''' <summary>
    ''' Standard INotifyPropertyChanged event, which lets data-bound UI react to edits of the
    ''' payload.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so no null check is
    ''' needed. The name passed must match the property name exactly for bindings to refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the insertAeXSubE call. IsWrapped false means the body member is written
''' directly into the SOAP body, with no extra wrapper element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeXSubERequest
    
    ''' <summary>
    ''' The namespace and Order must match the service schema; if they do not match, the service
    ''' will not recognise the body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeXSubE As OnlineForms.QUADALIN.insertAeXSubE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build the request in one step. The payload is stored by reference, so later
    ''' edits to it are seen when the request is sent.
    ''' </summary>
    Public Sub New(ByVal insertAeXSubE As OnlineForms.QUADALIN.insertAeXSubE)
        MyBase.New
        Me.insertAeXSubE = insertAeXSubE
    End Sub
End Class

''' <summary>
''' Typed proxy for insertAeXSubE. Its constructors follow the same configuration rules as the
''' lookup client above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeXSubEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeXSubEPortType)
    Implements OnlineForms.QUADALIN.insertAeXSubEPortType
    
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
    ''' The response type here is updateAePPhsPredResponse, and the other two insert clients in this
    ''' file use the same type, so changing its shape affects all three.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeXSubEPortType_insertAeXSubE(ByVal request As OnlineForms.QUADALIN.insertAeXSubERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeXSubEPortType.insertAeXSubE
        Return MyBase.Channel.insertAeXSubE(request)
    End Function
    
    ''' <summary>
    ''' Sends one record and returns only the success member of the response.
    ''' </summary>
    Public Function insertAeXSubE(ByVal insertAeXSubE1 As OnlineForms.QUADALIN.insertAeXSubE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAeXSubERequest = New OnlineForms.QUADALIN.insertAeXSubERequest()
        inValue.insertAeXSubE = insertAeXSubE1
        ' The interface cast sends the wrapped request through the explicit implementation to the
        ' channel.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeXSubEPortType).insertAeXSubE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeXSubEPortType_insertAeXSubEAsync(ByVal request As OnlineForms.QUADALIN.insertAeXSubERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeXSubEPortType.insertAeXSubEAsync
        Return MyBase.Channel.insertAeXSubEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response Task, so callers must read success after awaiting it.
    ''' </summary>
    Public Function insertAeXSubEAsync(ByVal insertAeXSubE As OnlineForms.QUADALIN.insertAeXSubE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeXSubERequest = New OnlineForms.QUADALIN.insertAeXSubERequest()
        inValue.insertAeXSubE = insertAeXSubE
        Return CType(Me,OnlineForms.QUADALIN.insertAeXSubEPortType).insertAeXSubEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element for insertAeMoE. It has the same layout as insertAeXSubE but carries an AeMoEType
''' record and a different preset facade.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeMoE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeMoEField As AeMoEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The preset here is SPACEMGT. As with the other payloads, it reaches the service only if
        ' facadeSpecified is set to True.
        Me.facadeField = FacadeType.SPACEMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeMoE() As AeMoEType
        Get
            Return Me.aeMoEField
        End Get
        Set
            ' Assigning Nothing is allowed. It still raises PropertyChanged, and the element is
            ' then left out of the message.
            Me.aeMoEField = value
            Me.RaisePropertyChanged("aeMoE")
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract for insertAeMoE. Its single body member is serialized directly under
''' the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeMoERequest
    
    ''' <summary>
    ''' Order 0 is the only position, because this contract has one body member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeMoE As OnlineForms.QUADALIN.insertAeMoE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeMoE As OnlineForms.QUADALIN.insertAeMoE)
        MyBase.New
        Me.insertAeMoE = insertAeMoE
    End Sub
End Class

''' <summary>
''' Typed proxy for insertAeMoE. It shares its response type with the other insert clients.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeMoEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeMoEPortType)
    Implements OnlineForms.QUADALIN.insertAeMoEPortType
    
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
    Public Function QUADALIN_insertAeMoEPortType_insertAeMoE(ByVal request As OnlineForms.QUADALIN.insertAeMoERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeMoEPortType.insertAeMoE
        Return MyBase.Channel.insertAeMoE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous wrapper that returns only the success member of the response.
    ''' </summary>
    Public Function insertAeMoE(ByVal insertAeMoE1 As OnlineForms.QUADALIN.insertAeMoE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAeMoERequest = New OnlineForms.QUADALIN.insertAeMoERequest()
        inValue.insertAeMoE = insertAeMoE1
        ' Routes through the port-type interface so that the explicit implementation calls the
        ' channel.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeMoEPortType).insertAeMoE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeMoEPortType_insertAeMoEAsync(ByVal request As OnlineForms.QUADALIN.insertAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeMoEPortType.insertAeMoEAsync
        Return MyBase.Channel.insertAeMoEAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous wrapper that returns the whole response Task rather than unwrapping success.
    ''' </summary>
    Public Function insertAeMoEAsync(ByVal insertAeMoE As OnlineForms.QUADALIN.insertAeMoE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeMoERequest = New OnlineForms.QUADALIN.insertAeMoERequest()
        inValue.insertAeMoE = insertAeMoE
        Return CType(Me,OnlineForms.QUADALIN.insertAeMoEPortType).insertAeMoEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element for templateAePReqE. It carries no record, only the facade attribute, so a default
''' instance serializes to an empty element unless facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAePReqE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to WORKMGT, which is written to the wire only when facadeSpecified is
        ' True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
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
            ' Default False, which means that the facade attribute is left off a new instance's
            ' element.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract for templateAePReqE, with its payload as the sole body member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePReqERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePReqE As OnlineForms.QUADALIN.templateAePReqE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the payload reference as given. Passing Nothing sends the request with no body
    ''' element.
    ''' </summary>
    Public Sub New(ByVal templateAePReqE As OnlineForms.QUADALIN.templateAePReqE)
        MyBase.New
        Me.templateAePReqE = templateAePReqE
    End Sub
End Class

''' <summary>
''' Typed proxy for templateAePReqE. Its reply uses the findAePReqEByKeyResponse message type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAePReqEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAePReqEPortType)
    Implements OnlineForms.QUADALIN.templateAePReqEPortType
    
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
    Public Function QUADALIN_templateAePReqEPortType_templateAePReqE(ByVal request As OnlineForms.QUADALIN.templateAePReqERequest) As OnlineForms.QUADALIN.findAePReqEByKeyResponse Implements OnlineForms.QUADALIN.templateAePReqEPortType.templateAePReqE
        Return MyBase.Channel.templateAePReqE(request)
    End Function
    
    ''' <summary>
    ''' Sends the body element and returns only the AePReqEType record found in the reply.
    ''' </summary>
    Public Function templateAePReqE(ByVal templateAePReqE1 As OnlineForms.QUADALIN.templateAePReqE) As OnlineForms.QUADALIN.AePReqEType
        Dim inValue As OnlineForms.QUADALIN.templateAePReqERequest = New OnlineForms.QUADALIN.templateAePReqERequest()
        inValue.templateAePReqE = templateAePReqE1
        ' The interface cast dispatches to the explicit implementation, which sends the request
        ' over the channel.
        Dim retVal As OnlineForms.QUADALIN.findAePReqEByKeyResponse = CType(Me,OnlineForms.QUADALIN.templateAePReqEPortType).templateAePReqE(inValue)
        ' Only aePReqE is taken from the reply, and other response members are dropped.
        Return retVal.aePReqE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAePReqEPortType_templateAePReqEAsync(ByVal request As OnlineForms.QUADALIN.templateAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByKeyResponse) Implements OnlineForms.QUADALIN.templateAePReqEPortType.templateAePReqEAsync
        Return MyBase.Channel.templateAePReqEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full findAePReqEByKeyResponse Task. Callers read aePReqE themselves after
    ''' awaiting.
    ''' </summary>
    Public Function templateAePReqEAsync(ByVal templateAePReqE As OnlineForms.QUADALIN.templateAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByKeyResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAePReqERequest = New OnlineForms.QUADALIN.templateAePReqERequest()
        inValue.templateAePReqE = templateAePReqE
        Return CType(Me,OnlineForms.QUADALIN.templateAePReqEPortType).templateAePReqEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element for insertAeLShpE. It carries one AeLShpEType record and a facade attribute, with
''' change notification on each property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeLShpE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeLShpEField As AeLShpEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to SHOP. It is still omitted unless facadeSpecified is also set to True.
        Me.facadeField = FacadeType.SHOP
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeLShpE() As AeLShpEType
        Get
            Return Me.aeLShpEField
        End Get
        Set
            ' The value is stored before the event is raised, so handlers that read the property
            ' see the new value.
            Me.aeLShpEField = value
            Me.RaisePropertyChanged("aeLShpE")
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract for insertAeLShpE. Its namespace and order must stay aligned with the
''' service schema.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeLShpERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeLShpE As OnlineForms.QUADALIN.insertAeLShpE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeLShpE As OnlineForms.QUADALIN.insertAeLShpE)
        MyBase.New
        Me.insertAeLShpE = insertAeLShpE
    End Sub
End Class

''' <summary>
''' Typed proxy for insertAeLShpE, one of the three insert clients in this file that share a
''' response type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeLShpEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeLShpEPortType)
    Implements OnlineForms.QUADALIN.insertAeLShpEPortType
    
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
    Public Function QUADALIN_insertAeLShpEPortType_insertAeLShpE(ByVal request As OnlineForms.QUADALIN.insertAeLShpERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeLShpEPortType.insertAeLShpE
        Return MyBase.Channel.insertAeLShpE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous wrapper. It builds the request, calls through the interface and returns success.
    ''' </summary>
    Public Function insertAeLShpE(ByVal insertAeLShpE1 As OnlineForms.QUADALIN.insertAeLShpE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAeLShpERequest = New OnlineForms.QUADALIN.insertAeLShpERequest()
        inValue.insertAeLShpE = insertAeLShpE1
        ' The cast is needed to reach the explicit implementation, which is the only method here
        ' that touches the channel.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeLShpEPortType).insertAeLShpE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeLShpEPortType_insertAeLShpEAsync(ByVal request As OnlineForms.QUADALIN.insertAeLShpERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeLShpEPortType.insertAeLShpEAsync
        Return MyBase.Channel.insertAeLShpEAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous wrapper that leaves unwrapping of the response to the caller.
    ''' </summary>
    Public Function insertAeLShpEAsync(ByVal insertAeLShpE As OnlineForms.QUADALIN.insertAeLShpE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeLShpERequest = New OnlineForms.QUADALIN.insertAeLShpERequest()
        inValue.insertAeLShpE = insertAeLShpE
        Return CType(Me,OnlineForms.QUADALIN.insertAeLShpEPortType).insertAeLShpEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element for updateAeSOciE. It carries one AeSOciEType record and a facade attribute, and
''' follows the same serialization rules as the insert payloads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeSOciE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSOciEField As AeSOciEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to SPACE. Like the other presets, it is serialized only when
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSOciE() As AeSOciEType
        Get
            Return Me.aeSOciEField
        End Get
        Set
            ' Listeners receive the name aeSOciE, which matches the property name used for
            ' binding.
            Me.aeSOciEField = value
            Me.RaisePropertyChanged("aeSOciE")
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract that carries updateAeSOciE as the only element in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAeSOciERequest
    
    ''' <summary>
    ''' The namespace and order match the other request contracts, so that every request body is in
    ''' the same XML namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSOciE As OnlineForms.QUADALIN.updateAeSOciE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that stores the given payload reference without copying it.
    ''' </summary>
    Public Sub New(ByVal updateAeSOciE As OnlineForms.QUADALIN.updateAeSOciE)
        MyBase.New
        Me.updateAeSOciE = updateAeSOciE
    End Sub
End Class
