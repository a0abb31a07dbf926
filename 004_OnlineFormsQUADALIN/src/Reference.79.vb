' Calls four remote operations through WCF client proxies and defines the XML-serialized objects
' that travel with them. Each client class puts the caller's body object into an unwrapped request
' message contract and sends it through the channel that ClientBase manages. The synchronous call
' then returns the single body member of the response, while the asynchronous call returns the
' whole response message. Each body class sets a default facade value in its constructor and
' raises PropertyChanged from every setter. The matching facadeSpecified flag starts False, and
' XmlSerializer uses that flag to decide whether the facade attribute is written at all.
Option Strict On
Option Explicit On



''' <summary>
''' Proxy for the fund-by-document lookup. Each operation has two public entry points. One is an
''' interface member that takes and returns whole message contracts. The other is a convenience
''' method that builds the request message itself.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCpPrjCompFundByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentPortType
    
    ''' <summary>
    ''' With no arguments, ClientBase looks in the application configuration for the one endpoint
    ''' whose contract is this port type. Creation fails if it finds no such endpoint, or more than
    ''' one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configured endpoint whose name matches. Use this when configuration holds several
    ''' endpoints for the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding of the named configured endpoint but replaces its address with this
    ''' string, which must parse as an absolute URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Takes both binding and address from code, so no configuration entry is needed for this
    ''' client.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation, marked Advanced so IntelliSense hides it. It hands the
    ''' message contract to the ClientBase channel, which is created on first use and then reused by
    ''' later calls on this instance.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCpPrjCompFundByDocumentPortType_findAeCpPrjCompFundByDocument(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentRequest) As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentResponse Implements OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentPortType.findAeCpPrjCompFundByDocument
        Return MyBase.Channel.findAeCpPrjCompFundByDocument(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call. It wraps the argument in a new request message, calls through
    ''' the interface, and returns only the fund list carried in the response.
    ''' </summary>
    Public Function findAeCpPrjCompFundByDocument(ByVal findAeCpPrjCompFundByDocument1 As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocument) As OnlineForms.QUADALIN.AeCpPrjCompFundType()
        Dim inValue As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentRequest = New OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentRequest()
        inValue.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument1
        ' The cast is needed because the class exposes this interface member under the longer
        ' QUADALIN_ name. Calling findAeCpPrjCompFundByDocument on Me would instead bind to this
        ' overload, which takes a different parameter type.
        Dim retVal As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentPortType).findAeCpPrjCompFundByDocument(inValue)
        Return retVal.aeCpPrjCompFundList
    End Function
    
    ''' <summary>
    ''' Asynchronous interface member. It returns the channel's task without awaiting it, so faults
    ''' surface when the caller awaits.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCpPrjCompFundByDocumentPortType_findAeCpPrjCompFundByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentPortType.findAeCpPrjCompFundByDocumentAsync
        Return MyBase.Channel.findAeCpPrjCompFundByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous version, this returns the whole response message. After awaiting,
    ''' callers read aeCpPrjCompFundList themselves.
    ''' </summary>
    Public Function findAeCpPrjCompFundByDocumentAsync(ByVal findAeCpPrjCompFundByDocument As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentRequest = New OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentRequest()
        inValue.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentPortType).findAeCpPrjCompFundByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the templateAeCpExtE request. AnonymousType means the schema gives it no type name of
''' its own; it is serialized only as the element named by the request contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCpExtE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing value for facade. It is only emitted when facadeFieldSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backing flag for facadeSpecified. XmlSerializer pairs it with facade by the Specified
    ''' suffix.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults the facade to CP. Because facadeSpecified is still False, a fresh instance
        ' sends no facade attribute until the caller sets facadeSpecified to True.
        Me.facadeField = FacadeType.CP
    End Sub
    
    ''' <summary>
    ''' Written as an XML attribute rather than a child element. Assigning it leaves facadeSpecified
    ''' unchanged, so the new value is not sent by itself.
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
    ''' Excluded from the XML itself. It only tells the serializer whether to write facade, and
    ''' after deserialization it reports whether the attribute was present.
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
    ''' Raised by every property setter with the property's name. It fires even when the value
    ''' assigned equals the current one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Copies the hidden PropertyChangedEvent backing field into a local first. A handler removed
    ''' on another thread between the Nothing check and the call therefore cannot cause a null
    ''' invocation.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' IsWrapped False places the templateAeCpExtE element directly in the SOAP body, with no extra
''' operation-named wrapper around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCpExtERequest
    
    ''' <summary>
    ''' Order 0 fixes this as the first and only element of the message body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCpExtE As OnlineForms.QUADALIN.templateAeCpExtE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets callers build the request message in one step when they use the message-level interface
    ''' member.
    ''' </summary>
    Public Sub New(ByVal templateAeCpExtE As OnlineForms.QUADALIN.templateAeCpExtE)
        MyBase.New
        Me.templateAeCpExtE = templateAeCpExtE
    End Sub
End Class

''' <summary>
''' Response message for templateAeCpExtE; its body holds a single AeCpExtEType element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCpExtEResponse
    
    ''' <summary>
    ''' Deserialized from the response body. It stays Nothing if that element is absent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCpExtE As OnlineForms.QUADALIN.AeCpExtEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCpExtE As OnlineForms.QUADALIN.AeCpExtEType)
        MyBase.New
        Me.aeCpExtE = aeCpExtE
    End Sub
End Class

''' <summary>
''' Proxy for templateAeCpExtE, built the same way as the fund-by-document client but with its own
''' port type contract. Each instance owns its own channel.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeCpExtEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeCpExtEPortType)
    Implements OnlineForms.QUADALIN.templateAeCpExtEPortType
    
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
    
    ''' <summary>
    ''' Useful when the endpoint is chosen at run time, because nothing is read from configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Message-level call, forwarded unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeCpExtEPortType_templateAeCpExtE(ByVal request As OnlineForms.QUADALIN.templateAeCpExtERequest) As OnlineForms.QUADALIN.templateAeCpExtEResponse Implements OnlineForms.QUADALIN.templateAeCpExtEPortType.templateAeCpExtE
        Return MyBase.Channel.templateAeCpExtE(request)
    End Function
    
    ''' <summary>
    ''' Returns the AeCpExtEType from the response. The facade on the argument is only transmitted
    ''' if its facadeSpecified flag was set first.
    ''' </summary>
    Public Function templateAeCpExtE(ByVal templateAeCpExtE1 As OnlineForms.QUADALIN.templateAeCpExtE) As OnlineForms.QUADALIN.AeCpExtEType
        Dim inValue As OnlineForms.QUADALIN.templateAeCpExtERequest = New OnlineForms.QUADALIN.templateAeCpExtERequest()
        inValue.templateAeCpExtE = templateAeCpExtE1
        ' Goes through the interface cast so the call reaches the QUADALIN_-named implementation
        ' above rather than this overload.
        Dim retVal As OnlineForms.QUADALIN.templateAeCpExtEResponse = CType(Me,OnlineForms.QUADALIN.templateAeCpExtEPortType).templateAeCpExtE(inValue)
        Return retVal.aeCpExtE
    End Function
    
    ''' <summary>
    ''' Task-returning message-level call; nothing here blocks the calling thread.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeCpExtEPortType_templateAeCpExtEAsync(ByVal request As OnlineForms.QUADALIN.templateAeCpExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCpExtEResponse) Implements OnlineForms.QUADALIN.templateAeCpExtEPortType.templateAeCpExtEAsync
        Return MyBase.Channel.templateAeCpExtEAsync(request)
    End Function
    
    ''' <summary>
    ''' Callers must read aeCpExtE from the awaited response, because only the synchronous form
    ''' unwraps it.
    ''' </summary>
    Public Function templateAeCpExtEAsync(ByVal templateAeCpExtE As OnlineForms.QUADALIN.templateAeCpExtE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCpExtEResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAeCpExtERequest = New OnlineForms.QUADALIN.templateAeCpExtERequest()
        inValue.templateAeCpExtE = templateAeCpExtE
        Return CType(Me,OnlineForms.QUADALIN.templateAeCpExtEPortType).templateAeCpExtEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the templateAeIReleaseE request. It follows the same facade and Specified pattern as
''' templateAeCpExtE, with a different default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeIReleaseE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Starts with facade at INVENTORY and facadeSpecified False, so the default is not serialized
    ''' unless the flag is raised.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.INVENTORY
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
    
    ''' <summary>
    ''' Set this to True to send the facade attribute. Deserialization sets it to True when the
    ''' attribute arrives.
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
    ''' Snapshot-then-invoke pattern, so a concurrent unsubscribe cannot cause a null call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped request message whose body is the templateAeIReleaseE element alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIReleaseERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeIReleaseE As OnlineForms.QUADALIN.templateAeIReleaseE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeIReleaseE As OnlineForms.QUADALIN.templateAeIReleaseE)
        MyBase.New
        Me.templateAeIReleaseE = templateAeIReleaseE
    End Sub
End Class

''' <summary>
''' Unwrapped response message carrying one AeIReleaseEType element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIReleaseEResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeIReleaseE As OnlineForms.QUADALIN.AeIReleaseEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeIReleaseE As OnlineForms.QUADALIN.AeIReleaseEType)
        MyBase.New
        Me.aeIReleaseE = aeIReleaseE
    End Sub
End Class

''' <summary>
''' Proxy for templateAeIReleaseE. Its constructors mirror the other clients, selecting the endpoint
''' from configuration or from the arguments.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeIReleaseEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeIReleaseEPortType)
    Implements OnlineForms.QUADALIN.templateAeIReleaseEPortType
    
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
    ''' Message-level call passed to the lazily created channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeIReleaseEPortType_templateAeIReleaseE(ByVal request As OnlineForms.QUADALIN.templateAeIReleaseERequest) As OnlineForms.QUADALIN.templateAeIReleaseEResponse Implements OnlineForms.QUADALIN.templateAeIReleaseEPortType.templateAeIReleaseE
        Return MyBase.Channel.templateAeIReleaseE(request)
    End Function
    
    ''' <summary>
    ''' Builds the request, sends it, and returns only aeIReleaseE, which is Nothing if the response
    ''' body lacked that element.
    ''' </summary>
    Public Function templateAeIReleaseE(ByVal templateAeIReleaseE1 As OnlineForms.QUADALIN.templateAeIReleaseE) As OnlineForms.QUADALIN.AeIReleaseEType
        Dim inValue As OnlineForms.QUADALIN.templateAeIReleaseERequest = New OnlineForms.QUADALIN.templateAeIReleaseERequest()
        inValue.templateAeIReleaseE = templateAeIReleaseE1
        Dim retVal As OnlineForms.QUADALIN.templateAeIReleaseEResponse = CType(Me,OnlineForms.QUADALIN.templateAeIReleaseEPortType).templateAeIReleaseE(inValue)
        Return retVal.aeIReleaseE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeIReleaseEPortType_templateAeIReleaseEAsync(ByVal request As OnlineForms.QUADALIN.templateAeIReleaseERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIReleaseEResponse) Implements OnlineForms.QUADALIN.templateAeIReleaseEPortType.templateAeIReleaseEAsync
        Return MyBase.Channel.templateAeIReleaseEAsync(request)
    End Function
    
    ''' <summary>
    ''' Wraps the argument the same way but hands back the pending response task without unwrapping
    ''' it.
    ''' </summary>
    Public Function templateAeIReleaseEAsync(ByVal templateAeIReleaseE As OnlineForms.QUADALIN.templateAeIReleaseE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIReleaseEResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAeIReleaseERequest = New OnlineForms.QUADALIN.templateAeIReleaseERequest()
        inValue.templateAeIReleaseE = templateAeIReleaseE
        Return CType(Me,OnlineForms.QUADALIN.templateAeIReleaseEPortType).templateAeIReleaseEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the contractor lookup. It carries a key element plus the facade attribute, which
''' defaults to CONTRACT.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCConEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the lookup key. XmlSerializer omits the element when this is Nothing, so a request
    ''' without a key is sent as an empty body element.
    ''' </summary>
    Private aeCConEKeyField As AeCConEKeyType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' CONTRACT is the default. As with the other bodies, it is only transmitted once
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    ''' <summary>
    ''' Order 0 makes the key the first child element, ahead of any later ordered elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCConEKey() As AeCConEKeyType
        Get
            Return Me.aeCConEKeyField
        End Get
        Set
            Me.aeCConEKeyField = value
            Me.RaisePropertyChanged("aeCConEKey")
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
    ''' Shared notification helper; setters pass their own property name as the string argument.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Named, non-anonymous schema type, so the same key type can be referenced from several messages.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCConEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing value for the contractor attribute.
    ''' </summary>
    Private contractorField As String
    
    ''' <summary>
    ''' Serialized as an attribute of the key element. A value of Nothing leaves the attribute out
    ''' entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property contractor() As String
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request message placing findAeCConEByKey directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCConEByKeyRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCConEByKey As OnlineForms.QUADALIN.findAeCConEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeCConEByKey As OnlineForms.QUADALIN.findAeCConEByKey)
        MyBase.New
        Me.findAeCConEByKey = findAeCConEByKey
    End Sub
End Class

''' <summary>
''' Response message whose body holds one AeCConEType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCConEByKeyResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCConE As OnlineForms.QUADALIN.AeCConEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCConE As OnlineForms.QUADALIN.AeCConEType)
        MyBase.New
        Me.aeCConE = aeCConE
    End Sub
End Class

''' <summary>
''' Proxy for the contractor-by-key lookup. It has the same two-level call layout as the other
''' clients.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCConEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCConEByKeyPortType)
    Implements OnlineForms.QUADALIN.findAeCConEByKeyPortType
    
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
    ''' Message-level lookup forwarded to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCConEByKeyPortType_findAeCConEByKey(ByVal request As OnlineForms.QUADALIN.findAeCConEByKeyRequest) As OnlineForms.QUADALIN.findAeCConEByKeyResponse Implements OnlineForms.QUADALIN.findAeCConEByKeyPortType.findAeCConEByKey
        Return MyBase.Channel.findAeCConEByKey(request)
    End Function
    
    ''' <summary>
    ''' Returns the AeCConEType from the response. The argument should carry aeCConEKey, because an
    ''' absent key is simply left out of the XML.
    ''' </summary>
    Public Function findAeCConEByKey(ByVal findAeCConEByKey1 As OnlineForms.QUADALIN.findAeCConEByKey) As OnlineForms.QUADALIN.AeCConEType
        Dim inValue As OnlineForms.QUADALIN.findAeCConEByKeyRequest = New OnlineForms.QUADALIN.findAeCConEByKeyRequest()
        inValue.findAeCConEByKey = findAeCConEByKey1
        Dim retVal As OnlineForms.QUADALIN.findAeCConEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeCConEByKeyPortType).findAeCConEByKey(inValue)
        Return retVal.aeCConE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCConEByKeyPortType_findAeCConEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeCConEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConEByKeyResponse) Implements OnlineForms.QUADALIN.findAeCConEByKeyPortType.findAeCConEByKeyAsync
        Return MyBase.Channel.findAeCConEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form; the awaited response exposes the record as aeCConE.
    ''' </summary>
    Public Function findAeCConEByKeyAsync(ByVal findAeCConEByKey As OnlineForms.QUADALIN.findAeCConEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConEByKeyResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeCConEByKeyRequest = New OnlineForms.QUADALIN.findAeCConEByKeyRequest()
        inValue.findAeCConEByKey = findAeCConEByKey
        Return CType(Me,OnlineForms.QUADALIN.findAeCConEByKeyPortType).findAeCConEByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the disbursement lookup. Its facade defaults to PURCHASING and its key sits in the
''' aeIDisbEKey element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIDisbEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key for the lookup; left out of the XML when Nothing.
    ''' </summary>
    Private aeIDisbEKeyField As AeIDisbEKeyType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' PURCHASING is set here, but it is sent only after facadeSpecified is set to True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIDisbEKey() As AeIDisbEKeyType
        Get
            Return Me.aeIDisbEKeyField
        End Get
        Set
            Me.aeIDisbEKeyField = value
            Me.RaisePropertyChanged("aeIDisbEKey")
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
    ''' Copies the delegate to a local before invoking, for the same thread-safety reason as in the
    ''' other classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Named key type holding the document number as a single attribute.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeIDisbEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as a String rather than a numeric type. This lets it hold xsd:integer values of any
    ''' length, including ones beyond the range of Long.
    ''' </summary>
    Private docNoField As String
    
    ''' <summary>
    ''' DataType integer makes the serializer treat the string as xsd:integer, so the value must be
    ''' digits with an optional sign, for example 12345. A value of Nothing omits the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property docNo() As String
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = value
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised from the docNo setter, so bound controls see the key change even before any call is
    ''' made.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
