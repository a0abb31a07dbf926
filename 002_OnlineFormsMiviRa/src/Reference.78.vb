' Declares WCF client proxies for four service contracts, plus the XML-serializable request bodies
' and message contracts they exchange. A call starts at a public convenience method that takes a
' body object and wraps it in an unwrapped message contract named after the operation with a
' Request suffix. It then goes through the class's own explicit interface implementation to
' ClientBase's Channel. The synchronous form returns one member of the reply message, while the
' Async form returns the task of the whole reply. Every body class is a mutable XmlSerializer type
' that raises PropertyChanged on each property set, and each request body pairs a facade attribute
' with a facadeSpecified flag that decides whether that attribute is written at all.
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports System.Xml.Serialization
Imports System.ComponentModel



''' <summary>
''' Proxy for updateAeLShpEPortType. ClientBase holds the channel and its open, close and abort
''' lifecycle, and the explicit interface members below are the only code here that touches
''' MyBase.Channel; the other public methods reach them through the interface.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAeLShpEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeLShpEPortType)
    Implements OnlineForms.MiviRa.updateAeLShpEPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for updateAeLShpEPortType in the application config; ClientBase
    ''' requires that this resolves to exactly one matching endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from config, which is needed when several endpoints share
    ''' this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named config endpoint but sends to the given address
    ''' string instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but an EndpointAddress can also carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Bypasses configuration entirely; the caller supplies both binding and address in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit contract implementation, kept out of IntelliSense by EditorBrowsable Advanced; it
    ''' sends an already-built request message straight through the channel. Its reply type is
    ''' updateAePPhsPredResponse, the same message type the insert client receives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeLShpEPortType_updateAeLShpE(ByVal request As OnlineForms.MiviRa.updateAeLShpERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeLShpEPortType.updateAeLShpE
        Return MyBase.Channel.updateAeLShpE(request)
    End Function
    
    ''' <summary>
    ''' Convenience form that takes only the body and returns only the success member of the reply,
    ''' so callers never handle the message contract types.
    ''' </summary>
    Public Function updateAeLShpE(ByVal updateAeLShpE1 As OnlineForms.MiviRa.updateAeLShpE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeLShpERequest = New OnlineForms.MiviRa.updateAeLShpERequest()
        inValue.updateAeLShpE = updateAeLShpE1
        ' The contract method is reachable only under its interface name, because the class
        ' exposes it as MiviRa_updateAeLShpEPortType_updateAeLShpE; casting Me to the interface
        ' routes the call there and on to the channel.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeLShpEPortType).updateAeLShpE(inValue)
        ' Faults and communication errors come out of the call above as exceptions, so this line
        ' runs only once a reply message has been read.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit member above; the channel provides the asynchronous
    ''' call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeLShpEPortType_updateAeLShpEAsync(ByVal request As OnlineForms.MiviRa.updateAeLShpERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeLShpEPortType.updateAeLShpEAsync
        Return MyBase.Channel.updateAeLShpEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this does not unwrap: awaiting the task yields the full
    ''' updateAePPhsPredResponse, and callers read its success member themselves.
    ''' </summary>
    Public Function updateAeLShpEAsync(ByVal updateAeLShpE As OnlineForms.MiviRa.updateAeLShpE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeLShpERequest = New OnlineForms.MiviRa.updateAeLShpERequest()
        inValue.updateAeLShpE = updateAeLShpE
        ' The task is returned as obtained from the channel; nothing in this method awaits it or
        ' inspects the result.
        Return CType(Me,OnlineForms.MiviRa.updateAeLShpEPortType).updateAeLShpEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element of the insertAeKacRequestE call, serialized as an anonymous element in the
''' service's XML namespace; it carries the AeKacRequestEType record and the facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeKacRequestE
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields are changed only through the property setters, so every change raises
    ''' PropertyChanged for any bound listener.
    ''' </summary>
    Private aeKacRequestEField As AeKacRequestEType
    
    ''' <summary>
    ''' Starts as KEY, but XmlSerializer writes the facade attribute only when facadeSpecified is
    ''' True. For example, a freshly built instance has facade = KEY and facadeSpecified = False, so
    ''' the serialized element carries no facade attribute at all.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.KEY
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 makes this the first child element of the serialized body.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeKacRequestE() As AeKacRequestEType
        Get
            Return Me.aeKacRequestEField
        End Get
        Set
            Me.aeKacRequestEField = value
            Me.RaisePropertyChanged("aeKacRequestE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute on the body element rather than as a child element. Assigning facade
    ''' does not touch facadeSpecified, so that flag must also be set to True for the value to be
    ''' sent.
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
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs it with facade through
    ''' the Specified naming pattern: it reads the flag when writing and sets it to True when a
    ''' facade attribute is present on reading.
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
    ''' Raised by every setter, with the property name as a plain string, so renaming a property
    ''' means updating the string in its setter too.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters work the same with or
    ''' without listeners.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=false means the single body member becomes the root element of the SOAP body
''' directly, with no operation-named wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeKacRequestERequest
    
    ''' <summary>
    ''' The body type is anonymous, so the element's namespace is set here; Order 0 places it first
    ''' in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeKacRequestE As OnlineForms.MiviRa.insertAeKacRequestE
    
    ''' <summary>
    ''' The client wrappers use this parameterless form and then assign the field; the second
    ''' constructor does both in one step.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeKacRequestE As OnlineForms.MiviRa.insertAeKacRequestE)
        MyBase.New
        Me.insertAeKacRequestE = insertAeKacRequestE
    End Sub
End Class

''' <summary>
''' Same shape as updateAeLShpEPortTypeClient, for insertAeKacRequestEPortType. The constructors
''' choose config, address or binding, the explicit members call the channel, and the public
''' wrappers build the request message and read the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeKacRequestEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeKacRequestEPortType)
    Implements OnlineForms.MiviRa.insertAeKacRequestEPortType
    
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
    ''' Replies with updateAePPhsPredResponse, the same message type as the update operation, so
    ''' both calls report through its success member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeKacRequestEPortType_insertAeKacRequestE(ByVal request As OnlineForms.MiviRa.insertAeKacRequestERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeKacRequestEPortType.insertAeKacRequestE
        Return MyBase.Channel.insertAeKacRequestE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body in insertAeKacRequestERequest, calls through the interface cast so the
    ''' explicit member above runs, and returns only success.
    ''' </summary>
    Public Function insertAeKacRequestE(ByVal insertAeKacRequestE1 As OnlineForms.MiviRa.insertAeKacRequestE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeKacRequestERequest = New OnlineForms.MiviRa.insertAeKacRequestERequest()
        inValue.insertAeKacRequestE = insertAeKacRequestE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeKacRequestEPortType).insertAeKacRequestE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeKacRequestEPortType_insertAeKacRequestEAsync(ByVal request As OnlineForms.MiviRa.insertAeKacRequestERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeKacRequestEPortType.insertAeKacRequestEAsync
        Return MyBase.Channel.insertAeKacRequestEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the full reply message; after awaiting, the caller reads success from
    ''' it.
    ''' </summary>
    Public Function insertAeKacRequestEAsync(ByVal insertAeKacRequestE As OnlineForms.MiviRa.insertAeKacRequestE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeKacRequestERequest = New OnlineForms.MiviRa.insertAeKacRequestERequest()
        inValue.insertAeKacRequestE = insertAeKacRequestE
        Return CType(Me,OnlineForms.MiviRa.insertAeKacRequestEPortType).insertAeKacRequestEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element of findAeSUsrDByDocument. It carries an AeSUsrDType element first, then an optional
''' array of sort objects, plus the facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSUsrDByDocument
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSUsrDField As AeSUsrDType
    
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Starts as SPACE rather than KEY. As in the other bodies, it is sent only when
    ''' facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.SPACE
    
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSUsrD() As AeSUsrDType
        Get
            Return Me.aeSUsrDField
        End Get
        Set
            Me.aeSUsrDField = value
            Me.RaisePropertyChanged("aeSUsrD")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized after aeSUsrD (Order 1) as a list wrapper element holding one sortOrder child per
    ''' array entry. A Nothing array writes no list element, and IsNullable:=false keeps Nothing
    ''' entries from being written as nil elements.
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
    ''' Same Specified pattern as in insertAeKacRequestE: the flag is never serialized and only
    ''' controls whether facade appears.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request message for the find operation; its only body member is the
''' findAeSUsrDByDocument element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSUsrDByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSUsrDByDocument As OnlineForms.MiviRa.findAeSUsrDByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSUsrDByDocument As OnlineForms.MiviRa.findAeSUsrDByDocument)
        MyBase.New
        Me.findAeSUsrDByDocument = findAeSUsrDByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped reply message; the result array is the only body member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSUsrDByDocumentResponse
    
    ''' <summary>
    ''' Each array entry appears in the reply as an aeSUsrD item element, and the array member is
    ''' the only content of the reply body.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSUsrD", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeSUsrDList() As AeSUsrDType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeSUsrDList() As AeSUsrDType)
        MyBase.New
        Me.aeSUsrDList = aeSUsrDList
    End Sub
End Class

''' <summary>
''' Proxy for findAeSUsrDByDocumentPortType, built the same way as the other clients; here the reply
''' is an array of records rather than a success value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSUsrDByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSUsrDByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeSUsrDByDocumentPortType
    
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
    Public Function MiviRa_findAeSUsrDByDocumentPortType_findAeSUsrDByDocument(ByVal request As OnlineForms.MiviRa.findAeSUsrDByDocumentRequest) As OnlineForms.MiviRa.findAeSUsrDByDocumentResponse Implements OnlineForms.MiviRa.findAeSUsrDByDocumentPortType.findAeSUsrDByDocument
        Return MyBase.Channel.findAeSUsrDByDocument(request)
    End Function
    
    ''' <summary>
    ''' Builds the request message, calls through the interface, and returns the bare AeSUsrDType
    ''' array. The reply message holds nothing else, so no other information is dropped.
    ''' </summary>
    Public Function findAeSUsrDByDocument(ByVal findAeSUsrDByDocument1 As OnlineForms.MiviRa.findAeSUsrDByDocument) As OnlineForms.MiviRa.AeSUsrDType()
        Dim inValue As OnlineForms.MiviRa.findAeSUsrDByDocumentRequest = New OnlineForms.MiviRa.findAeSUsrDByDocumentRequest()
        inValue.findAeSUsrDByDocument = findAeSUsrDByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeSUsrDByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeSUsrDByDocumentPortType).findAeSUsrDByDocument(inValue)
        ' The array is passed back as the reply message holds it, with no copying or filtering.
        Return retVal.aeSUsrDList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSUsrDByDocumentPortType_findAeSUsrDByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeSUsrDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSUsrDByDocumentResponse) Implements OnlineForms.MiviRa.findAeSUsrDByDocumentPortType.findAeSUsrDByDocumentAsync
        Return MyBase.Channel.findAeSUsrDByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of findAeSUsrDByDocumentResponse, so after awaiting, callers must read
    ''' aeSUsrDList from the result themselves.
    ''' </summary>
    Public Function findAeSUsrDByDocumentAsync(ByVal findAeSUsrDByDocument As OnlineForms.MiviRa.findAeSUsrDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSUsrDByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeSUsrDByDocumentRequest = New OnlineForms.MiviRa.findAeSUsrDByDocumentRequest()
        inValue.findAeSUsrDByDocument = findAeSUsrDByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeSUsrDByDocumentPortType).findAeSUsrDByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element of templateAeKacRequestE. It has no child elements, only the facade attribute, so
''' an instance left with facadeSpecified False serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeKacRequestE
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as KEY, matching insertAeKacRequestE; it is written only when facadeSpecified is
    ''' True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.KEY
    
    Private facadeFieldSpecified As Boolean
    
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
''' Unwrapped request message whose body is just the templateAeKacRequestE element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeKacRequestERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeKacRequestE As OnlineForms.MiviRa.templateAeKacRequestE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeKacRequestE As OnlineForms.MiviRa.templateAeKacRequestE)
        MyBase.New
        Me.templateAeKacRequestE = templateAeKacRequestE
    End Sub
End Class

''' <summary>
''' Unwrapped reply message carrying a single AeKacRequestEType element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeKacRequestEResponse
    
    ''' <summary>
    ''' Same type that insertAeKacRequestE.aeKacRequestE holds, so a returned object can be assigned
    ''' to that property without conversion.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeKacRequestE As AeKacRequestEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeKacRequestE As AeKacRequestEType)
        MyBase.New
        Me.aeKacRequestE = aeKacRequestE
    End Sub
End Class

''' <summary>
''' Proxy for templateAeKacRequestEPortType, with the same constructors, explicit channel members
''' and wrapping pattern as the other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeKacRequestEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeKacRequestEPortType)
    Implements OnlineForms.MiviRa.templateAeKacRequestEPortType
    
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
    Public Function MiviRa_templateAeKacRequestEPortType_templateAeKacRequestE(ByVal request As OnlineForms.MiviRa.templateAeKacRequestERequest) As OnlineForms.MiviRa.templateAeKacRequestEResponse Implements OnlineForms.MiviRa.templateAeKacRequestEPortType.templateAeKacRequestE
        Return MyBase.Channel.templateAeKacRequestE(request)
    End Function
    
    ''' <summary>
    ''' Sends the body and returns only the AeKacRequestEType from the reply, not the response
    ''' message.
    ''' </summary>
    Public Function templateAeKacRequestE(ByVal templateAeKacRequestE1 As OnlineForms.MiviRa.templateAeKacRequestE) As OnlineForms.MiviRa.AeKacRequestEType
        Dim inValue As OnlineForms.MiviRa.templateAeKacRequestERequest = New OnlineForms.MiviRa.templateAeKacRequestERequest()
        inValue.templateAeKacRequestE = templateAeKacRequestE1
        Dim retVal As OnlineForms.MiviRa.templateAeKacRequestEResponse = CType(Me,OnlineForms.MiviRa.templateAeKacRequestEPortType).templateAeKacRequestE(inValue)
        Return retVal.aeKacRequestE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeKacRequestEPortType_templateAeKacRequestEAsync(ByVal request As OnlineForms.MiviRa.templateAeKacRequestERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeKacRequestEResponse) Implements OnlineForms.MiviRa.templateAeKacRequestEPortType.templateAeKacRequestEAsync
        Return MyBase.Channel.templateAeKacRequestEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the whole templateAeKacRequestEResponse; awaiting callers read
    ''' aeKacRequestE from it.
    ''' </summary>
    Public Function templateAeKacRequestEAsync(ByVal templateAeKacRequestE As OnlineForms.MiviRa.templateAeKacRequestE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeKacRequestEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeKacRequestERequest = New OnlineForms.MiviRa.templateAeKacRequestERequest()
        inValue.templateAeKacRequestE = templateAeKacRequestE
        Return CType(Me,OnlineForms.MiviRa.templateAeKacRequestEPortType).templateAeKacRequestEAsync(inValue)
    End Function
End Class

''' <summary>
''' Search body in the same form as findAeSUsrDByDocument: an AeSSecCNotesType element, then an
''' optional sortOrder list, plus the facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSSecCNotesByDocument
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSSecCNotesField As AeSSecCNotesType
    
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Starts as NOTES; as with every facade here, it is written only once facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.NOTES
    
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSSecCNotes() As AeSSecCNotesType
        Get
            Return Me.aeSSecCNotesField
        End Get
        Set
            Me.aeSSecCNotesField = value
            Me.RaisePropertyChanged("aeSSecCNotes")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized second, as a list wrapper with one sortOrder child per entry; a Nothing array
    ''' writes no list element.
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
''' Named XML type, unlike the anonymous body types above, so the schema and other types can refer
''' to it by name; it holds two ordered child elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSSecCNotesType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSSecCNotesTypeAttributes
    
    Private detailsField As AeSSecCNotesTypeDetails
    
    ''' <summary>
    ''' Order 0 makes attributes the first child element of the serialized type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSSecCNotesTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 makes details follow attributes in the serialized type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSSecCNotesTypeDetails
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
    ''' Same notification helper as in the other body classes; it runs on whatever thread performs
    ''' the set.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
