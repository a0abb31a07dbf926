' Defines XML-serialized payloads, message contracts and service clients for remote operations: a
' lookup by key, two template calls, a search by document and two updates. A payload class carries
' the operation's data plus a facade attribute. A Request class puts that payload in the SOAP
' body. A PortTypeClient builds the request, sends it over its ClientBase channel and hands back
' one member of the reply. Payload setters raise PropertyChanged so bound views follow edits.
' Option Strict On makes every conversion between these types explicit, which is why the clients
' use CType casts.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization



''' <summary>
''' Payload for the key lookup. It holds one key element, aePWkaEKey, and an optional facade
''' attribute. It is anonymous in the schema, so XmlSerializer writes it only as the element named
''' by the request's body member and never as a named schema type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePWkaEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for aePWkaEKey. It stays Nothing until a caller assigns a key; when it is
    ''' Nothing, XmlSerializer writes no key element.
    ''' </summary>
    Private aePWkaEKeyField As AePWkaEKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backing flag for facadeSpecified. It starts False, so the constructor's default facade is
    ''' held in memory but is not sent until this flag is set.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to WORKMGT and leaves facadeSpecified False. A fresh instance serialized
    ''' unchanged therefore carries no facade attribute; after facadeSpecified = True the same
    ''' instance sends the WORKMGT value.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Order:=0 places the key first in the element sequence. When one member of a type gives an
    ''' Order, XmlSerializer requires every element member of that type to give one, so any new
    ''' element needs its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaEKey() As AePWkaEKeyType
        Get
            Return Me.aePWkaEKeyField
        End Get
        Set
            Me.aePWkaEKeyField = value
            ' The event is raised after the field is written, so handlers that read aePWkaEKey see
            ' the new value. It is raised on every assignment, even when the value is unchanged.
            Me.RaisePropertyChanged("aePWkaEKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the payload element rather than as a child element, and it
    ''' is emitted only under the facadeSpecified rule described below.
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
    ''' XmlSerializer pairs this XmlIgnore'd Boolean with facade by its name pattern,
    ''' memberSpecified. When it is False the facade attribute is left out. When the attribute is
    ''' present in incoming XML, the serializer sets this flag True. Assigning facade does not
    ''' change this flag, so callers must set both.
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
    ''' Implements INotifyPropertyChanged. With no subscribers, VB's RaiseEvent does nothing, so
    ''' setters are cheap when nothing is bound.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by every setter. It passes the literal property name, so renaming a property without
    ''' also changing its string would send handlers the old name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the key lookup. With IsWrapped:=false, the body member below becomes the
''' SOAP body's direct child, with no extra operation-named wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePWkaEByKeyRequest
    
    ''' <summary>
    ''' This field's name, with the given namespace and Order 0, sets the body element the service
    ''' receives. Changing either one changes the message on the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePWkaEByKey As findAePWkaEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor so callers can build the request in one step; the parameterless
    ''' constructor leaves the body member Nothing.
    ''' </summary>
    Public Sub New(ByVal findAePWkaEByKey As findAePWkaEByKey)
        MyBase.New
        Me.findAePWkaEByKey = findAePWkaEByKey
    End Sub
End Class

''' <summary>
''' Client proxy for the key lookup. ClientBase supplies the channel, its lifetime and its
''' configuration. This class only converts between the plain payload and the message-contract
''' request and response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePWkaEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAePWkaEByKeyPortType)
    Implements OnlineForms.MiviRa.findAePWkaEByKeyPortType
    
    ''' <summary>
    ''' Uses the single client endpoint in the application configuration for this contract. The
    ''' other constructors pick a named endpoint, override the address, or skip configuration by
    ''' taking a binding directly.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The string address replaces the configured endpoint's address while keeping its binding and
    ''' behaviours.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely from code, with no endpoint configuration lookup.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface implementation that talks to the channel directly with full message objects. It is
    ''' hidden from normal IntelliSense so callers use the friendlier overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePWkaEByKeyPortType_findAePWkaEByKey(ByVal request As OnlineForms.MiviRa.findAePWkaEByKeyRequest) As OnlineForms.MiviRa.templateAePWkaEResponse Implements OnlineForms.MiviRa.findAePWkaEByKeyPortType.findAePWkaEByKey
        Return MyBase.Channel.findAePWkaEByKey(request)
    End Function
    
    ''' <summary>
    ''' Synchronous call that hides the message contract: the payload goes into a new request, the
    ''' call runs through the interface, and only the aePWkaE member of the reply comes back.
    ''' </summary>
    Public Function findAePWkaEByKey(ByVal findAePWkaEByKey1 As OnlineForms.MiviRa.findAePWkaEByKey) As OnlineForms.MiviRa.AePWkaEType
        Dim inValue As OnlineForms.MiviRa.findAePWkaEByKeyRequest = New OnlineForms.MiviRa.findAePWkaEByKeyRequest()
        inValue.findAePWkaEByKey = findAePWkaEByKey1
        ' Casting Me to the port type sends the call through the interface method above, which
        ' forwards it to MyBase.Channel. Any communication or fault exception from the channel
        ' propagates from here unchanged.
        Dim retVal As OnlineForms.MiviRa.templateAePWkaEResponse = CType(Me,OnlineForms.MiviRa.findAePWkaEByKeyPortType).findAePWkaEByKey(inValue)
        ' Only this one member is handed back, so any other reply content is dropped. If the reply
        ' object were Nothing, this line would raise a NullReferenceException.
        Return retVal.aePWkaE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePWkaEByKeyPortType_findAePWkaEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAePWkaEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePWkaEResponse) Implements OnlineForms.MiviRa.findAePWkaEByKeyPortType.findAePWkaEByKeyAsync
        Return MyBase.Channel.findAePWkaEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' The asynchronous form wraps the payload the same way but returns the task of the whole
    ''' response object without unwrapping it; callers read aePWkaE from the completed result
    ''' themselves.
    ''' </summary>
    Public Function findAePWkaEByKeyAsync(ByVal findAePWkaEByKey As OnlineForms.MiviRa.findAePWkaEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePWkaEResponse)
        Dim inValue As OnlineForms.MiviRa.findAePWkaEByKeyRequest = New OnlineForms.MiviRa.findAePWkaEByKeyRequest()
        inValue.findAePWkaEByKey = findAePWkaEByKey
        Return CType(Me,OnlineForms.MiviRa.findAePWkaEByKeyPortType).findAePWkaEByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the contract template call. It has no element members, only the facade attribute, so
''' when serialized with facadeSpecified False it is an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeSCtrE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults facade to CONTRACT; as with the other payloads it is sent only when
        ' facadeSpecified is set True.
        Me.facadeField = FacadeType.CONTRACT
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
''' Unwrapped message contract that puts a templateAeSCtrE payload directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAeSCtrERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeSCtrE As templateAeSCtrE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeSCtrE As templateAeSCtrE)
        MyBase.New
        Me.templateAeSCtrE = templateAeSCtrE
    End Sub
End Class

''' <summary>
''' Client proxy for the template call, built on the same ClientBase pattern and constructor set as
''' the key lookup client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeSCtrEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeSCtrEPortType)
    Implements OnlineForms.MiviRa.templateAeSCtrEPortType
    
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
    ''' This operation's reply type, per the port type contract, is findAeSCtrEByKeyResponse; the
    ''' unwrapping overload below relies on that type's aeSCtrE member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeSCtrEPortType_templateAeSCtrE(ByVal request As OnlineForms.MiviRa.templateAeSCtrERequest) As OnlineForms.MiviRa.findAeSCtrEByKeyResponse Implements OnlineForms.MiviRa.templateAeSCtrEPortType.templateAeSCtrE
        Return MyBase.Channel.templateAeSCtrE(request)
    End Function
    
    ''' <summary>
    ''' Builds the request from the payload, calls through the interface, and returns only the
    ''' single AeSCtrEType from the reply.
    ''' </summary>
    Public Function templateAeSCtrE(ByVal templateAeSCtrE1 As OnlineForms.MiviRa.templateAeSCtrE) As OnlineForms.MiviRa.AeSCtrEType
        Dim inValue As OnlineForms.MiviRa.templateAeSCtrERequest = New OnlineForms.MiviRa.templateAeSCtrERequest()
        inValue.templateAeSCtrE = templateAeSCtrE1
        Dim retVal As OnlineForms.MiviRa.findAeSCtrEByKeyResponse = CType(Me,OnlineForms.MiviRa.templateAeSCtrEPortType).templateAeSCtrE(inValue)
        Return retVal.aeSCtrE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeSCtrEPortType_templateAeSCtrEAsync(ByVal request As OnlineForms.MiviRa.templateAeSCtrERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSCtrEByKeyResponse) Implements OnlineForms.MiviRa.templateAeSCtrEPortType.templateAeSCtrEAsync
        Return MyBase.Channel.templateAeSCtrEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the full findAeSCtrEByKeyResponse; awaiting callers take aeSCtrE from
    ''' it.
    ''' </summary>
    Public Function templateAeSCtrEAsync(ByVal templateAeSCtrE As OnlineForms.MiviRa.templateAeSCtrE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSCtrEByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeSCtrERequest = New OnlineForms.MiviRa.templateAeSCtrERequest()
        inValue.templateAeSCtrE = templateAeSCtrE
        Return CType(Me,OnlineForms.MiviRa.templateAeSCtrEPortType).templateAeSCtrEAsync(inValue)
    End Function
End Class

''' <summary>
''' Search payload: a sample AeSCtrEType to match against, an optional list of sort orders, and the
''' facade attribute, which defaults to CONTRACT.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSCtrEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSCtrEField As AeSCtrEType
    
    ''' <summary>
    ''' Sort criteria array. When it is Nothing, XmlSerializer omits the list element, so the
    ''' request carries no explicit ordering.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSCtrE() As AeSCtrEType
        Get
            Return Me.aeSCtrEField
        End Get
        Set
            Me.aeSCtrEField = value
            Me.RaisePropertyChanged("aeSCtrE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a list element holding one sortOrder child per entry, placed after aeSCtrE
    ''' because of Order 1. IsNullable:=false means entries are never written as xsi:nil elements.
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
''' Unwrapped request contract carrying the search payload as the SOAP body's direct child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSCtrEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSCtrEByDocument As findAeSCtrEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSCtrEByDocument As findAeSCtrEByDocument)
        MyBase.New
        Me.findAeSCtrEByDocument = findAeSCtrEByDocument
    End Sub
End Class

''' <summary>
''' Reply contract for the search. It is also unwrapped, so the array element sits directly in the
''' SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSCtrEByDocumentResponse
    
    ''' <summary>
    ''' Each match is read from an aeSCtrE child element. If the reply has no such array element,
    ''' the field stays Nothing, so callers should allow for Nothing as well as an empty array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrE", IsNullable:=false)>  _
    Public aeSCtrEList() As AeSCtrEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeSCtrEList() As AeSCtrEType)
        MyBase.New
        Me.aeSCtrEList = aeSCtrEList
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSCtrEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSCtrEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeSCtrEByDocumentPortType
    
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
    Public Function MiviRa_findAeSCtrEByDocumentPortType_findAeSCtrEByDocument(ByVal request As OnlineForms.MiviRa.findAeSCtrEByDocumentRequest) As OnlineForms.MiviRa.findAeSCtrEByDocumentResponse Implements OnlineForms.MiviRa.findAeSCtrEByDocumentPortType.findAeSCtrEByDocument
        Return MyBase.Channel.findAeSCtrEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Synchronous search that returns the matched records as an array rather than the response
    ''' object.
    ''' </summary>
    Public Function findAeSCtrEByDocument(ByVal findAeSCtrEByDocument1 As OnlineForms.MiviRa.findAeSCtrEByDocument) As OnlineForms.MiviRa.AeSCtrEType()
        Dim inValue As OnlineForms.MiviRa.findAeSCtrEByDocumentRequest = New OnlineForms.MiviRa.findAeSCtrEByDocumentRequest()
        inValue.findAeSCtrEByDocument = findAeSCtrEByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeSCtrEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeSCtrEByDocumentPortType).findAeSCtrEByDocument(inValue)
        ' The array is passed to the caller as the response holds it, Nothing included.
        Return retVal.aeSCtrEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSCtrEByDocumentPortType_findAeSCtrEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeSCtrEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSCtrEByDocumentResponse) Implements OnlineForms.MiviRa.findAeSCtrEByDocumentPortType.findAeSCtrEByDocumentAsync
        Return MyBase.Channel.findAeSCtrEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the whole response; the array is in its aeSCtrEList member.
    ''' </summary>
    Public Function findAeSCtrEByDocumentAsync(ByVal findAeSCtrEByDocument As OnlineForms.MiviRa.findAeSCtrEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSCtrEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeSCtrEByDocumentRequest = New OnlineForms.MiviRa.findAeSCtrEByDocumentRequest()
        inValue.findAeSCtrEByDocument = findAeSCtrEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeSCtrEByDocumentPortType).findAeSCtrEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Update payload carrying one AeMoEType record. Its facade defaults to SPACEMGT, and the attribute
''' is sent only when facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeMoE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeMoEField As AeMoEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.SPACEMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeMoE() As AeMoEType
        Get
            Return Me.aeMoEField
        End Get
        Set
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
''' Unwrapped request contract placing the update payload directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAeMoERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeMoE As updateAeMoE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeMoE As updateAeMoE)
        MyBase.New
        Me.updateAeMoE = updateAeMoE
    End Sub
End Class

''' <summary>
''' Client proxy for the update, with the same constructor choices and sync and async pairs as the
''' other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeMoEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeMoEPortType)
    Implements OnlineForms.MiviRa.updateAeMoEPortType
    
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
    ''' This operation's reply type, per the port type, is updateAePPhsPredResponse; the overload
    ''' below takes its success member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeMoEPortType_updateAeMoE(ByVal request As OnlineForms.MiviRa.updateAeMoERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeMoEPortType.updateAeMoE
        Return MyBase.Channel.updateAeMoE(request)
    End Function
    
    ''' <summary>
    ''' Sends the update and reduces the reply to its success value. The caller sees only that
    ''' value, not the rest of the response.
    ''' </summary>
    Public Function updateAeMoE(ByVal updateAeMoE1 As OnlineForms.MiviRa.updateAeMoE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeMoERequest = New OnlineForms.MiviRa.updateAeMoERequest()
        inValue.updateAeMoE = updateAeMoE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeMoEPortType).updateAeMoE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeMoEPortType_updateAeMoEAsync(ByVal request As OnlineForms.MiviRa.updateAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeMoEPortType.updateAeMoEAsync
        Return MyBase.Channel.updateAeMoEAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous update returning the full updateAePPhsPredResponse task; callers read success
    ''' after awaiting.
    ''' </summary>
    Public Function updateAeMoEAsync(ByVal updateAeMoE As OnlineForms.MiviRa.updateAeMoE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeMoERequest = New OnlineForms.MiviRa.updateAeMoERequest()
        inValue.updateAeMoE = updateAeMoE
        Return CType(Me,OnlineForms.MiviRa.updateAeMoEPortType).updateAeMoEAsync(inValue)
    End Function
End Class

''' <summary>
''' Update payload carrying one AeIRecEType record, with facade defaulting to PURCHASING under the
''' same facadeSpecified rule as the other payloads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeIRecE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record to update. When it is Nothing, no aeIRecE element is serialized, so the payload would
    ''' carry only the optional facade attribute.
    ''' </summary>
    Private aeIRecEField As AeIRecEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIRecE() As AeIRecEType
        Get
            Return Me.aeIRecEField
        End Get
        Set
            Me.aeIRecEField = value
            Me.RaisePropertyChanged("aeIRecE")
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
''' Unwrapped request contract that puts an updateAeIRecE payload as the direct child of the SOAP
''' body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAeIRecERequest
    
    ''' <summary>
    ''' The field name, the namespace and Order 0 together fix the body element name and position
    ''' the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeIRecE As updateAeIRecE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' One-step constructor; the parameterless form leaves updateAeIRecE Nothing until it is
    ''' assigned.
    ''' </summary>
    Public Sub New(ByVal updateAeIRecE As updateAeIRecE)
        MyBase.New
        Me.updateAeIRecE = updateAeIRecE
    End Sub
End Class
