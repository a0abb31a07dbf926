' Defines client proxies and XML message bodies for a SOAP service built on WCF and XmlSerializer,
' covering the updateAeMoE, findAeSCtrEByDocument, updateAeIRecE and updateAeSCtrE operations plus
' the AeCpPrjCompAcctType data shape. A caller fills a body object such as updateAeSCtrE and
' passes it to the matching PortTypeClient. The client wraps the body in an unwrapped request
' message contract and sends it through the ClientBase channel. It then unwraps the response to
' its success value or entity array. Every body setter raises PropertyChanged. The facade
' attribute is written only when its facadeSpecified flag is True, because XmlSerializer treats a
' public Boolean named memberSpecified as the switch for that member.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Each proxy instance owns one WCF channel for the life of the client, which ClientBase releases
''' through Close or Abort. Interface methods take and return whole message objects, while the
''' public overloads of the same name take the bare body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class updateAeMoEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of QUADALIN.updateAeMoEPortType)
    Implements QUADALIN.updateAeMoEPortType
    
    ''' <summary>
    ''' Uses the endpoint in application configuration whose contract is updateAeMoEPortType, and
    ''' fails when there is none or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a configured endpoint by its name, for when several endpoints share this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviors from the named configuration entry but sends to the given
    ''' address string instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file, because both binding and address come from the caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation that is hidden from IntelliSense by default. It hands the
    ''' request to the channel unchanged, so SOAP faults and communication errors surface here as
    ''' exceptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_updateAeMoEPortType_updateAeMoE(ByVal request As QUADALIN.updateAeMoERequest) As QUADALIN.updateAePPhsPredResponse Implements QUADALIN.updateAeMoEPortType.updateAeMoE
        Return MyBase.Channel.updateAeMoE(request)
    End Function
    
    ''' <summary>
    ''' Example: an updateAeMoE body goes into a new updateAeMoERequest, is sent through the
    ''' interface method, and only the response's success member comes back to the caller.
    ''' </summary>
    Public Function updateAeMoE(ByVal updateAeMoE1 As QUADALIN.updateAeMoE) As QUADALIN.success
        Dim inValue As QUADALIN.updateAeMoERequest = New QUADALIN.updateAeMoERequest()
        inValue.updateAeMoE = updateAeMoE1
        ' The cast is needed because the interface member is implemented under the name
        ' QUADALIN_updateAeMoEPortType_updateAeMoE. The public updateAeMoE on this class takes
        ' the unwrapped body instead of the request.
        Dim retVal As QUADALIN.updateAePPhsPredResponse = CType(Me, QUADALIN.updateAeMoEPortType).updateAeMoE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_updateAeMoEPortType_updateAeMoEAsync(ByVal request As QUADALIN.updateAeMoERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.updateAeMoEPortType.updateAeMoEAsync
        Return MyBase.Channel.updateAeMoEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response inside the Task, so the
    ''' caller reads success after awaiting. Any fault surfaces when the task is awaited.
    ''' </summary>
    Public Function updateAeMoEAsync(ByVal updateAeMoE As QUADALIN.updateAeMoE) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
        Dim inValue As QUADALIN.updateAeMoERequest = New QUADALIN.updateAeMoERequest()
        inValue.updateAeMoE = updateAeMoE
        Return CType(Me, QUADALIN.updateAeMoEPortType).updateAeMoEAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Partial Public Class findAeSCtrEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Request body for findAeSCtrEByDocument, serialized as an anonymous schema type. It carries
    ''' one AeSCtrEType, an optional sort list and a facade attribute.
    ''' </summary>
    Private aeSCtrEField As AeSCtrEType
    
    ''' <summary>
    ''' While this is Nothing, XmlSerializer writes no list element at all.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so facade is left out of the XML until a caller sets facadeSpecified.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The default CONTRACT is only sent if facadeSpecified is also set to True. Otherwise the
    ''' attribute is omitted, and any server default applies.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    ''' <summary>
    ''' Order fixes element sequence: aeSCtrE first, then list. XmlSerializer rejects a type where
    ''' only some element members carry Order, so any new element member needs one too.
    ''' </summary>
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
    ''' Serialized as a list wrapper element holding one sortOrder child per item. Null items are
    ''' skipped because IsNullable is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)> _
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
    ''' Written as an XML attribute on the body element, not as a child element, so it needs no
    ''' Order.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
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
    ''' Excluded from the XML itself, because it only controls whether facade is written. On
    ''' deserialization XmlSerializer sets it to True when the attribute is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
    ''' Raised after every property assignment, even when the new value equals the old one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The name passed must match the property name exactly for data bindings to refresh. With no
    ''' subscribers, RaiseEvent does nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Partial Class findAeSCtrEByDocumentRequest
    Inherits Object
    
    ''' <summary>
    ''' With IsWrapped false, this body member becomes the SOAP body element directly, with no
    ''' operation wrapper around it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
    Public findAeSCtrEByDocument As QUADALIN.findAeSCtrEByDocument
    
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Stores the reference as given, so later changes to the body object are seen by this request.
    ''' </summary>
    Public Sub New(ByVal findAeSCtrEByDocument As QUADALIN.findAeSCtrEByDocument)
        MyBase.New()
        Me.findAeSCtrEByDocument = findAeSCtrEByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Partial Class findAeSCtrEByDocumentResponse
    Inherits Object
    
    ''' <summary>
    ''' The response body is a list of entities, each serialized as an aeSCtrE element. The sync
    ''' client returns this array to callers as it is.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrE", IsNullable:=false)> _
    Public aeSCtrEList() As AeSCtrEType
    
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's array reference rather than a copy.
    ''' </summary>
    Public Sub New(ByVal aeSCtrEList() As AeSCtrEType)
        MyBase.New()
        Me.aeSCtrEList = aeSCtrEList
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Partial Public Class findAeSCtrEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of QUADALIN.findAeSCtrEByDocumentPortType)
    Implements QUADALIN.findAeSCtrEByDocumentPortType
    
    ''' <summary>
    ''' Same construction options as the other proxies, bound to the findAeSCtrEByDocumentPortType
    ''' contract.
    ''' </summary>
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
    ''' Sends the request as it is and returns the whole response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_findAeSCtrEByDocumentPortType_findAeSCtrEByDocument(ByVal request As QUADALIN.findAeSCtrEByDocumentRequest) As QUADALIN.findAeSCtrEByDocumentResponse Implements QUADALIN.findAeSCtrEByDocumentPortType.findAeSCtrEByDocument
        Return MyBase.Channel.findAeSCtrEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Returns retVal.aeSCtrEList directly. Example: a response holding two aeSCtrE elements gives
    ''' a two-element array, and the sort list sent in the body decides their order only if the
    ''' server applies it.
    ''' </summary>
    Public Function findAeSCtrEByDocument(ByVal findAeSCtrEByDocument1 As QUADALIN.findAeSCtrEByDocument) As QUADALIN.AeSCtrEType()
        Dim inValue As QUADALIN.findAeSCtrEByDocumentRequest = New QUADALIN.findAeSCtrEByDocumentRequest()
        inValue.findAeSCtrEByDocument = findAeSCtrEByDocument1
        Dim retVal As QUADALIN.findAeSCtrEByDocumentResponse = CType(Me,QUADALIN.findAeSCtrEByDocumentPortType).findAeSCtrEByDocument(inValue)
        Return retVal.aeSCtrEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_findAeSCtrEByDocumentPortType_findAeSCtrEByDocumentAsync(ByVal request As QUADALIN.findAeSCtrEByDocumentRequest) As System.Threading.Tasks.Task(Of QUADALIN.findAeSCtrEByDocumentResponse) Implements QUADALIN.findAeSCtrEByDocumentPortType.findAeSCtrEByDocumentAsync
        Return MyBase.Channel.findAeSCtrEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response Task, so the caller reads aeSCtrEList from the awaited result.
    ''' </summary>
    Public Function findAeSCtrEByDocumentAsync(ByVal findAeSCtrEByDocument As QUADALIN.findAeSCtrEByDocument) As System.Threading.Tasks.Task(Of QUADALIN.findAeSCtrEByDocumentResponse)
        Dim inValue As QUADALIN.findAeSCtrEByDocumentRequest = New QUADALIN.findAeSCtrEByDocumentRequest()
        inValue.findAeSCtrEByDocument = findAeSCtrEByDocument
        Return CType(Me,QUADALIN.findAeSCtrEByDocumentPortType).findAeSCtrEByDocumentAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Partial Public Class updateAeIRecE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Request body for updateAeIRecE, holding one AeIRecEType plus the optional facade attribute.
    ''' </summary>
    Private aeIRecEField As AeIRecEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults the facade to PURCHASING, which is still omitted from the XML until
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIRecE() As AeIRecEType
        Get
            Return Me.aeIRecEField
        End Get
        Set
            ' The value is kept by reference, so later edits to the same AeIRecEType object show
            ' up when the request is serialized.
            Me.aeIRecEField = value
            Me.RaisePropertyChanged("aeIRecE")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Partial Class updateAeIRecERequest
    Inherits Object
    
    ''' <summary>
    ''' Sent directly as the SOAP body because the contract is unwrapped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
    Public updateAeIRecE As QUADALIN.updateAeIRecE
    
    Public Sub New()
        MyBase.New()
    End Sub
    
    Public Sub New(ByVal updateAeIRecE As QUADALIN.updateAeIRecE)
        MyBase.New()
        Me.updateAeIRecE = updateAeIRecE
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Partial Public Class updateAeIRecEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of QUADALIN.updateAeIRecEPortType)
    Implements QUADALIN.updateAeIRecEPortType
    
    ''' <summary>
    ''' Proxy for updateAeIRecEPortType. Its constructors and call paths follow the same pattern as
    ''' the updateAeMoE client.
    ''' </summary>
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
    ''' The response type is updateAePPhsPredResponse, the same one the updateAeMoE and
    ''' updateAeSCtrE operations use.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_updateAeIRecEPortType_updateAeIRecE(ByVal request As QUADALIN.updateAeIRecERequest) As QUADALIN.updateAePPhsPredResponse Implements QUADALIN.updateAeIRecEPortType.updateAeIRecE
        Return MyBase.Channel.updateAeIRecE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body, calls through the interface so the request reaches the channel, and keeps
    ''' only success from the response.
    ''' </summary>
    Public Function updateAeIRecE(ByVal updateAeIRecE1 As QUADALIN.updateAeIRecE) As QUADALIN.success
        Dim inValue As QUADALIN.updateAeIRecERequest = New QUADALIN.updateAeIRecERequest()
        inValue.updateAeIRecE = updateAeIRecE1
        Dim retVal As QUADALIN.updateAePPhsPredResponse = CType(Me,QUADALIN.updateAeIRecEPortType).updateAeIRecE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_updateAeIRecEPortType_updateAeIRecEAsync(ByVal request As QUADALIN.updateAeIRecERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.updateAeIRecEPortType.updateAeIRecEAsync
        Return MyBase.Channel.updateAeIRecEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the full response, leaving unwrapping to the caller.
    ''' </summary>
    Public Function updateAeIRecEAsync(ByVal updateAeIRecE As QUADALIN.updateAeIRecE) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
        Dim inValue As QUADALIN.updateAeIRecERequest = New QUADALIN.updateAeIRecERequest()
        inValue.updateAeIRecE = updateAeIRecE
        Return CType(Me,QUADALIN.updateAeIRecEPortType).updateAeIRecEAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Partial Public Class updateAeSCtrE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Request body for updateAeSCtrE, carrying a single AeSCtrEType with no sort list, unlike
    ''' findAeSCtrEByDocument.
    ''' </summary>
    Private aeSCtrEField As AeSCtrEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Uses the same CONTRACT default as findAeSCtrEByDocument, with the same rule that
        ' facadeSpecified must be True for it to be sent.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    ''' <summary>
    ''' This is the only element member, so its Order of 0 puts it first inside the body.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)> _
Public Partial Class updateAeSCtrERequest
    Inherits Object
    
    ''' <summary>
    ''' Unwrapped body member for the updateAeSCtrE operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
    Public updateAeSCtrE As QUADALIN.updateAeSCtrE
    
    Public Sub New()
        MyBase.New()
    End Sub
    
    Public Sub New(ByVal updateAeSCtrE As QUADALIN.updateAeSCtrE)
        MyBase.New()
        Me.updateAeSCtrE = updateAeSCtrE
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Partial Public Class updateAeSCtrEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of QUADALIN.updateAeSCtrEPortType)
    Implements QUADALIN.updateAeSCtrEPortType
    
    ''' <summary>
    ''' Proxy for updateAeSCtrEPortType. The parameterless form needs exactly one matching
    ''' configured endpoint.
    ''' </summary>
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
    ''' Forwards the request to the channel, and service faults come back as exceptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_updateAeSCtrEPortType_updateAeSCtrE(ByVal request As QUADALIN.updateAeSCtrERequest) As QUADALIN.updateAePPhsPredResponse Implements QUADALIN.updateAeSCtrEPortType.updateAeSCtrE
        Return MyBase.Channel.updateAeSCtrE(request)
    End Function
    
    ''' <summary>
    ''' Example: an updateAeSCtrE body with aeSCtrE set and facadeSpecified True goes out with a
    ''' facade attribute of CONTRACT. The returned success is read from the response.
    ''' </summary>
    Public Function updateAeSCtrE(ByVal updateAeSCtrE1 As QUADALIN.updateAeSCtrE) As QUADALIN.success
        Dim inValue As QUADALIN.updateAeSCtrERequest = New QUADALIN.updateAeSCtrERequest()
        inValue.updateAeSCtrE = updateAeSCtrE1
        Dim retVal As QUADALIN.updateAePPhsPredResponse = CType(Me,QUADALIN.updateAeSCtrEPortType).updateAeSCtrE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_updateAeSCtrEPortType_updateAeSCtrEAsync(ByVal request As QUADALIN.updateAeSCtrERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse) Implements QUADALIN.updateAeSCtrEPortType.updateAeSCtrEAsync
        Return MyBase.Channel.updateAeSCtrEAsync(request)
    End Function
    
    ''' <summary>
    ''' The async path wraps the body the same way but does not unwrap the result.
    ''' </summary>
    Public Function updateAeSCtrEAsync(ByVal updateAeSCtrE As QUADALIN.updateAeSCtrE) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
        Dim inValue As QUADALIN.updateAeSCtrERequest = New QUADALIN.updateAeSCtrERequest()
        inValue.updateAeSCtrE = updateAeSCtrE
        Return CType(Me,QUADALIN.updateAeSCtrEPortType).updateAeSCtrEAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Partial Public Class findAeCpPrjCompAcctByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Request body for findAeCpPrjCompAcctByDocument, with the same layout as
    ''' findAeSCtrEByDocument: one entity, an optional sort list and a facade attribute.
    ''' </summary>
    Private aeCpPrjCompAcctField As AeCpPrjCompAcctType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults the facade to CP, which is sent only once facadeSpecified is True.
        Me.facadeField = FacadeType.CP
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPrjCompAcct() As AeCpPrjCompAcctType
        Get
            Return Me.aeCpPrjCompAcctField
        End Get
        Set
            Me.aeCpPrjCompAcctField = value
            Me.RaisePropertyChanged("aeCpPrjCompAcct")
        End Set
    End Property
    
    ''' <summary>
    ''' The sortOrder items go inside a list wrapper placed after aeCpPrjCompAcct because of Order
    ''' 1. An empty array still writes an empty wrapper, while Nothing writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)> _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Partial Public Class AeCpPrjCompAcctType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Named schema type, unlike the anonymous body types, so it can be reused inside other
    ''' messages. It holds an attributes part and a details part.
    ''' </summary>
    Private attributesField As AeCpPrjCompAcctTypeAttributes
    
    Private detailsField As AeCpPrjCompAcctTypeDetails
    
    ''' <summary>
    ''' The attributes element is written before details, and while it is Nothing it is omitted from
    ''' the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPrjCompAcctTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' The details element always follows attributes because of its Order of 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPrjCompAcctTypeDetails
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
    ''' Raised with the changed property's name, matching the pattern of the body classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
