
''' <summary>
''' Client proxies, message contracts and payload classes for several SOAP operations. Each payload
''' class holds one record element and an optional facade attribute whose value is preset in its
''' constructor. A request class places one payload directly in the SOAP body. A port-type client
''' wraps a payload in its request, sends it over the ClientBase channel and, in the synchronous
''' form, returns only the success part of the reply. Every client operation here returns
''' updateAePPhsPredResponse, whatever the operation is called. A facade value reaches the wire only
''' after facadeSpecified is set to True, because setting facade does not change that flag.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAeCpPrjActivityPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeCpPrjActivityPortType)
    Implements OnlineForms.MiviRa.updateAeCpPrjActivityPortType
    
    ''' <summary>
    ''' Uses the one endpoint configured for this contract in the application configuration;
    ''' ClientBase throws on construction if no such endpoint exists or if more than one exists.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configuration endpoint with this name and uses its binding, behaviours and
    ''' address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Binding and behaviours come from the named endpoint, but messages go to remoteAddress
    ''' instead of the configured address; the base class turns the string into an EndpointAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the address is passed as an EndpointAddress object, which
    ''' can also carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Ignores configuration for this client; the caller supplies both the binding and the address,
    ''' so the config file's endpoint entries have no effect on it.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract operation, hidden from IntelliSense. It passes the
    ''' whole request message to the channel unchanged and returns the whole response message;
    ''' ClientBase creates and opens the channel on first use if the caller has not opened it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCpPrjActivityPortType_updateAeCpPrjActivity(ByVal request As OnlineForms.MiviRa.updateAeCpPrjActivityRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeCpPrjActivityPortType.updateAeCpPrjActivity
        Return MyBase.Channel.updateAeCpPrjActivity(request)
    End Function
    
    ''' <summary>
    ''' The parameter has a 1 suffix because in VB a function's own name stands for its return
    ''' value, so a parameter with the same name would clash. Faults and communication errors are
    ''' thrown from the channel call.
    ''' </summary>
    Public Function updateAeCpPrjActivity(ByVal updateAeCpPrjActivity1 As OnlineForms.MiviRa.updateAeCpPrjActivity) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeCpPrjActivityRequest = New OnlineForms.MiviRa.updateAeCpPrjActivityRequest()
        inValue.updateAeCpPrjActivity = updateAeCpPrjActivity1
        ' The cast is required because the class exposes the request-taking operation only through
        ' the interface, under another member name; calling through the interface ends up in the
        ' explicit implementation above.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeCpPrjActivityPortType).updateAeCpPrjActivity(inValue)
        ' If the channel returns Nothing as the response, this line throws NullReferenceException
        ' instead of returning Nothing.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation; it returns the channel's task
    ''' without awaiting it, so the caller observes completion and errors through that task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCpPrjActivityPortType_updateAeCpPrjActivityAsync(ByVal request As OnlineForms.MiviRa.updateAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeCpPrjActivityPortType.updateAeCpPrjActivityAsync
        Return MyBase.Channel.updateAeCpPrjActivityAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this returns the whole response task and does not unwrap it, so
    ''' after awaiting the caller reads success from the response itself.
    ''' </summary>
    Public Function updateAeCpPrjActivityAsync(ByVal updateAeCpPrjActivity As OnlineForms.MiviRa.updateAeCpPrjActivity) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeCpPrjActivityRequest = New OnlineForms.MiviRa.updateAeCpPrjActivityRequest()
        inValue.updateAeCpPrjActivity = updateAeCpPrjActivity
        ' The interface cast here works the same way as in the synchronous method and sends the
        ' call to the explicit asynchronous implementation.
        Return CType(Me,OnlineForms.MiviRa.updateAeCpPrjActivityPortType).updateAeCpPrjActivityAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the insertAeXSubE operation: one AeXSubEType child element and a facade attribute.
''' Because it is an anonymous XML type, it has no named schema type and serializes inline as the
''' element that its message contract names.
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
    ''' Holds the only body element. It stays Nothing until it is set, and XmlSerializer then leaves
    ''' the element out of the message.
    ''' </summary>
    Private aeXSubEField As OnlineForms.MiviRa.AeXSubEType
    
    Private facadeField As OnlineForms.MiviRa.FacadeType
    
    ''' <summary>
    ''' Starts False, so the facade attribute is left out of the output even though facade already
    ''' has a value.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to SYSADMIN. That value is still not written unless facadeSpecified is also
    ''' set to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = OnlineForms.MiviRa.FacadeType.SYSADMIN
    End Sub
    
    ''' <summary>
    ''' Order:=0 makes this the first child element. Once one element of a type carries an explicit
    ''' Order, XmlSerializer requires Order on every element of that type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeXSubE() As OnlineForms.MiviRa.AeXSubEType
        Get
            Return Me.aeXSubEField
        End Get
        Set
            Me.aeXSubEField = value
            ' Raised on every assignment, even when the new value equals the old one, so handlers
            ' can run for assignments that change nothing.
            Me.RaisePropertyChanged("aeXSubE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute of the payload element, not as a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As OnlineForms.MiviRa.FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer treats a Boolean named after a member plus Specified as that member's presence
    ''' flag: it writes facade only when this is True, and it sets this to True when it reads the
    ''' attribute from input.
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
    ''' Lets a bound UI or other listeners react to any property change on the payload.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Runs handlers on the calling thread, after the setter has stored the value, so handlers read
    ''' the new value. RaiseEvent in VB does nothing when no handler is attached, so no null check
    ''' is needed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract with IsWrapped false: the payload element goes directly into the SOAP body,
''' with no operation wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeXSubERequest
    
    ''' <summary>
    ''' The single body part. Its namespace and Order decide the name and position of the element in
    ''' the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeXSubE As OnlineForms.MiviRa.insertAeXSubE
    
    ''' <summary>
    ''' Leaves the payload Nothing; the client's convenience methods use this constructor and assign
    ''' the field afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a complete request in one step for callers that use the explicit operation directly.
    ''' </summary>
    Public Sub New(ByVal insertAeXSubE As OnlineForms.MiviRa.insertAeXSubE)
        MyBase.New
        Me.insertAeXSubE = insertAeXSubE
    End Sub
End Class

''' <summary>
''' Client for the insertAeXSubE operation. It is built the same way as the updateAeCpPrjActivity
''' client: constructor overloads select the endpoint, and the convenience methods wrap the payload
''' before calling the channel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeXSubEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeXSubEPortType)
    Implements OnlineForms.MiviRa.insertAeXSubEPortType
    
    ''' <summary>
    ''' Requires exactly one configured endpoint for this contract; zero or several make
    ''' construction throw.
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
    
    ''' <summary>
    ''' The binding and address given here are used as they are, with no lookup in the configuration
    ''' file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Sends the full request message over the channel and returns the full reply. Like the other
    ''' operations in this client, the reply is typed as updateAePPhsPredResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeXSubEPortType_insertAeXSubE(ByVal request As OnlineForms.MiviRa.insertAeXSubERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeXSubEPortType.insertAeXSubE
        Return MyBase.Channel.insertAeXSubE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, sends it synchronously and returns only success. A Nothing payload still
    ''' produces a request, with its body part left empty.
    ''' </summary>
    Public Function insertAeXSubE(ByVal insertAeXSubE1 As OnlineForms.MiviRa.insertAeXSubE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeXSubERequest = New OnlineForms.MiviRa.insertAeXSubERequest()
        inValue.insertAeXSubE = insertAeXSubE1
        ' The call goes through the interface because the request-taking operation is reachable
        ' only there; a direct call on the class would not compile.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeXSubEPortType).insertAeXSubE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeXSubEPortType_insertAeXSubEAsync(ByVal request As OnlineForms.MiviRa.insertAeXSubERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeXSubEPortType.insertAeXSubEAsync
        Return MyBase.Channel.insertAeXSubEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the reply task without unwrapping it, so the caller reads success after awaiting.
    ''' </summary>
    Public Function insertAeXSubEAsync(ByVal insertAeXSubE As OnlineForms.MiviRa.insertAeXSubE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeXSubERequest = New OnlineForms.MiviRa.insertAeXSubERequest()
        inValue.insertAeXSubE = insertAeXSubE
        Return CType(Me,OnlineForms.MiviRa.insertAeXSubEPortType).insertAeXSubEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for insertAeMoE: one AeMoEType child element plus the optional facade attribute. Its
''' serialization rules are the same as for the other payload classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeMoE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until it is assigned; a Nothing element is left out of the serialized payload.
    ''' </summary>
    Private aeMoEField As OnlineForms.MiviRa.AeMoEType
    
    Private facadeField As OnlineForms.MiviRa.FacadeType
    
    ''' <summary>
    ''' Presence flag for facade. It starts False and is not changed by the facade setter.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The preset here is SPACEMGT. It takes effect on the wire only after facadeSpecified is set
    ''' to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = OnlineForms.MiviRa.FacadeType.SPACEMGT
    End Sub
    
    ''' <summary>
    ''' Order 0 places this element first in the payload.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeMoE() As OnlineForms.MiviRa.AeMoEType
        Get
            Return Me.aeMoEField
        End Get
        Set
            Me.aeMoEField = value
            ' Notifies listeners on every assignment, changed or not.
            Me.RaisePropertyChanged("aeMoE")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As OnlineForms.MiviRa.FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept out of the XML itself and used only to decide whether facade is written.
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
    ''' Handlers run synchronously; if one throws, the exception reaches the caller that set the
    ''' property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for insertAeMoE. Because it is unwrapped, the insertAeMoE element is a direct
''' child of the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeMoERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeMoE As OnlineForms.MiviRa.insertAeMoE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload as it is; the payload is not copied or checked.
    ''' </summary>
    Public Sub New(ByVal insertAeMoE As OnlineForms.MiviRa.insertAeMoE)
        MyBase.New
        Me.insertAeMoE = insertAeMoE
    End Sub
End Class

''' <summary>
''' Client for insertAeMoE, using the same endpoint-selection overloads and the same
''' wrap-send-unwrap flow as the other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeMoEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeMoEPortType)
    Implements OnlineForms.MiviRa.insertAeMoEPortType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The endpoint name must match a configured endpoint for this contract, or construction fails.
    ''' </summary>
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
    ''' Forwards the request message to the channel and returns the reply message unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeMoEPortType_insertAeMoE(ByVal request As OnlineForms.MiviRa.insertAeMoERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeMoEPortType.insertAeMoE
        Return MyBase.Channel.insertAeMoE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous call that returns only success. A SOAP fault from the service surfaces here as
    ''' an exception instead of a return value.
    ''' </summary>
    Public Function insertAeMoE(ByVal insertAeMoE1 As OnlineForms.MiviRa.insertAeMoE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeMoERequest = New OnlineForms.MiviRa.insertAeMoERequest()
        inValue.insertAeMoE = insertAeMoE1
        ' The request-taking operation exists only on the interface, so the call must go through
        ' this cast.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeMoEPortType).insertAeMoE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeMoEPortType_insertAeMoEAsync(ByVal request As OnlineForms.MiviRa.insertAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeMoEPortType.insertAeMoEAsync
        Return MyBase.Channel.insertAeMoEAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form; the caller gets the full response and unwraps success itself.
    ''' </summary>
    Public Function insertAeMoEAsync(ByVal insertAeMoE As OnlineForms.MiviRa.insertAeMoE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeMoERequest = New OnlineForms.MiviRa.insertAeMoERequest()
        inValue.insertAeMoE = insertAeMoE
        Return CType(Me,OnlineForms.MiviRa.insertAeMoEPortType).insertAeMoEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for updateAeCConE: one AeCConEType element and the optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The element sent as the body of the update; it is omitted from the XML while Nothing.
    ''' </summary>
    Private aeCConEField As OnlineForms.MiviRa.AeCConEType
    
    Private facadeField As OnlineForms.MiviRa.FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The facade preset here is CONTRACT, and it stays unsent until facadeSpecified is True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = OnlineForms.MiviRa.FacadeType.CONTRACT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCConE() As OnlineForms.MiviRa.AeCConEType
        Get
            Return Me.aeCConEField
        End Get
        Set
            Me.aeCConEField = value
            Me.RaisePropertyChanged("aeCConE")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As OnlineForms.MiviRa.FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' To send facade, set this to True as well as setting facade.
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
    ''' Used by all three setters; each one passes its own property name so listeners can tell which
    ''' value changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request message for updateAeCConE, holding only the payload element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAeCConERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCConE As OnlineForms.MiviRa.updateAeCConE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Assigns the payload directly, so later changes to that object before sending are still sent.
    ''' </summary>
    Public Sub New(ByVal updateAeCConE As OnlineForms.MiviRa.updateAeCConE)
        MyBase.New
        Me.updateAeCConE = updateAeCConE
    End Sub
End Class

''' <summary>
''' Client for updateAeCConE, built the same way as the other port-type clients here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeCConEPortType)
    Implements OnlineForms.MiviRa.updateAeCConEPortType
    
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
    ''' Use this overload to configure binding and address in code without a configuration file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit contract operation; it sends the request and returns the whole reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCConEPortType_updateAeCConE(ByVal request As OnlineForms.MiviRa.updateAeCConERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeCConEPortType.updateAeCConE
        Return MyBase.Channel.updateAeCConE(request)
    End Function
    
    ''' <summary>
    ''' Returns only success from the reply. If no response object comes back, reading success
    ''' throws.
    ''' </summary>
    Public Function updateAeCConE(ByVal updateAeCConE1 As OnlineForms.MiviRa.updateAeCConE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeCConERequest = New OnlineForms.MiviRa.updateAeCConERequest()
        inValue.updateAeCConE = updateAeCConE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeCConEPortType).updateAeCConE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCConEPortType_updateAeCConEAsync(ByVal request As OnlineForms.MiviRa.updateAeCConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeCConEPortType.updateAeCConEAsync
        Return MyBase.Channel.updateAeCConEAsync(request)
    End Function
    
    ''' <summary>
    ''' The returned task completes with the full reply; success is not extracted here.
    ''' </summary>
    Public Function updateAeCConEAsync(ByVal updateAeCConE As OnlineForms.MiviRa.updateAeCConE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeCConERequest = New OnlineForms.MiviRa.updateAeCConERequest()
        inValue.updateAeCConE = updateAeCConE
        Return CType(Me,OnlineForms.MiviRa.updateAeCConEPortType).updateAeCConEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for updateAePReqE: one AePReqEType element plus the optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAePReqE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record sent by the update; it is the same AePReqEType as in the notes template payload
    ''' below.
    ''' </summary>
    Private aePReqEField As OnlineForms.MiviRa.AePReqEType
    
    Private facadeField As OnlineForms.MiviRa.FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The preset facade here is WORKMGT, and it is written only once facadeSpecified is True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = OnlineForms.MiviRa.FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePReqE() As OnlineForms.MiviRa.AePReqEType
        Get
            Return Me.aePReqEField
        End Get
        Set
            Me.aePReqEField = value
            Me.RaisePropertyChanged("aePReqE")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As OnlineForms.MiviRa.FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' The facade attribute is written only while this flag is True.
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
''' Request message for updateAePReqE, with the payload placed directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAePReqERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePReqE As OnlineForms.MiviRa.updateAePReqE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAePReqE As OnlineForms.MiviRa.updateAePReqE)
        MyBase.New
        Me.updateAePReqE = updateAePReqE
    End Sub
End Class

''' <summary>
''' Client for updateAePReqE, built the same way as the other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAePReqEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAePReqEPortType)
    Implements OnlineForms.MiviRa.updateAePReqEPortType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the configured endpoint with this name.
    ''' </summary>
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
    ''' Forwards the request unchanged and returns the whole reply message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAePReqEPortType_updateAePReqE(ByVal request As OnlineForms.MiviRa.updateAePReqERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAePReqEPortType.updateAePReqE
        Return MyBase.Channel.updateAePReqE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, calls through the interface and returns success.
    ''' </summary>
    Public Function updateAePReqE(ByVal updateAePReqE1 As OnlineForms.MiviRa.updateAePReqE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAePReqERequest = New OnlineForms.MiviRa.updateAePReqERequest()
        inValue.updateAePReqE = updateAePReqE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAePReqEPortType).updateAePReqE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAePReqEPortType_updateAePReqEAsync(ByVal request As OnlineForms.MiviRa.updateAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAePReqEPortType.updateAePReqEAsync
        Return MyBase.Channel.updateAePReqEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the reply task; the caller awaits it and reads success itself.
    ''' </summary>
    Public Function updateAePReqEAsync(ByVal updateAePReqE As OnlineForms.MiviRa.updateAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAePReqERequest = New OnlineForms.MiviRa.updateAePReqERequest()
        inValue.updateAePReqE = updateAePReqE
        Return CType(Me,OnlineForms.MiviRa.updateAePReqEPortType).updateAePReqEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the notes template operation. It carries the same AePReqEType element as
''' updateAePReqE, but its facade preset differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAePReqENotesAePReqE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePReqEField As OnlineForms.MiviRa.AePReqEType
    
    Private facadeField As OnlineForms.MiviRa.FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The preset here is NOTES and, like the other presets, it is sent only when
        ' facadeSpecified is True.
        Me.facadeField = OnlineForms.MiviRa.FacadeType.NOTES
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePReqE() As OnlineForms.MiviRa.AePReqEType
        Get
            Return Me.aePReqEField
        End Get
        Set
            Me.aePReqEField = value
            Me.RaisePropertyChanged("aePReqE")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As OnlineForms.MiviRa.FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' The facade setter leaves this flag unchanged, so it must be set separately.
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
''' Unwrapped request message for the notes template operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePReqENotesAePReqERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePReqENotesAePReqE As OnlineForms.MiviRa.templateAePReqENotesAePReqE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAePReqENotesAePReqE As OnlineForms.MiviRa.templateAePReqENotesAePReqE)
        MyBase.New
        Me.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE
    End Sub
End Class

''' <summary>
''' Reply message for the notes template operation, also unwrapped. Unlike the replies typed above,
''' it carries an AePReqENotesType element instead of a success value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePReqENotesAePReqEResponse
    
    ''' <summary>
    ''' Filled in from the reply body when a response is read; it stays Nothing if the element is
    ''' missing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePReqENotes As OnlineForms.MiviRa.AePReqENotesType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a reply around the given notes object; the object is stored as it is.
    ''' </summary>
    Public Sub New(ByVal aePReqENotes As OnlineForms.MiviRa.AePReqENotesType)
        MyBase.New
        Me.aePReqENotes = aePReqENotes
    End Sub
End Class
