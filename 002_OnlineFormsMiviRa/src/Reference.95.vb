' Holds SOAP client proxies and message classes for several operations of one web service
' namespace. A call starts at a client's convenience method, which puts the caller's body object
' into a new request message. That request passes through the client's explicit contract
' implementation to the WCF channel. The reply comes back as a response message, and the
' convenience method hands the caller its single body member. The body classes keep each value in
' a private field and raise PropertyChanged from every setter. Each carries a facade attribute
' with a per-class default that reaches the XML only when its Specified flag is True.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Client for the templateAePReqENotesAePReqE operation. Its interface methods take and return
''' whole message objects, while the public methods of the same name take only the body object.
''' ClientBase holds a communication channel, so Close or Dispose the client when finished.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePReqENotesAePReqEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAePReqENotesAePReqEPortType)
    Implements OnlineForms.MiviRa.templateAePReqENotesAePReqEPortType
    
    ''' <summary>
    ''' Uses the application configuration's endpoint for this contract. ClientBase throws if
    ''' configuration defines no such endpoint, or more than one, for the contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration, which supplies both the binding and the
    ''' address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding of the named endpoint but sends to the given URI string instead of its
    ''' configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the previous constructor, but the address arrives as an EndpointAddress, so it can
    ''' also carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Skips configuration entirely: the caller builds the binding and the address in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit contract implementation, hidden from IntelliSense by EditorBrowsable Advanced. It
    ''' forwards the whole request message to the channel, which ClientBase creates on first access.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAePReqENotesAePReqEPortType_templateAePReqENotesAePReqE(ByVal request As OnlineForms.MiviRa.templateAePReqENotesAePReqERequest) As OnlineForms.MiviRa.templateAePReqENotesAePReqEResponse Implements OnlineForms.MiviRa.templateAePReqENotesAePReqEPortType.templateAePReqENotesAePReqE
        Return MyBase.Channel.templateAePReqENotesAePReqE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body object in a new request, sends it through the interface method above, and
    ''' returns only the reply's aePReqENotes member. A SOAP fault from the service surfaces here as
    ''' an exception instead of a return value.
    ''' </summary>
    Public Function templateAePReqENotesAePReqE(ByVal templateAePReqENotesAePReqE1 As OnlineForms.MiviRa.templateAePReqENotesAePReqE) As OnlineForms.MiviRa.AePReqENotesType
        Dim inValue As OnlineForms.MiviRa.templateAePReqENotesAePReqERequest = New OnlineForms.MiviRa.templateAePReqENotesAePReqERequest
        inValue.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE1
        ' Casting Me to the contract interface reaches the explicit implementation. The public
        ' overload has the same name but takes the bare body object, so a direct call would not
        ' resolve to the contract member.
        Dim retVal As OnlineForms.MiviRa.templateAePReqENotesAePReqEResponse = CType(Me,OnlineForms.MiviRa.templateAePReqENotesAePReqEPortType).templateAePReqENotesAePReqE(inValue)
        Return retVal.aePReqENotes
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation. The channel's task completes when
    ''' the reply message arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAePReqENotesAePReqEPortType_templateAePReqENotesAePReqEAsync(ByVal request As OnlineForms.MiviRa.templateAePReqENotesAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePReqENotesAePReqEResponse) Implements OnlineForms.MiviRa.templateAePReqENotesAePReqEPortType.templateAePReqENotesAePReqEAsync
        Return MyBase.Channel.templateAePReqENotesAePReqEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, the task yields the full response message, not just its
    ''' aePReqENotes member. Callers unwrap it themselves after awaiting.
    ''' </summary>
    Public Function templateAePReqENotesAePReqEAsync(ByVal templateAePReqENotesAePReqE As OnlineForms.MiviRa.templateAePReqENotesAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePReqENotesAePReqEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAePReqENotesAePReqERequest = New OnlineForms.MiviRa.templateAePReqENotesAePReqERequest
        inValue.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE
        Return CType(Me,OnlineForms.MiviRa.templateAePReqENotesAePReqEPortType).templateAePReqENotesAePReqEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body object for the findAeIDisbEByKey operation: one key element plus an optional facade
''' attribute. AnonymousType means the schema declares this type inline under its element rather
''' than under a type name of its own.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findAeIDisbEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the lookup key. While it is Nothing, no aeIDisbEKey child element is written.
    ''' </summary>
    Private aeIDisbEKeyField As AeIDisbEKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Follows the XmlSerializer convention for a member named facadeSpecified. While it is False,
    ''' the facade attribute is left out of the XML whatever facadeField holds. When reading, it
    ''' becomes True only if the attribute was present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' A new instance therefore reports facade as PURCHASING locally, but sends no facade
        ' attribute until facadeSpecified is set to True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order 0 puts the key as the first child element of findAeIDisbEByKey.
    ''' </summary>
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
    
    ''' <summary>
    ''' Written as an attribute on the findAeIDisbEByKey element, not as a child element, and only
    ''' under the facadeSpecified rule.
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
    ''' XmlIgnore keeps this flag out of the XML; it only controls whether facade is written.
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
    ''' Raised by each setter after the field is stored, even when the new value equals the old one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so the setters work with no
    ''' subscribers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Key type for the findAeIDisbEByKey lookup, holding one document number as an XML attribute.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeIDisbEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private docNoField As String
    
    ''' <summary>
    ''' DataType integer maps the attribute to xs:integer. XmlSerializer carries that type as a
    ''' String, so the number is kept as text, for example "12345", rather than in a fixed-size
    ''' numeric type.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract: the findAeIDisbEByKey object becomes the direct child of the SOAP
''' body, with no extra wrapper element around it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeIDisbEByKeyRequest
    
    ''' <summary>
    ''' The namespace given here must match the one on the body class's XmlType, or the service will
    ''' not recognise the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIDisbEByKey As OnlineForms.MiviRa.findAeIDisbEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the request in one step. The parameterless constructor leaves the body member
    ''' Nothing, which sends an empty body.
    ''' </summary>
    Public Sub New(ByVal findAeIDisbEByKey As OnlineForms.MiviRa.findAeIDisbEByKey)
        MyBase.New
        Me.findAeIDisbEByKey = findAeIDisbEByKey
    End Sub
End Class

''' <summary>
''' Client for findAeIDisbEByKey. It is built and called the same way as the other clients here, but
''' its reply message is templateAeIDisbEResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeIDisbEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeIDisbEByKeyPortType)
    Implements OnlineForms.MiviRa.findAeIDisbEByKeyPortType
    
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
    ''' Returns the full templateAeIDisbEResponse message. Only its aeIDisbE member matters to the
    ''' convenience method below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIDisbEByKeyPortType_findAeIDisbEByKey(ByVal request As OnlineForms.MiviRa.findAeIDisbEByKeyRequest) As OnlineForms.MiviRa.templateAeIDisbEResponse Implements OnlineForms.MiviRa.findAeIDisbEByKeyPortType.findAeIDisbEByKey
        Return MyBase.Channel.findAeIDisbEByKey(request)
    End Function
    
    ''' <summary>
    ''' The synchronous path runs: wrap the key object in findAeIDisbEByKeyRequest, call through the
    ''' contract, then return aeIDisbE, or Nothing if the reply lacked that element.
    ''' </summary>
    Public Function findAeIDisbEByKey(ByVal findAeIDisbEByKey1 As OnlineForms.MiviRa.findAeIDisbEByKey) As OnlineForms.MiviRa.AeIDisbEType
        Dim inValue As OnlineForms.MiviRa.findAeIDisbEByKeyRequest = New OnlineForms.MiviRa.findAeIDisbEByKeyRequest()
        inValue.findAeIDisbEByKey = findAeIDisbEByKey1
        Dim retVal As OnlineForms.MiviRa.templateAeIDisbEResponse = CType(Me,OnlineForms.MiviRa.findAeIDisbEByKeyPortType).findAeIDisbEByKey(inValue)
        Return retVal.aeIDisbE
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart. The task completes when the reply arrives or faults.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIDisbEByKeyPortType_findAeIDisbEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeIDisbEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIDisbEResponse) Implements OnlineForms.MiviRa.findAeIDisbEByKeyPortType.findAeIDisbEByKeyAsync
        Return MyBase.Channel.findAeIDisbEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the response task unchanged, so the awaiting caller reads aeIDisbE from the message
    ''' itself.
    ''' </summary>
    Public Function findAeIDisbEByKeyAsync(ByVal findAeIDisbEByKey As OnlineForms.MiviRa.findAeIDisbEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIDisbEResponse)
        Dim inValue As OnlineForms.MiviRa.findAeIDisbEByKeyRequest = New OnlineForms.MiviRa.findAeIDisbEByKeyRequest()
        inValue.findAeIDisbEByKey = findAeIDisbEByKey
        Return CType(Me,OnlineForms.MiviRa.findAeIDisbEByKeyPortType).findAeIDisbEByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Body object for insertAeAAssetE: one aeAAssetE element plus the optional facade attribute, which
''' defaults to ASSETMGT.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class insertAeAAssetE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeAAssetEField As AeAAssetEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Must be set to True for the ASSETMGT default, or any other facade value, to appear in the
    ''' sent XML.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.ASSETMGT
    End Sub
    
    ''' <summary>
    ''' Order 0 makes aeAAssetE the first and only child element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeAAssetE() As AeAAssetEType
        Get
            Return Me.aeAAssetEField
        End Get
        Set
            Me.aeAAssetEField = value
            Me.RaisePropertyChanged("aeAAssetE")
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
''' Unwrapped request message for insertAeAAssetE. The body object is serialized directly inside the
''' SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeAAssetERequest
    
    ''' <summary>
    ''' Nothing here produces an empty SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeAAssetE As OnlineForms.MiviRa.insertAeAAssetE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeAAssetE As OnlineForms.MiviRa.insertAeAAssetE)
        MyBase.New
        Me.insertAeAAssetE = insertAeAAssetE
    End Sub
End Class

''' <summary>
''' Client for insertAeAAssetE. The contract types its reply as updateAePPhsPredResponse, and the
''' convenience method reads that message's success member.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeAAssetEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeAAssetEPortType)
    Implements OnlineForms.MiviRa.insertAeAAssetEPortType
    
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
    ''' Forwards the request message unchanged. The reply type comes from the contract interface, so
    ''' changing it means changing that interface too.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeAAssetEPortType_insertAeAAssetE(ByVal request As OnlineForms.MiviRa.insertAeAAssetERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeAAssetEPortType.insertAeAAssetE
        Return MyBase.Channel.insertAeAAssetE(request)
    End Function
    
    ''' <summary>
    ''' Returns only the success member of the reply. Any other content in the response message is
    ''' dropped on this path.
    ''' </summary>
    Public Function insertAeAAssetE(ByVal insertAeAAssetE1 As OnlineForms.MiviRa.insertAeAAssetE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeAAssetERequest = New OnlineForms.MiviRa.insertAeAAssetERequest()
        inValue.insertAeAAssetE = insertAeAAssetE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeAAssetEPortType).insertAeAAssetE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeAAssetEPortType_insertAeAAssetEAsync(ByVal request As OnlineForms.MiviRa.insertAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeAAssetEPortType.insertAeAAssetEAsync
        Return MyBase.Channel.insertAeAAssetEAsync(request)
    End Function
    
    ''' <summary>
    ''' Does not unwrap success. Callers read it from the awaited response message.
    ''' </summary>
    Public Function insertAeAAssetEAsync(ByVal insertAeAAssetE As OnlineForms.MiviRa.insertAeAAssetE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeAAssetERequest = New OnlineForms.MiviRa.insertAeAAssetERequest()
        inValue.insertAeAAssetE = insertAeAAssetE
        Return CType(Me,OnlineForms.MiviRa.insertAeAAssetEPortType).insertAeAAssetEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body object for templateAeSAdjE. It has no child elements, only the facade attribute, so the
''' sent element is empty unless facadeSpecified is True.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class templateAeSAdjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' FINANCE is only the local default. It reaches the message once facadeSpecified is True.
        Me.facadeField = FacadeType.FINANCE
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
''' Unwrapped request message for templateAeSAdjE.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAeSAdjERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeSAdjE As OnlineForms.MiviRa.templateAeSAdjE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeSAdjE As OnlineForms.MiviRa.templateAeSAdjE)
        MyBase.New
        Me.templateAeSAdjE = templateAeSAdjE
    End Sub
End Class

''' <summary>
''' Unwrapped response message: the aeSAdjE element sits directly in the SOAP body and is read into
''' the field below.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAeSAdjEResponse
    
    ''' <summary>
    ''' Holds the reply payload. It is Nothing if the body lacked an aeSAdjE element in this
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeSAdjE As OnlineForms.MiviRa.AeSAdjEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets the message be built already filled, for example in tests.
    ''' </summary>
    Public Sub New(ByVal aeSAdjE As OnlineForms.MiviRa.AeSAdjEType)
        MyBase.New
        Me.aeSAdjE = aeSAdjE
    End Sub
End Class

''' <summary>
''' Client for templateAeSAdjE. Its public methods take the body object, and its explicit ones take
''' whole messages.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeSAdjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeSAdjEPortType)
    Implements OnlineForms.MiviRa.templateAeSAdjEPortType
    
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
    Public Function MiviRa_templateAeSAdjEPortType_templateAeSAdjE(ByVal request As OnlineForms.MiviRa.templateAeSAdjERequest) As OnlineForms.MiviRa.templateAeSAdjEResponse Implements OnlineForms.MiviRa.templateAeSAdjEPortType.templateAeSAdjE
        Return MyBase.Channel.templateAeSAdjE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body object, calls through the contract, and returns the aeSAdjE member of
    ''' templateAeSAdjEResponse.
    ''' </summary>
    Public Function templateAeSAdjE(ByVal templateAeSAdjE1 As OnlineForms.MiviRa.templateAeSAdjE) As OnlineForms.MiviRa.AeSAdjEType
        Dim inValue As OnlineForms.MiviRa.templateAeSAdjERequest = New OnlineForms.MiviRa.templateAeSAdjERequest()
        inValue.templateAeSAdjE = templateAeSAdjE1
        Dim retVal As OnlineForms.MiviRa.templateAeSAdjEResponse = CType(Me,OnlineForms.MiviRa.templateAeSAdjEPortType).templateAeSAdjE(inValue)
        Return retVal.aeSAdjE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeSAdjEPortType_templateAeSAdjEAsync(ByVal request As OnlineForms.MiviRa.templateAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeSAdjEResponse) Implements OnlineForms.MiviRa.templateAeSAdjEPortType.templateAeSAdjEAsync
        Return MyBase.Channel.templateAeSAdjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the response task itself. Callers take aeSAdjE from the awaited message.
    ''' </summary>
    Public Function templateAeSAdjEAsync(ByVal templateAeSAdjE As OnlineForms.MiviRa.templateAeSAdjE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeSAdjEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeSAdjERequest = New OnlineForms.MiviRa.templateAeSAdjERequest()
        inValue.templateAeSAdjE = templateAeSAdjE
        Return CType(Me,OnlineForms.MiviRa.templateAeSAdjEPortType).templateAeSAdjEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body object for findAeSOciAccountsByDocument. It carries a search object, an optional sort list
''' and the facade attribute, which defaults to SPACE.
''' </summary>
<System.Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findAeSOciAccountsByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSOciAccountsField As AeSOciAccountsType
    
    ''' <summary>
    ''' While Nothing, no list element is written, so the request carries no sort order.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' SPACE is sent only after facadeSpecified becomes True.
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    ''' <summary>
    ''' Order 0 puts aeSOciAccounts before the sort list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSOciAccounts() As AeSOciAccountsType
        Get
            Return Me.aeSOciAccountsField
        End Get
        Set
            Me.aeSOciAccountsField = value
            Me.RaisePropertyChanged("aeSOciAccounts")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a list element with one sortOrder child per array item, and placed second by
    ''' Order 1. Items keep their array order, so item 0 is the first sortOrder element.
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
    ''' When False, the SPACE default or any assigned facade is left out of the request.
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
''' Unwrapped request message: the findAeSOciAccountsByDocument object is the direct child of the
''' SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSOciAccountsByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSOciAccountsByDocument As OnlineForms.MiviRa.findAeSOciAccountsByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSOciAccountsByDocument As OnlineForms.MiviRa.findAeSOciAccountsByDocument)
        MyBase.New
        Me.findAeSOciAccountsByDocument = findAeSOciAccountsByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped response message whose single body member is an array of results, not one object.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSOciAccountsByDocumentResponse
    
    ''' <summary>
    ''' Each result arrives as an aeSOciAccounts item element. IsNullable False means items are not
    ''' written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSOciAccounts", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeSOciAccountsList() As AeSOciAccountsType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference as is, without copying it.
    ''' </summary>
    Public Sub New(ByVal aeSOciAccountsList() As AeSOciAccountsType)
        MyBase.New
        Me.aeSOciAccountsList = aeSOciAccountsList
    End Sub
End Class
