' Calls remote SOAP operations over WCF and defines the XML-serialized payloads exchanged with
' them. Each client class wraps a ClientBase channel. A convenience method packs one payload
' object into an unwrapped request message and passes it through the class's explicit interface
' implementation to the channel. Synchronous calls then return a single member of the response
' message, while asynchronous calls hand back the whole response. Payload classes keep their data
' in private fields behind properties that raise PropertyChanged on every set, and they carry a
' facade attribute whose default is fixed in the constructor but is written only when the matching
' facadeSpecified flag is True.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Threading.Tasks
Imports System.Xml.Serialization


''' <summary>
''' Client for the lease-inventory template operation. ClientBase creates the channel when Channel
''' is first read and keeps it for the life of this instance, so one client object can issue several
''' calls until it is closed or aborted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeAstLeaseInvPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeAstLeaseInvPortType)
    Implements OnlineForms.MiviRa.templateAeAstLeaseInvPortType
    
    ''' <summary>
    ''' Uses the single endpoint configured for this contract in the application configuration;
    ''' ClientBase throws when no endpoint, or more than one, matches the contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration and takes both its binding and its
    ''' address from that element.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named endpoint's binding and behaviors but replaces its address with the given URI
    ''' string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but an EndpointAddress can also carry an identity and headers
    ''' along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Skips configuration entirely: the binding and address supplied in code fully define the
    ''' endpoint.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract member, hidden from ordinary member lists by
    ''' EditorBrowsable Advanced. It forwards the request message to the channel unchanged, and both
    ''' convenience overloads reach it through a cast, so every call takes this one path to the
    ''' wire. The response comes back as a findAeAstLeaseInvByKeyResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeAstLeaseInvPortType_templateAeAstLeaseInv(ByVal request As OnlineForms.MiviRa.templateAeAstLeaseInvRequest) As OnlineForms.MiviRa.findAeAstLeaseInvByKeyResponse Implements OnlineForms.MiviRa.templateAeAstLeaseInvPortType.templateAeAstLeaseInv
        ' There is no try block, so faults, timeouts and communication errors from the channel
        ' propagate straight to the caller.
        Return MyBase.Channel.templateAeAstLeaseInv(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call. It wraps the payload in a fresh request message, sends it
    ''' through the interface and returns only the aeAstLeaseInv member of the response.
    ''' </summary>
    Public Function templateAeAstLeaseInv(ByVal templateAeAstLeaseInv1 As OnlineForms.MiviRa.templateAeAstLeaseInv) As OnlineForms.MiviRa.AeAstLeaseInvType
        Dim inValue As OnlineForms.MiviRa.templateAeAstLeaseInvRequest = New OnlineForms.MiviRa.templateAeAstLeaseInvRequest()
        inValue.templateAeAstLeaseInv = templateAeAstLeaseInv1
        ' The cast to the contract interface is what routes the call to the explicit
        ' implementation above. Because the names differ, calling a member named
        ' templateAeAstLeaseInv on the class itself would resolve to this overload instead.
        Dim retVal As OnlineForms.MiviRa.findAeAstLeaseInvByKeyResponse = CType(Me,OnlineForms.MiviRa.templateAeAstLeaseInvPortType).templateAeAstLeaseInv(inValue)
        ' When the response carries no aeAstLeaseInv element, this member is left Nothing and the
        ' caller receives Nothing rather than an exception.
        Return retVal.aeAstLeaseInv
    End Function
    
    ''' <summary>
    ''' Returns the channel's task directly without awaiting it, so a failed call shows up when the
    ''' caller awaits or inspects the task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeAstLeaseInvPortType_templateAeAstLeaseInvAsync(ByVal request As OnlineForms.MiviRa.templateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeAstLeaseInvByKeyResponse) Implements OnlineForms.MiviRa.templateAeAstLeaseInvPortType.templateAeAstLeaseInvAsync
        Return MyBase.Channel.templateAeAstLeaseInvAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, the task yields the whole response message, so the caller
    ''' must read aeAstLeaseInv from it.
    ''' </summary>
    Public Function templateAeAstLeaseInvAsync(ByVal templateAeAstLeaseInv As OnlineForms.MiviRa.templateAeAstLeaseInv) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeAstLeaseInvByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeAstLeaseInvRequest = New OnlineForms.MiviRa.templateAeAstLeaseInvRequest()
        inValue.templateAeAstLeaseInv = templateAeAstLeaseInv
        Return CType(Me,OnlineForms.MiviRa.templateAeAstLeaseInvPortType).templateAeAstLeaseInvAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload sent by insertAePProEPortTypeClient. AnonymousType True means its schema type is
''' declared inline in the element rather than as a named type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAePProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to send; it is the only child element and is written first (Order 0).
    ''' </summary>
    Private aePProEField As AePProEType
    
    ''' <summary>
    ''' Written as an XML attribute rather than an element, and it reaches the wire only when
    ''' facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so the constructor's WORKMGT default is left out of outgoing XML unless a
    ''' caller sets facadeSpecified. XmlSerializer sets this flag to True when it reads a document
    ''' that contains the attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Once any member declares an element Order, XmlSerializer requires every serialized element
    ''' of the class to declare one, and it checks this when the serializer is built.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePProE() As AePProEType
        Get
            Return Me.aePProEField
        End Get
        Set
            Me.aePProEField = value
            ' Raised on every assignment, even when the new value equals the old one.
            Me.RaisePropertyChanged("aePProE")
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognizes the facade plus
    ''' Specified naming pattern and consults this flag instead.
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
    ''' RaiseEvent does nothing when no handler is attached, so no null check is needed before
    ''' raising.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
    
    Public Sub New()
        MyBase.New
        ' Sets the default facade for this payload; the sibling payloads below default to
        ' PURCHASING, ASSETMGT or CP instead.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
End Class

''' <summary>
''' IsWrapped False places the single body member directly in the SOAP body, with no wrapper element
''' named after the operation. The element name and namespace therefore come from the member and its
''' attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAePProERequest
    
    ''' <summary>
    ''' Serialized as the body element named insertAePProE in the service namespace; Order 0 makes
    ''' it the first and only body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePProE As OnlineForms.MiviRa.insertAePProE
    
    ''' <summary>
    ''' Leaves the payload Nothing; the client overloads use this constructor and then assign the
    ''' field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAePProE As OnlineForms.MiviRa.insertAePProE)
        MyBase.New
        Me.insertAePProE = insertAePProE
    End Sub
End Class

''' <summary>
''' Client for the AePProE insert operation. It follows the same constructor and call routing as the
''' lease-inventory client above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAePProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAePProEPortType)
    Implements OnlineForms.MiviRa.insertAePProEPortType
    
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
    ''' The response type is updateAePPhsPredResponse, the same type the AeCApiPrjE client below
    ''' receives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAePProEPortType_insertAePProE(ByVal request As OnlineForms.MiviRa.insertAePProERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAePProEPortType.insertAePProE
        Return MyBase.Channel.insertAePProE(request)
    End Function
    
    ''' <summary>
    ''' Returns only the success member of the response message. Channel exceptions are not caught
    ''' here and pass straight to the caller.
    ''' </summary>
    Public Function insertAePProE(ByVal insertAePProE1 As OnlineForms.MiviRa.insertAePProE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAePProERequest = New OnlineForms.MiviRa.insertAePProERequest()
        inValue.insertAePProE = insertAePProE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAePProEPortType).insertAePProE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAePProEPortType_insertAePProEAsync(ByVal request As OnlineForms.MiviRa.insertAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAePProEPortType.insertAePProEAsync
        Return MyBase.Channel.insertAePProEAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields the full updateAePPhsPredResponse, so an asynchronous caller reads success
    ''' from it.
    ''' </summary>
    Public Function insertAePProEAsync(ByVal insertAePProE As OnlineForms.MiviRa.insertAePProE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAePProERequest = New OnlineForms.MiviRa.insertAePProERequest()
        inValue.insertAePProE = insertAePProE
        Return CType(Me,OnlineForms.MiviRa.insertAePProEPortType).insertAePProEAsync(inValue)
    End Function
End Class

''' <summary>
''' Same shape as insertAePProE, but it carries an AeCApiPrjE record and defaults facade to
''' PURCHASING.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCApiPrjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCApiPrjEField As AeCApiPrjEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' As in the other payloads, this flag must be True before the PURCHASING default, or any other
    ''' value, is written as the facade attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiPrjE() As AeCApiPrjEType
        Get
            Return Me.aeCApiPrjEField
        End Get
        Set
            Me.aeCApiPrjEField = value
            Me.RaisePropertyChanged("aeCApiPrjE")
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
    
    Public Sub New()
        MyBase.New
        ' PURCHASING is assigned here, yet it stays off the wire until facadeSpecified is set.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
End Class

''' <summary>
''' Unwrapped request message for insertAeCApiPrjE; its single body member sits directly in the SOAP
''' body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeCApiPrjERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCApiPrjE As OnlineForms.MiviRa.insertAeCApiPrjE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's payload reference directly; this message does not copy it.
    ''' </summary>
    Public Sub New(ByVal insertAeCApiPrjE As OnlineForms.MiviRa.insertAeCApiPrjE)
        MyBase.New
        Me.insertAeCApiPrjE = insertAeCApiPrjE
    End Sub
End Class

''' <summary>
''' Client for the AeCApiPrjE insert operation. It has the same constructors as the other clients
''' and routes its convenience calls through the explicit interface members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCApiPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeCApiPrjEPortType)
    Implements OnlineForms.MiviRa.insertAeCApiPrjEPortType
    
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
    Public Function MiviRa_insertAeCApiPrjEPortType_insertAeCApiPrjE(ByVal request As OnlineForms.MiviRa.insertAeCApiPrjERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeCApiPrjEPortType.insertAeCApiPrjE
        Return MyBase.Channel.insertAeCApiPrjE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous call that returns the success member of the updateAePPhsPredResponse message.
    ''' </summary>
    Public Function insertAeCApiPrjE(ByVal insertAeCApiPrjE1 As OnlineForms.MiviRa.insertAeCApiPrjE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeCApiPrjERequest = New OnlineForms.MiviRa.insertAeCApiPrjERequest()
        inValue.insertAeCApiPrjE = insertAeCApiPrjE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeCApiPrjEPortType).insertAeCApiPrjE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCApiPrjEPortType_insertAeCApiPrjEAsync(ByVal request As OnlineForms.MiviRa.insertAeCApiPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeCApiPrjEPortType.insertAeCApiPrjEAsync
        Return MyBase.Channel.insertAeCApiPrjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous variant; the caller reads success from the completed response itself.
    ''' </summary>
    Public Function insertAeCApiPrjEAsync(ByVal insertAeCApiPrjE As OnlineForms.MiviRa.insertAeCApiPrjE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeCApiPrjERequest = New OnlineForms.MiviRa.insertAeCApiPrjERequest()
        inValue.insertAeCApiPrjE = insertAeCApiPrjE
        Return CType(Me,OnlineForms.MiviRa.insertAeCApiPrjEPortType).insertAeCApiPrjEAsync(inValue)
    End Function
End Class

''' <summary>
''' Carries no element content. On the wire it is an empty element plus, when facadeSpecified is
''' True, the facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeAAssetE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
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
    
    Public Sub New()
        MyBase.New
        ' ASSETMGT is the default facade for this payload.
        Me.facadeField = FacadeType.ASSETMGT
    End Sub
End Class

''' <summary>
''' Unwrapped request message for the asset template operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAeAAssetERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeAAssetE As OnlineForms.MiviRa.templateAeAAssetE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeAAssetE As OnlineForms.MiviRa.templateAeAAssetE)
        MyBase.New
        Me.templateAeAAssetE = templateAeAAssetE
    End Sub
End Class

''' <summary>
''' Response message for the asset template call. Like the request it is unwrapped, so the aeAAssetE
''' element sits directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAeAAssetEResponse
    
    ''' <summary>
    ''' Read from the body element aeAAssetE in the service namespace; it stays Nothing if that
    ''' element is absent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeAAssetE As AeAAssetEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used to build a response message around an existing record; the parameterless constructor
    ''' leaves aeAAssetE Nothing.
    ''' </summary>
    Public Sub New(ByVal aeAAssetE As AeAAssetEType)
        MyBase.New
        Me.aeAAssetE = aeAAssetE
    End Sub
End Class

''' <summary>
''' Client for the asset template operation. It is the only client in this file whose response class
''' is named after its own operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeAAssetEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeAAssetEPortType)
    Implements OnlineForms.MiviRa.templateAeAAssetEPortType
    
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
    Public Function MiviRa_templateAeAAssetEPortType_templateAeAAssetE(ByVal request As OnlineForms.MiviRa.templateAeAAssetERequest) As OnlineForms.MiviRa.templateAeAAssetEResponse Implements OnlineForms.MiviRa.templateAeAAssetEPortType.templateAeAAssetE
        Return MyBase.Channel.templateAeAAssetE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous call that returns only the aeAAssetE member of the templateAeAAssetEResponse.
    ''' </summary>
    Public Function templateAeAAssetE(ByVal templateAeAAssetE1 As OnlineForms.MiviRa.templateAeAAssetE) As OnlineForms.MiviRa.AeAAssetEType
        Dim inValue As OnlineForms.MiviRa.templateAeAAssetERequest = New OnlineForms.MiviRa.templateAeAAssetERequest()
        inValue.templateAeAAssetE = templateAeAAssetE1
        Dim retVal As OnlineForms.MiviRa.templateAeAAssetEResponse = CType(Me,OnlineForms.MiviRa.templateAeAAssetEPortType).templateAeAAssetE(inValue)
        Return retVal.aeAAssetE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeAAssetEPortType_templateAeAAssetEAsync(ByVal request As OnlineForms.MiviRa.templateAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeAAssetEResponse) Implements OnlineForms.MiviRa.templateAeAAssetEPortType.templateAeAAssetEAsync
        Return MyBase.Channel.templateAeAAssetEAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous variant that returns the whole templateAeAAssetEResponse instead of the
    ''' unwrapped record.
    ''' </summary>
    Public Function templateAeAAssetEAsync(ByVal templateAeAAssetE As OnlineForms.MiviRa.templateAeAAssetE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeAAssetEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeAAssetERequest = New OnlineForms.MiviRa.templateAeAAssetERequest()
        inValue.templateAeAAssetE = templateAeAAssetE
        Return CType(Me,OnlineForms.MiviRa.templateAeAAssetEPortType).templateAeAAssetEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload that combines an AeCpPrjActivityType element with an optional list of SortObjectType
''' entries, plus the facade attribute. No client for it appears in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCpPrjActivityByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCpPrjActivityField As AeCpPrjActivityType
    
    ''' <summary>
    ''' When Nothing, the list element is left out entirely; an empty array writes an empty list
    ''' element.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPrjActivity() As AeCpPrjActivityType
        Get
            Return Me.aeCpPrjActivityField
        End Get
        Set
            Me.aeCpPrjActivityField = value
            Me.RaisePropertyChanged("aeCpPrjActivity")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a list element that wraps one sortOrder element per entry and follows the
    ''' activity element (Order 1). With IsNullable False, a Nothing entry is not written as a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Stores the caller's array reference. Later changes to its entries therefore raise no
            ' PropertyChanged.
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
    
    Public Sub New()
        MyBase.New
        ' CP is the default facade here and, as elsewhere, is sent only when facadeSpecified is
        ' True.
        Me.facadeField = FacadeType.CP
    End Sub
End Class

''' <summary>
''' A named schema type, unlike the anonymous payload wrappers above. It splits an activity into an
''' attributes part and a details part, written in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjActivityType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No constructor sets these fields, so both start as Nothing and are left out of the XML until
    ''' they are assigned.
    ''' </summary>
    Private attributesField As AeCpPrjActivityTypeAttributes
    
    Private detailsField As AeCpPrjActivityTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPrjActivityTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPrjActivityTypeDetails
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
    ''' Each property setter calls this helper with its own property name, so listeners receive one
    ''' notification per assignment.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
