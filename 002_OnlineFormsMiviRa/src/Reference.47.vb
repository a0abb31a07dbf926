''' <summary>
''' Defines client proxies and XML message types for several SOAP operations, built on WCF
''' ClientBase and XmlSerializer. Each PortTypeClient offers a plain method that wraps one payload
''' object in a request message contract, calls its own explicit interface member through a cast,
''' and returns one member of the response. Those explicit members hand the request straight to the
''' channel that ClientBase manages. The Async variants wrap the request the same way but return a
''' task of the whole response, so callers unwrap it themselves. The payload classes store values in
''' private fields, and every property setter raises PropertyChanged, so bound UI sees each
''' assignment.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class findAeSFndApiByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSFndApiByKeyPortType)
    Implements OnlineForms.MiviRa.findAeSFndApiByKeyPortType

    ''' <summary>
    ''' Takes the endpoint for this contract from the application configuration, so that section
    ''' must exist before the first call.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Selects a named endpoint element from configuration, which lets one config file hold several
    ''' bindings for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Keeps the binding from the named configuration but replaces its address with this string,
    ''' for example to point the same binding at a different host.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Needs no configuration file at all, because the binding and address come entirely from the
    ''' caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Explicit implementation of the contract operation, hidden from IntelliSense. It forwards the
    ''' unwrapped request to the channel, so transport errors and SOAP faults surface here as
    ''' exceptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MiviRa_findAeSFndApiByKeyPortType_findAeSFndApiByKey(ByVal request As OnlineForms.MiviRa.findAeSFndApiByKeyRequest) As OnlineForms.MiviRa.findAeSFndApiByKeyResponse Implements OnlineForms.MiviRa.findAeSFndApiByKeyPortType.findAeSFndApiByKey
        Return MyBase.Channel.findAeSFndApiByKey(request)
    End Function

    ''' <summary>
    ''' Caller-facing form: it builds the request wrapper, calls the explicit member through the
    ''' interface cast, and returns only aeSFndApi. If the reply carries no such element, the result
    ''' is Nothing.
    ''' </summary>
    Public Function findAeSFndApiByKey(ByVal findAeSFndApiByKey1 As OnlineForms.MiviRa.findAeSFndApiByKey) As OnlineForms.MiviRa.AeSFndApiType
        Dim inValue As OnlineForms.MiviRa.findAeSFndApiByKeyRequest = New OnlineForms.MiviRa.findAeSFndApiByKeyRequest
        inValue.findAeSFndApiByKey = findAeSFndApiByKey1
        ' The explicit member is public under a longer name, and the cast keeps this call on the
        ' contract path instead of renaming the call site.
        Dim retVal As OnlineForms.MiviRa.findAeSFndApiByKeyResponse = CType(Me, OnlineForms.MiviRa.findAeSFndApiByKeyPortType).findAeSFndApiByKey(inValue)
        Return retVal.aeSFndApi
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MiviRa_findAeSFndApiByKeyPortType_findAeSFndApiByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeSFndApiByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSFndApiByKeyResponse) Implements OnlineForms.MiviRa.findAeSFndApiByKeyPortType.findAeSFndApiByKeyAsync
        Return MyBase.Channel.findAeSFndApiByKeyAsync(request)
    End Function

    ''' <summary>
    ''' Unlike the synchronous form, this returns the full response task, so after awaiting, the
    ''' caller reads aeSFndApi itself.
    ''' </summary>
    Public Function findAeSFndApiByKeyAsync(ByVal findAeSFndApiByKey As OnlineForms.MiviRa.findAeSFndApiByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSFndApiByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.findAeSFndApiByKeyRequest = New OnlineForms.MiviRa.findAeSFndApiByKeyRequest
        inValue.findAeSFndApiByKey = findAeSFndApiByKey
        Return CType(Me, OnlineForms.MiviRa.findAeSFndApiByKeyPortType).findAeSFndApiByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload that carries only the facade attribute. XmlType AnonymousType means it has no
''' named schema type of its own and is serialized as the operation's body element.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class templateAeMoE
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Defaults to SPACEMGT, but this default reaches the wire only when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.SPACEMGT

    ''' <summary>
    ''' Starts False. Under XmlSerializer's Specified convention, facade is omitted while this is
    ''' False. For example, a new instance serializes with no facade attribute, and setting this to
    ''' True writes facade="SPACEMGT".
    ''' </summary>
    Private facadeFieldSpecified As Boolean

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set(ByVal value As FacadeType)
            Me.facadeField = value
            ' The event fires on every set, even when the new value equals the old one.
            Me.RaisePropertyChanged("facade")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. The serializer only consults it to decide
    ''' whether facade is emitted, and setting facade does not change it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises PropertyChanged with the given name, and every setter passes its own property name,
    ''' so renaming a property needs the matching string changed too.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped False means no extra wrapper element is added, so the templateAeMoE payload itself
''' becomes the SOAP body element in the service namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class templateAeMoERequest

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
    Public templateAeMoE As OnlineForms.MiviRa.templateAeMoE

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Convenience constructor that attaches the payload. The parameterless form leaves the field
    ''' Nothing until it is assigned.
    ''' </summary>
    Public Sub New(ByVal templateAeMoE As OnlineForms.MiviRa.templateAeMoE)
        MyBase.New
        Me.templateAeMoE = templateAeMoE
    End Sub
End Class

''' <summary>
''' Client for the templateAeMoE operation. It follows the same pattern as the other clients, but
''' its reply type is findAeMoEByKeyResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class templateAeMoEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeMoEPortType)
    Implements OnlineForms.MiviRa.templateAeMoEPortType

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
    ''' Forwards to the channel. The contract declares findAeMoEByKeyResponse as the reply, so the
    ''' result shares that response type with the find-by-key shape.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MiviRa_templateAeMoEPortType_templateAeMoE(ByVal request As OnlineForms.MiviRa.templateAeMoERequest) As OnlineForms.MiviRa.findAeMoEByKeyResponse Implements OnlineForms.MiviRa.templateAeMoEPortType.templateAeMoE
        Return MyBase.Channel.templateAeMoE(request)
    End Function

    ''' <summary>
    ''' Wraps the payload, calls through the interface, and returns only aeMoE from the shared
    ''' response type.
    ''' </summary>
    Public Function templateAeMoE(ByVal templateAeMoE1 As OnlineForms.MiviRa.templateAeMoE) As OnlineForms.MiviRa.AeMoEType
        Dim inValue As OnlineForms.MiviRa.templateAeMoERequest = New OnlineForms.MiviRa.templateAeMoERequest
        inValue.templateAeMoE = templateAeMoE1
        ' The interface cast reaches the explicit member, which is the only place the channel is
        ' called.
        Dim retVal As OnlineForms.MiviRa.findAeMoEByKeyResponse = CType(Me, OnlineForms.MiviRa.templateAeMoEPortType).templateAeMoE(inValue)
        Return retVal.aeMoE
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MiviRa_templateAeMoEPortType_templateAeMoEAsync(ByVal request As OnlineForms.MiviRa.templateAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeMoEByKeyResponse) Implements OnlineForms.MiviRa.templateAeMoEPortType.templateAeMoEAsync
        Return MyBase.Channel.templateAeMoEAsync(request)
    End Function

    ''' <summary>
    ''' Returns the task of the full findAeMoEByKeyResponse, so awaiting callers must read aeMoE
    ''' themselves.
    ''' </summary>
    Public Function templateAeMoEAsync(ByVal templateAeMoE As OnlineForms.MiviRa.templateAeMoE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeMoEByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeMoERequest = New OnlineForms.MiviRa.templateAeMoERequest
        inValue.templateAeMoE = templateAeMoE
        Return CType(Me, OnlineForms.MiviRa.templateAeMoEPortType).templateAeMoEAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload for a document lookup: an aeAstLeaseInv criteria element, an optional sort list,
''' and a facade attribute. The serialized child order follows the Order values 0 and 1.
''' </summary>
<System.Serializable(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class findAeAstLeaseInvByDocument
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Serialized as the first child element. It is left Nothing until the caller assigns criteria.
    ''' </summary>
    Private aeAstLeaseInvField As AeAstLeaseInvType

    ''' <summary>
    ''' Sort instructions, written as a list element holding one sortOrder child per entry, in array
    ''' order.
    ''' </summary>
    Private listField() As SortObjectType

    ''' <summary>
    ''' Defaults to MP here, unlike the other payloads, and, as elsewhere, it is sent only when
    ''' facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.MP

    Private facadeFieldSpecified As Boolean

    ''' <summary>
    ''' Order 0 places this element before list, and swapping the Order values would change the
    ''' element sequence on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property aeAstLeaseInv() As AeAstLeaseInvType
        Get
            Return Me.aeAstLeaseInvField
        End Get
        Set(ByVal value As AeAstLeaseInvType)
            Me.aeAstLeaseInvField = value
            Me.RaisePropertyChanged("aeAstLeaseInv")
        End Set
    End Property

    ''' <summary>
    ''' XmlArray names the container element list, and XmlArrayItem names each entry sortOrder. The
    ''' Order value keeps this element after aeAstLeaseInv.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=False)> _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set(ByVal value As SortObjectType())
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set(ByVal value As FacadeType)
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property

    ''' <summary>
    ''' Must be set True for the MP facade to appear in the request, because otherwise the attribute
    ''' is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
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
''' Unwrapped request message contract, so the findAeAstLeaseInvByDocument payload is placed
''' directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class findAeAstLeaseInvByDocumentRequest

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
    Public findAeAstLeaseInvByDocument As OnlineForms.MiviRa.findAeAstLeaseInvByDocument

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal findAeAstLeaseInvByDocument As OnlineForms.MiviRa.findAeAstLeaseInvByDocument)
        MyBase.New
        Me.findAeAstLeaseInvByDocument = findAeAstLeaseInvByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped reply message whose body member is an array, with each entry read from an
''' aeAstLeaseInv element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)> _
Public Class findAeAstLeaseInvByDocumentResponse

    ''' <summary>
    ''' The item name aeAstLeaseInv must match the reply's child elements, or those entries will not
    ''' be read into the array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAstLeaseInv", IsNullable:=False), _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
    Public aeAstLeaseInvList() As OnlineForms.MiviRa.AeAstLeaseInvType

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal aeAstLeaseInvList() As OnlineForms.MiviRa.AeAstLeaseInvType)
        MyBase.New
        Me.aeAstLeaseInvList = aeAstLeaseInvList
    End Sub
End Class

''' <summary>
''' Client for the document lookup. Unlike the single-object lookups, its synchronous wrapper
''' returns an array of results.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")> _
Public Class findAeAstLeaseInvByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeAstLeaseInvByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeAstLeaseInvByDocumentPortType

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
    ''' Forwards the wrapped request to the channel and returns the response message unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MiviRa_findAeAstLeaseInvByDocumentPortType_findAeAstLeaseInvByDocument(ByVal request As OnlineForms.MiviRa.findAeAstLeaseInvByDocumentRequest) As OnlineForms.MiviRa.findAeAstLeaseInvByDocumentResponse Implements OnlineForms.MiviRa.findAeAstLeaseInvByDocumentPortType.findAeAstLeaseInvByDocument
        Return MyBase.Channel.findAeAstLeaseInvByDocument(request)
    End Function

    ''' <summary>
    ''' Builds the request, calls through the interface, and returns aeAstLeaseInvList as received,
    ''' so callers should allow for Nothing as well as an empty array.
    ''' </summary>
    Public Function findAeAstLeaseInvByDocument(ByVal findAeAstLeaseInvByDocument1 As OnlineForms.MiviRa.findAeAstLeaseInvByDocument) As OnlineForms.MiviRa.AeAstLeaseInvType()
        Dim inValue As OnlineForms.MiviRa.findAeAstLeaseInvByDocumentRequest = New OnlineForms.MiviRa.findAeAstLeaseInvByDocumentRequest
        inValue.findAeAstLeaseInvByDocument = findAeAstLeaseInvByDocument1
        ' The interface cast reaches the explicit implementation above, which is where the channel
        ' call happens.
        Dim retVal As OnlineForms.MiviRa.findAeAstLeaseInvByDocumentResponse = CType(Me, OnlineForms.MiviRa.findAeAstLeaseInvByDocumentPortType).findAeAstLeaseInvByDocument(inValue)
        Return retVal.aeAstLeaseInvList
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function MiviRa_findAeAstLeaseInvByDocumentPortType_findAeAstLeaseInvByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeAstLeaseInvByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeAstLeaseInvByDocumentResponse) Implements OnlineForms.MiviRa.findAeAstLeaseInvByDocumentPortType.findAeAstLeaseInvByDocumentAsync
        Return MyBase.Channel.findAeAstLeaseInvByDocumentAsync(request)
    End Function

    ''' <summary>
    ''' Returns a task of the full response, and callers take aeAstLeaseInvList from it after
    ''' awaiting.
    ''' </summary>
    Public Function findAeAstLeaseInvByDocumentAsync(ByVal findAeAstLeaseInvByDocument As OnlineForms.MiviRa.findAeAstLeaseInvByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeAstLeaseInvByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeAstLeaseInvByDocumentRequest = New OnlineForms.MiviRa.findAeAstLeaseInvByDocumentRequest
        inValue.findAeAstLeaseInvByDocument = findAeAstLeaseInvByDocument
        Return CType(Me, OnlineForms.MiviRa.findAeAstLeaseInvByDocumentPortType).findAeAstLeaseInvByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Update payload holding one AeAAssetEType element and a facade attribute that defaults to
''' ASSETMGT.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")> _
Public Class updateAeAAssetE
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The record to update, serialized as the only child element at Order 0.
    ''' </summary>
    Private aeAAssetEField As AeAAssetEType

    ''' <summary>
    ''' ASSETMGT is written only when facadeSpecified is True, because XmlSerializer otherwise omits
    ''' the attribute.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.ASSETMGT

    Private facadeFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property aeAAssetE() As AeAAssetEType
        Get
            Return Me.aeAAssetEField
        End Get
        Set(ByVal value As AeAAssetEType)
            Me.aeAAssetEField = value
            Me.RaisePropertyChanged("aeAAssetE")
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set(ByVal value As FacadeType)
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property

    ''' <summary>
    ''' Controls whether facade is serialized. It is never set automatically, so callers who need
    ''' the facade sent must set it explicitly.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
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
''' Named schema type, since it sets no AnonymousType flag, so it can appear as an element inside
''' other payloads such as updateAeAAssetE. It holds an attributes element followed by a details
''' element.
''' </summary>
<System.Serializable(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class AeAAssetEType
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeAAssetETypeAttributes

    Private detailsField As AeAAssetETypeDetails

    ''' <summary>
    ''' Order 0 puts attributes first, ahead of details at Order 1, and the receiving schema depends
    ''' on that sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property attributes() As AeAAssetETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(ByVal value As AeAAssetETypeAttributes)
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Details are serialized after attributes and are left out when Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property details() As AeAAssetETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(ByVal value As AeAAssetETypeDetails)
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every setter in this type calls this with its own property name, so renaming a property
    ''' means updating the matching string too.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
