' Defines SOAP client proxies and their XML message types for three remote operations: an update,
' a lookup of fund records by document, and a pay-application template fetch. It also defines the
' query and result types for a time-card document lookup. Each call follows one path: a caller
' builds a payload object, and the client's convenience method wraps it in an unwrapped request
' message. The method then calls itself through the service interface, and that explicit
' implementation forwards the message to the WCF channel. Synchronous convenience methods hand
' back one body member of the reply, while their asynchronous twins return a Task of the whole
' response object. Payload classes keep state in private backing fields and raise PropertyChanged
' on every set, and each query's facade attribute is written only when its facadeSpecified flag is
' True.
Option Strict On
Option Explicit On



''' <summary>
''' Request message for the update call. IsWrapped false puts the payload element straight into the
''' SOAP body with no operation wrapper element, so the element name and namespace of the single
''' body member are what the service receives.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeCApiPrjERequest
    
    ''' <summary>
    ''' The only body member. Order 0 places it first in the body, and the namespace given here
    ''' qualifies its XML element, so it has to match the namespace the service schema declares.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCApiPrjE As updateAeCApiPrjE
    
    ''' <summary>
    ''' The parameterless constructor leaves the payload Nothing; the convenience methods create the
    ''' message this way and assign the field afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload reference as is, with no copy and no null check.
    ''' </summary>
    Public Sub New(ByVal updateAeCApiPrjE As updateAeCApiPrjE)
        MyBase.New
        Me.updateAeCApiPrjE = updateAeCApiPrjE
    End Sub
End Class

''' <summary>
''' Typed client for the update call. ClientBase supplies the channel, the endpoint setup and the
''' open/close lifetime; this class adds pass-through constructors and a sync/async pair of
''' convenience methods.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAeCApiPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeCApiPrjEPortType)
    Implements OnlineForms.MiviRa.updateAeCApiPrjEPortType
    
    ''' <summary>
    ''' Without arguments, ClientBase looks up the endpoint for this contract in the application
    ''' configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named configuration, but replaces its address with the given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client wholly in code from a binding and an address, without reading any endpoint
    ''' configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract method, hidden from IntelliSense. It sends the
    ''' complete request message through the channel and returns the reply message untouched.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCApiPrjEPortType_updateAeCApiPrjE(ByVal request As OnlineForms.MiviRa.updateAeCApiPrjERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeCApiPrjEPortType.updateAeCApiPrjE
        Return MyBase.Channel.updateAeCApiPrjE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the bare payload in a request message, calls through the interface so the explicit
    ''' implementation above runs, and returns only the success member of the reply. Reading success
    ''' assumes a response object came back.
    ''' </summary>
    Public Function updateAeCApiPrjE(ByVal updateAeCApiPrjE1 As updateAeCApiPrjE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeCApiPrjERequest = New OnlineForms.MiviRa.updateAeCApiPrjERequest()
        inValue.updateAeCApiPrjE = updateAeCApiPrjE1
        ' The CType to the contract interface is what reaches the explicitly implemented member.
        ' On the class itself, that member is exposed only under its prefixed name, and no
        ' overload here takes a request message.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeCApiPrjEPortType).updateAeCApiPrjE(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Async counterpart of the explicit implementation; it returns the channel's Task of the full
    ''' response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCApiPrjEPortType_updateAeCApiPrjEAsync(ByVal request As OnlineForms.MiviRa.updateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeCApiPrjEPortType.updateAeCApiPrjEAsync
        Return MyBase.Channel.updateAeCApiPrjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the sync version, this returns the Task of the whole response rather than extracting
    ''' success, so callers read success themselves after awaiting. The parameter shares its type's
    ''' name, which VB resolves by context.
    ''' </summary>
    Public Function updateAeCApiPrjEAsync(ByVal updateAeCApiPrjE As updateAeCApiPrjE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeCApiPrjERequest = New OnlineForms.MiviRa.updateAeCApiPrjERequest()
        inValue.updateAeCApiPrjE = updateAeCApiPrjE
        Return CType(Me,OnlineForms.MiviRa.updateAeCApiPrjEPortType).updateAeCApiPrjEAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload for the fund lookup: a sample record, an optional sort list and a facade
''' attribute. AnonymousType true means the XML type has no name of its own, so it appears only as
''' the content of the request's body element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIPoePFundByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields; each property setter writes here and then raises PropertyChanged.
    ''' </summary>
    Private aeIPoePFundField As AeIPoePFundType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Records whether facade goes on the wire. XmlSerializer pairs a member named xSpecified with
    ''' x and leaves x out when the flag is False.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Sets facade to PURCHASING, but facadeSpecified stays False, so this default is not
    ''' serialized unless a caller also sets facadeSpecified to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order 0 and Order 1 on the two element members fix their sequence in the XML. Once any
    ''' element member of a type carries Order, XmlSerializer expects all of them to.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIPoePFund() As AeIPoePFundType
        Get
            Return Me.aeIPoePFundField
        End Get
        Set
            Me.aeIPoePFundField = value
            Me.RaisePropertyChanged("aeIPoePFund")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a list element holding one sortOrder element per entry. IsNullable false means
    ''' Nothing entries are skipped rather than written with xsi:nil, and a Nothing array writes no
    ''' list element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' The array reference is stored directly, so later changes to its elements raise no
            ' PropertyChanged.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the payload element, not as a child element, and only when
    ''' facadeSpecified is True.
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
    ''' XmlIgnore keeps the flag itself off the wire; it only decides whether facade is emitted.
    ''' Assigning facade does not set this flag, so callers that want the attribute sent must set
    ''' both.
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
    ''' The setters raise this event on every assignment, even when the new value equals the old
    ''' one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so payloads work without any
    ''' subscriber.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the fund lookup, unwrapped in the same way as the update request.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIPoePFundByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIPoePFundByDocument As findAeIPoePFundByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeIPoePFundByDocument As findAeIPoePFundByDocument)
        MyBase.New
        Me.findAeIPoePFundByDocument = findAeIPoePFundByDocument
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIPoePFundByDocumentResponse
    
    ''' <summary>
    ''' Response body for the fund lookup. Each array item maps to an aeIPoePFund element, and
    ''' IsNullable false means Nothing entries are not written as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePFund", IsNullable:=false)>  _
    Public aeIPoePFundList() As AeIPoePFundType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result array reference as given.
    ''' </summary>
    Public Sub New(ByVal aeIPoePFundList() As AeIPoePFundType)
        MyBase.New
        Me.aeIPoePFundList = aeIPoePFundList
    End Sub
End Class

''' <summary>
''' Typed client for the fund lookup, with the same constructor set and call pattern as the update
''' client.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeIPoePFundByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeIPoePFundByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeIPoePFundByDocumentPortType
    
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
    ''' Builds the client from code-supplied binding and address, with no configuration lookup.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIPoePFundByDocumentPortType_findAeIPoePFundByDocument(ByVal request As OnlineForms.MiviRa.findAeIPoePFundByDocumentRequest) As OnlineForms.MiviRa.findAeIPoePFundByDocumentResponse Implements OnlineForms.MiviRa.findAeIPoePFundByDocumentPortType.findAeIPoePFundByDocument
        Return MyBase.Channel.findAeIPoePFundByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, calls through the interface, and returns aeIPoePFundList, the response's
    ''' only member, so the caller receives the array directly.
    ''' </summary>
    Public Function findAeIPoePFundByDocument(ByVal findAeIPoePFundByDocument1 As findAeIPoePFundByDocument) As AeIPoePFundType()
        Dim inValue As OnlineForms.MiviRa.findAeIPoePFundByDocumentRequest = New OnlineForms.MiviRa.findAeIPoePFundByDocumentRequest()
        inValue.findAeIPoePFundByDocument = findAeIPoePFundByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeIPoePFundByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeIPoePFundByDocumentPortType).findAeIPoePFundByDocument(inValue)
        Return retVal.aeIPoePFundList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIPoePFundByDocumentPortType_findAeIPoePFundByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeIPoePFundByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoePFundByDocumentResponse) Implements OnlineForms.MiviRa.findAeIPoePFundByDocumentPortType.findAeIPoePFundByDocumentAsync
        Return MyBase.Channel.findAeIPoePFundByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the whole response; callers read aeIPoePFundList from its result after
    ''' awaiting.
    ''' </summary>
    Public Function findAeIPoePFundByDocumentAsync(ByVal findAeIPoePFundByDocument As findAeIPoePFundByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoePFundByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeIPoePFundByDocumentRequest = New OnlineForms.MiviRa.findAeIPoePFundByDocumentRequest()
        inValue.findAeIPoePFundByDocument = findAeIPoePFundByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeIPoePFundByDocumentPortType).findAeIPoePFundByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Template request payload with no query data, only the facade attribute. That attribute defaults
''' to PURCHASING but is emitted only when facadeSpecified is True.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCpPayApp
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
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
''' Request message for the template call, unwrapped like the others.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCpPayAppRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCpPayApp As templateAeCpPayApp
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload reference without copying it.
    ''' </summary>
    Public Sub New(ByVal templateAeCpPayApp As templateAeCpPayApp)
        MyBase.New
        Me.templateAeCpPayApp = templateAeCpPayApp
    End Sub
End Class

''' <summary>
''' Response message carrying a single aeCpPayApp body member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCpPayAppResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCpPayApp As AeCpPayAppType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given record reference as is.
    ''' </summary>
    Public Sub New(ByVal aeCpPayApp As AeCpPayAppType)
        MyBase.New
        Me.aeCpPayApp = aeCpPayApp
    End Sub
End Class

''' <summary>
''' Typed client for the template call, following the same wrap-and-forward pattern as the other
''' clients.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeCpPayAppPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeCpPayAppPortType)
    Implements OnlineForms.MiviRa.templateAeCpPayAppPortType
    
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
    Public Function MiviRa_templateAeCpPayAppPortType_templateAeCpPayApp(ByVal request As OnlineForms.MiviRa.templateAeCpPayAppRequest) As OnlineForms.MiviRa.templateAeCpPayAppResponse Implements OnlineForms.MiviRa.templateAeCpPayAppPortType.templateAeCpPayApp
        Return MyBase.Channel.templateAeCpPayApp(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload and returns only aeCpPayApp from the reply, so callers get the record
    ''' itself.
    ''' </summary>
    Public Function templateAeCpPayApp(ByVal templateAeCpPayApp1 As templateAeCpPayApp) As AeCpPayAppType
        Dim inValue As OnlineForms.MiviRa.templateAeCpPayAppRequest = New OnlineForms.MiviRa.templateAeCpPayAppRequest()
        inValue.templateAeCpPayApp = templateAeCpPayApp1
        Dim retVal As OnlineForms.MiviRa.templateAeCpPayAppResponse = CType(Me,OnlineForms.MiviRa.templateAeCpPayAppPortType).templateAeCpPayApp(inValue)
        Return retVal.aeCpPayApp
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeCpPayAppPortType_templateAeCpPayAppAsync(ByVal request As OnlineForms.MiviRa.templateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCpPayAppResponse) Implements OnlineForms.MiviRa.templateAeCpPayAppPortType.templateAeCpPayAppAsync
        Return MyBase.Channel.templateAeCpPayAppAsync(request)
    End Function
    
    ''' <summary>
    ''' The async form returns the full response Task; aeCpPayApp has to be read after awaiting.
    ''' </summary>
    Public Function templateAeCpPayAppAsync(ByVal templateAeCpPayApp As templateAeCpPayApp) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCpPayAppResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeCpPayAppRequest = New OnlineForms.MiviRa.templateAeCpPayAppRequest()
        inValue.templateAeCpPayApp = templateAeCpPayApp
        Return CType(Me,OnlineForms.MiviRa.templateAeCpPayAppPortType).templateAeCpPayAppAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload for the time-card lookup, shaped like the fund query. It takes a
''' TimeCardDocumentDTOType sample and defaults facade to WORKMGT.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findTimeCardDocumentDTOByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private timeCardDocumentDTOField As TimeCardDocumentDTOType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' WORKMGT here, against PURCHASING in the other payloads; either way the value is sent
        ' only once facadeSpecified is True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Element members use Order 0 and Order 1, so the sample precedes the sort list in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property timeCardDocumentDTO() As TimeCardDocumentDTOType
        Get
            Return Me.timeCardDocumentDTOField
        End Get
        Set
            Me.timeCardDocumentDTOField = value
            Me.RaisePropertyChanged("timeCardDocumentDTO")
        End Set
    End Property
    
    ''' <summary>
    ''' Each sort entry becomes a sortOrder element inside list; Nothing entries are skipped.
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
''' Named, non-anonymous XML type wrapping a components element. It serves both as the query sample
''' and as each item of the lookup response.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class TimeCardDocumentDTOType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Only member; when it is Nothing, the components element is left out.
    ''' </summary>
    Private componentsField As TimeCardDocumentDTOTypeComponents
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property components() As TimeCardDocumentDTOTypeComponents
        Get
            Return Me.componentsField
        End Get
        Set
            Me.componentsField = value
            Me.RaisePropertyChanged("components")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the aePWkaE and aePWkaD parts. These properties carry no XML attributes, so XmlSerializer
''' writes them as elements named after the properties, with no explicit Order index fixing their
''' sequence.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class TimeCardDocumentDTOTypeComponents
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields for the two parts; either may stay Nothing, and then its element is not
    ''' written.
    ''' </summary>
    Private aePWkaEField As AePWkaEType
    
    Private aePWkaDField As AePWkaDType
    
    Public Property aePWkaE() As AePWkaEType
        Get
            Return Me.aePWkaEField
        End Get
        Set
            Me.aePWkaEField = value
            Me.RaisePropertyChanged("aePWkaE")
        End Set
    End Property
    
    Public Property aePWkaD() As AePWkaDType
        Get
            Return Me.aePWkaDField
        End Get
        Set
            Me.aePWkaDField = value
            Me.RaisePropertyChanged("aePWkaD")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the time-card lookup, unwrapped like the other requests.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findTimeCardDocumentDTOByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findTimeCardDocumentDTOByDocument As findTimeCardDocumentDTOByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the query payload reference as given.
    ''' </summary>
    Public Sub New(ByVal findTimeCardDocumentDTOByDocument As findTimeCardDocumentDTOByDocument)
        MyBase.New
        Me.findTimeCardDocumentDTOByDocument = findTimeCardDocumentDTOByDocument
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findTimeCardDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' Each array item appears as a timeCardDocumentDTO element, and IsNullable false means Nothing
    ''' entries are not written as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("timeCardDocumentDTO", IsNullable:=false)>  _
    Public timeCardDocumentDTOList() As TimeCardDocumentDTOType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the result array reference without copying it.
    ''' </summary>
    Public Sub New(ByVal timeCardDocumentDTOList() As TimeCardDocumentDTOType)
        MyBase.New
        Me.timeCardDocumentDTOList = timeCardDocumentDTOList
    End Sub
End Class
