' Client-side proxies and message shapes for four SOAP operations, one group of classes per
' operation. A caller fills a request payload object and passes it to a client's public method.
' That method wraps the payload in a request message class, then calls through the contract
' interface to the explicit implementation. The explicit implementation hands the message to
' ClientBase.Channel, which serializes and sends it. Synchronous methods return one member of the
' reply, while the async methods return the whole reply message. Payload classes raise
' PropertyChanged on every set, and each facade attribute is written only when its facadeSpecified
' flag is True.
Option Strict On
Option Explicit On



''' <summary>
''' Client for templateAePReqE. Each instance owns one channel from ClientBase, so callers close or
''' abort it after use, as with any ClientBase.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePReqEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAePReqEPortType)
    Implements OnlineForms.MiviRa.templateAePReqEPortType
    
    ''' <summary>
    ''' Takes binding and address from the application configuration's client endpoint for this
    ''' contract. Construction fails if no endpoint matches, or if more than one matches.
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
    ''' Keeps the named endpoint's binding but replaces its address with this URI string, so one
    ''' configuration can point at another server.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file: both binding and address come from code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit contract implementation, hidden from IntelliSense. It passes the request message
    ''' unchanged to the channel, and communication errors and SOAP faults surface here as
    ''' exceptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAePReqEPortType_templateAePReqE(ByVal request As OnlineForms.MiviRa.templateAePReqERequest) As OnlineForms.MiviRa.templateAePReqEResponse Implements OnlineForms.MiviRa.templateAePReqEPortType.templateAePReqE
        Return MyBase.Channel.templateAePReqE(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload. It takes only the body payload and returns only the aePReqE member of
    ''' the reply, so callers never see the message wrappers.
    ''' </summary>
    Public Function templateAePReqE(ByVal templateAePReqE1 As OnlineForms.MiviRa.templateAePReqE) As OnlineForms.MiviRa.AePReqEType
        Dim inValue As OnlineForms.MiviRa.templateAePReqERequest = New OnlineForms.MiviRa.templateAePReqERequest()
        inValue.templateAePReqE = templateAePReqE1
        ' Casting to the contract interface routes the call to the explicit implementation above.
        ' Without the cast, a call by this name would resolve to this public overload again.
        Dim retVal As OnlineForms.MiviRa.templateAePReqEResponse = CType(Me,OnlineForms.MiviRa.templateAePReqEPortType).templateAePReqE(inValue)
        ' Only this member of the reply reaches the caller.
        Return retVal.aePReqE
    End Function
    
    ''' <summary>
    ''' Task-based counterpart: the channel sends the message and completes the task when the reply
    ''' arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAePReqEPortType_templateAePReqEAsync(ByVal request As OnlineForms.MiviRa.templateAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePReqEResponse) Implements OnlineForms.MiviRa.templateAePReqEPortType.templateAePReqEAsync
        Return MyBase.Channel.templateAePReqEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response message, so awaiting code
    ''' must read aePReqE from the result itself.
    ''' </summary>
    Public Function templateAePReqEAsync(ByVal templateAePReqE As OnlineForms.MiviRa.templateAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePReqEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAePReqERequest = New OnlineForms.MiviRa.templateAePReqERequest()
        inValue.templateAePReqE = templateAePReqE
        Return CType(Me,OnlineForms.MiviRa.templateAePReqEPortType).templateAePReqEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the notes lookup: a notes record, an optional sort list and a facade attribute.
''' AnonymousType True makes XmlSerializer map it by its element rather than by a named schema type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIPoeENotesByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for the aeIPoeENotes element; while Nothing, the element is left out of the
    ''' XML.
    ''' </summary>
    Private aeIPoeENotesField As AeIPoeENotesType
    
    ''' <summary>
    ''' Backing array for list. Nothing omits the list wrapper element, while an empty array writes
    ''' an empty wrapper.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Companion flag for facade. FacadeType is a value type with no Nothing state, so
    ''' XmlSerializer writes the attribute only when this flag is True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to NOTES. The flag still starts False, so the attribute is not sent until
        ' facadeSpecified is set True.
        Me.facadeField = FacadeType.NOTES
    End Sub
    
    ''' <summary>
    ''' Order fixes the element sequence: aeIPoeENotes (0) is written before list (1). Once one
    ''' element uses Order, XmlSerializer requires it on every serialized element of the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIPoeENotes() As AeIPoeENotesType
        Get
            Return Me.aeIPoeENotesField
        End Get
        Set
            Me.aeIPoeENotesField = value
            Me.RaisePropertyChanged("aeIPoeENotes")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a list wrapper element with one sortOrder child per entry. IsNullable False means
    ''' Nothing entries are skipped, not written as nil elements.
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
    ''' Written as an XML attribute, so it needs no Order and is outside the element sequence.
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
    ''' XmlIgnore keeps the flag out of the XML. XmlSerializer finds it by the name-plus-Specified
    ''' convention and sets it True on deserialization when the attribute is present.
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
    ''' Every setter raises this, even when the new value equals the old one, since no comparison is
    ''' made.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters run the same on an instance
    ''' with no subscribers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the notes lookup. IsWrapped False places the payload element directly in the
''' SOAP body, with no operation-named wrapper around it.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIPoeENotesByDocumentRequest
    
    ''' <summary>
    ''' The only body part, written as an element qualified by this namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIPoeENotesByDocument As OnlineForms.MiviRa.findAeIPoeENotesByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the message in one step. The payload is a class instance, so the message holds the
    ''' caller's object, and later changes to it show up in what is sent.
    ''' </summary>
    Public Sub New(ByVal findAeIPoeENotesByDocument As OnlineForms.MiviRa.findAeIPoeENotesByDocument)
        MyBase.New
        Me.findAeIPoeENotesByDocument = findAeIPoeENotesByDocument
    End Sub
End Class

''' <summary>
''' Reply message for the notes lookup. It is also unwrapped, so the array element is the body's
''' direct content.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIPoeENotesByDocumentResponse
    
    ''' <summary>
    ''' Each array entry becomes an aeIPoeENotes child element. Entries that are Nothing are not
    ''' written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeENotes", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeIPoeENotesList() As AeIPoeENotesType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as given, without copying it.
    ''' </summary>
    Public Sub New(ByVal aeIPoeENotesList() As AeIPoeENotesType)
        MyBase.New
        Me.aeIPoeENotesList = aeIPoeENotesList
    End Sub
End Class

''' <summary>
''' Client for findAeIPoeENotesByDocument. It uses the same five constructors and the same
''' sync/async split as the templateAePReqE client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeIPoeENotesByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeIPoeENotesByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeIPoeENotesByDocumentPortType
    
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
    ''' Forwards the message-contract request straight to the channel; this is the only place the
    ''' channel is touched for this operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIPoeENotesByDocumentPortType_findAeIPoeENotesByDocument(ByVal request As OnlineForms.MiviRa.findAeIPoeENotesByDocumentRequest) As OnlineForms.MiviRa.findAeIPoeENotesByDocumentResponse Implements OnlineForms.MiviRa.findAeIPoeENotesByDocumentPortType.findAeIPoeENotesByDocument
        Return MyBase.Channel.findAeIPoeENotesByDocument(request)
    End Function
    
    ''' <summary>
    ''' Hides the request and response wrappers, returning just the notes array taken from the reply
    ''' body.
    ''' </summary>
    Public Function findAeIPoeENotesByDocument(ByVal findAeIPoeENotesByDocument1 As OnlineForms.MiviRa.findAeIPoeENotesByDocument) As OnlineForms.MiviRa.AeIPoeENotesType()
        Dim inValue As OnlineForms.MiviRa.findAeIPoeENotesByDocumentRequest = New OnlineForms.MiviRa.findAeIPoeENotesByDocumentRequest()
        inValue.findAeIPoeENotesByDocument = findAeIPoeENotesByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeIPoeENotesByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeIPoeENotesByDocumentPortType).findAeIPoeENotesByDocument(inValue)
        ' The rest of the response object is discarded here, and only its single body member is
        ' returned.
        Return retVal.aeIPoeENotesList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIPoeENotesByDocumentPortType_findAeIPoeENotesByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeIPoeENotesByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoeENotesByDocumentResponse) Implements OnlineForms.MiviRa.findAeIPoeENotesByDocumentPortType.findAeIPoeENotesByDocumentAsync
        Return MyBase.Channel.findAeIPoeENotesByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response task, so after awaiting, callers read aeIPoeENotesList
    ''' themselves.
    ''' </summary>
    Public Function findAeIPoeENotesByDocumentAsync(ByVal findAeIPoeENotesByDocument As OnlineForms.MiviRa.findAeIPoeENotesByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoeENotesByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeIPoeENotesByDocumentRequest = New OnlineForms.MiviRa.findAeIPoeENotesByDocumentRequest()
        inValue.findAeIPoeENotesByDocument = findAeIPoeENotesByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeIPoeENotesByDocumentPortType).findAeIPoeENotesByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the update operation. It carries only the record and the facade attribute, with no
''' sort list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeSOciE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for the record being sent; while Nothing, the aeSOciE element is omitted.
    ''' </summary>
    Private aeSOciEField As AeSOciEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to SPACE. As in the other payloads, nothing is sent for it until
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSOciE() As AeSOciEType
        Get
            Return Me.aeSOciEField
        End Get
        Set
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
    
    ''' <summary>
    ''' Must be set True for the SPACE default, or any other facade value, to appear in the request.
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
''' Request message for the update, also unwrapped. The contract pairs it with the
''' updateAePPhsPredResponse reply type.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeSOciERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSOciE As OnlineForms.MiviRa.updateAeSOciE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeSOciE As OnlineForms.MiviRa.updateAeSOciE)
        MyBase.New
        Me.updateAeSOciE = updateAeSOciE
    End Sub
End Class

''' <summary>
''' Client for updateAeSOciE. It has the same constructors as the other clients; only the reply type
''' differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSOciEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeSOciEPortType)
    Implements OnlineForms.MiviRa.updateAeSOciEPortType
    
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
    ''' The contract declares updateAePPhsPredResponse as the reply of updateAeSOciE, so this
    ''' explicit implementation returns that type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSOciEPortType_updateAeSOciE(ByVal request As OnlineForms.MiviRa.updateAeSOciERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeSOciEPortType.updateAeSOciE
        Return MyBase.Channel.updateAeSOciE(request)
    End Function
    
    ''' <summary>
    ''' Returns only the success member of the reply, typed as success.
    ''' </summary>
    Public Function updateAeSOciE(ByVal updateAeSOciE1 As OnlineForms.MiviRa.updateAeSOciE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeSOciERequest = New OnlineForms.MiviRa.updateAeSOciERequest()
        inValue.updateAeSOciE = updateAeSOciE1
        ' Reads the reply through the shared updateAePPhsPredResponse type; its success member is
        ' what this overload returns.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeSOciEPortType).updateAeSOciE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSOciEPortType_updateAeSOciEAsync(ByVal request As OnlineForms.MiviRa.updateAeSOciERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeSOciEPortType.updateAeSOciEAsync
        Return MyBase.Channel.updateAeSOciEAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields the full updateAePPhsPredResponse, so read success from it after awaiting.
    ''' </summary>
    Public Function updateAeSOciEAsync(ByVal updateAeSOciE As OnlineForms.MiviRa.updateAeSOciE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeSOciERequest = New OnlineForms.MiviRa.updateAeSOciERequest()
        inValue.updateAeSOciE = updateAeSOciE
        Return CType(Me,OnlineForms.MiviRa.updateAeSOciEPortType).updateAeSOciEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the finance lookup. It has the same shape as the notes payload, with an aeSFndApi
''' record in place of the notes record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSFndApiByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for the aeSFndApi element, written first in the element order.
    ''' </summary>
    Private aeSFndApiField As AeSFndApiType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to FINANCE; facadeSpecified must still be True for the attribute to be
        ' sent.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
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
    ''' Same sortOrder list layout as the notes payload, written after aeSFndApi.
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
''' Request message for the finance lookup, with the payload as the body's direct element.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFndApiByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSFndApiByDocument As OnlineForms.MiviRa.findAeSFndApiByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSFndApiByDocument As OnlineForms.MiviRa.findAeSFndApiByDocument)
        MyBase.New
        Me.findAeSFndApiByDocument = findAeSFndApiByDocument
    End Sub
End Class

''' <summary>
''' Reply message for the finance lookup, holding the result array as its only body member.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFndApiByDocumentResponse
    
    ''' <summary>
    ''' Each result appears as an aeSFndApi child element; Nothing entries are skipped when written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSFndApi", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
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
''' Client for findAeSFndApiByDocument, following the same wrap-cast-forward sequence as the other
''' clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSFndApiByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSFndApiByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeSFndApiByDocumentPortType
    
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
    ''' Explicit implementation that hands the request message to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSFndApiByDocumentPortType_findAeSFndApiByDocument(ByVal request As OnlineForms.MiviRa.findAeSFndApiByDocumentRequest) As OnlineForms.MiviRa.findAeSFndApiByDocumentResponse Implements OnlineForms.MiviRa.findAeSFndApiByDocumentPortType.findAeSFndApiByDocument
        Return MyBase.Channel.findAeSFndApiByDocument(request)
    End Function
    
    ''' <summary>
    ''' Returns just the aeSFndApiList array from the reply.
    ''' </summary>
    Public Function findAeSFndApiByDocument(ByVal findAeSFndApiByDocument1 As OnlineForms.MiviRa.findAeSFndApiByDocument) As OnlineForms.MiviRa.AeSFndApiType()
        Dim inValue As OnlineForms.MiviRa.findAeSFndApiByDocumentRequest = New OnlineForms.MiviRa.findAeSFndApiByDocumentRequest()
        inValue.findAeSFndApiByDocument = findAeSFndApiByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeSFndApiByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeSFndApiByDocumentPortType).findAeSFndApiByDocument(inValue)
        Return retVal.aeSFndApiList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSFndApiByDocumentPortType_findAeSFndApiByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeSFndApiByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSFndApiByDocumentResponse) Implements OnlineForms.MiviRa.findAeSFndApiByDocumentPortType.findAeSFndApiByDocumentAsync
        Return MyBase.Channel.findAeSFndApiByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task, so callers read aeSFndApiList after awaiting.
    ''' </summary>
    Public Function findAeSFndApiByDocumentAsync(ByVal findAeSFndApiByDocument As OnlineForms.MiviRa.findAeSFndApiByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSFndApiByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeSFndApiByDocumentRequest = New OnlineForms.MiviRa.findAeSFndApiByDocumentRequest()
        inValue.findAeSFndApiByDocument = findAeSFndApiByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeSFndApiByDocumentPortType).findAeSFndApiByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the lookup keyed on an AeJPrjGType record: the record, an optional sort list and a
''' facade attribute.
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
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to WORKMGT, which is written only once facadeSpecified is True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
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
    ''' Sort list written after aeJPrjG, using the same sortOrder item naming as the other payloads.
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
''' Named schema type, not anonymous, so it is matched by type name in the namespace. It groups an
''' attributes part and a details part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for the attributes element; while Nothing, the element is omitted.
    ''' </summary>
    Private attributesField As AeJPrjGTypeAttributes
    
    Private detailsField As AeJPrjGTypeDetails
    
    ''' <summary>
    ''' attributes (0) is always written before details (1) when both are set.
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
    
    ''' <summary>
    ''' details follows attributes; reordering the Order values would change the XML the service
    ''' receives.
    ''' </summary>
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
    ''' Raises the change event on every set, with the same no-subscriber behaviour as the payload
    ''' classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
