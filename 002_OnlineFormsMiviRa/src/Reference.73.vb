
''' <summary>
''' Wraps each service operation in three pieces: a request message class, a response message class
''' where one is declared here, and a client class built on WCF's ClientBase. The caller fills in an
''' XML-serializable payload, such as a lookup key, a phase bean or a facade-only template, and
''' passes it to the client's plain method. That method wraps the payload in the request message and
''' sends it through the client's channel. It then returns the one body member of the response,
''' while the Async variants return the whole response message. The payload classes raise
''' PropertyChanged from every setter and use the XmlSerializer "Specified" pattern to decide
''' whether their facade attribute is sent.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeIRecERequest
    
    ''' <summary>
    ''' Because the contract is unwrapped (IsWrapped false), this payload is written directly as the
    ''' SOAP body element in the service's namespace, with no extra wrapper element around it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeIRecE As OnlineForms.MiviRa.templateAeIRecE
    
    ''' <summary>
    ''' Leaves the body member Nothing; the parameterless form is what WCF uses when it builds
    ''' message instances itself.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeIRecE As OnlineForms.MiviRa.templateAeIRecE)
        MyBase.New
        Me.templateAeIRecE = templateAeIRecE
    End Sub
End Class

''' <summary>
''' Incoming message for the template operation; the client's plain method hands back only its
''' single body member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeIRecEResponse
    
    ''' <summary>
    ''' Filled in by WCF from the response body; it is the value the synchronous client method
    ''' returns.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeIRecE As AeIRecEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a response be built directly around a result value, for example in tests or a service
    ''' implementation.
    ''' </summary>
    Public Sub New(ByVal aeIRecE As AeIRecEType)
        MyBase.New
        Me.aeIRecE = aeIRecE
    End Sub
End Class

''' <summary>
''' Typed client for the template operation: each call goes out through ClientBase's channel, which
''' is created from whichever endpoint the chosen constructor set up.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeIRecEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeIRecEPortType)
    Implements OnlineForms.MiviRa.templateAeIRecEPortType
    
    ''' <summary>
    ''' Takes the endpoint for this contract from the application's configuration file.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration when the file defines more than one for
    ''' this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named configuration but overrides its address with the given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string form, but takes a ready EndpointAddress, which can also carry identity
    ''' and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no configuration file involved.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the port-type contract; it only forwards the full request message
    ''' to the channel, which does the serialization and the network call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeIRecEPortType_templateAeIRecE(ByVal request As OnlineForms.MiviRa.templateAeIRecERequest) As OnlineForms.MiviRa.templateAeIRecEResponse Implements OnlineForms.MiviRa.templateAeIRecEPortType.templateAeIRecE
        Return MyBase.Channel.templateAeIRecE(request)
    End Function
    
    ''' <summary>
    ''' The parameter carries a trailing 1 because, inside a VB function, the function's own name
    ''' acts as its return variable and a parameter with the same name would clash.
    ''' </summary>
    Public Function templateAeIRecE(ByVal templateAeIRecE1 As OnlineForms.MiviRa.templateAeIRecE) As OnlineForms.MiviRa.AeIRecEType
        Dim inValue As OnlineForms.MiviRa.templateAeIRecERequest = New OnlineForms.MiviRa.templateAeIRecERequest()
        inValue.templateAeIRecE = templateAeIRecE1
        ' The cast to the port-type interface is what reaches the explicit member above; calling
        ' by this class's own name would bind to this overload, whose parameter type does not
        ' match a request message.
        Dim retVal As OnlineForms.MiviRa.templateAeIRecEResponse = CType(Me,OnlineForms.MiviRa.templateAeIRecEPortType).templateAeIRecE(inValue)
        ' Unwraps the response so callers receive the result type instead of the message class.
        Return retVal.aeIRecE
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit member; it returns the channel's task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeIRecEPortType_templateAeIRecEAsync(ByVal request As OnlineForms.MiviRa.templateAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIRecEResponse) Implements OnlineForms.MiviRa.templateAeIRecEPortType.templateAeIRecEAsync
        Return MyBase.Channel.templateAeIRecEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this does not unwrap: the task completes with the whole
    ''' response message, and callers read its body member themselves.
    ''' </summary>
    Public Function templateAeIRecEAsync(ByVal templateAeIRecE As OnlineForms.MiviRa.templateAeIRecE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIRecEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeIRecERequest = New OnlineForms.MiviRa.templateAeIRecERequest()
        inValue.templateAeIRecE = templateAeIRecE
        Return CType(Me,OnlineForms.MiviRa.templateAeIRecEPortType).templateAeIRecEAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for the contract lookup: a key element plus an optional facade attribute that
''' starts out as CONTRACT.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findAeSCtrEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as the first child element; when left Nothing, XmlSerializer writes no element
    ''' for it.
    ''' </summary>
    Private aeSCtrEKeyField As AeSCtrEKeyType
    
    ''' <summary>
    ''' The default only matters on the wire when facadeSpecified is True. With a new instance,
    ''' facade is CONTRACT and facadeSpecified is False, so no facade attribute is sent; after
    ''' setting facadeSpecified to True, the same CONTRACT value is written.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.CONTRACT
    
    ''' <summary>
    ''' Assigning facade does not set this flag, so callers must set both when they want the
    ''' attribute sent. On deserialization, XmlSerializer sets it to True when the attribute is
    ''' present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The explicit Order fixes the element's position within the type's XML sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSCtrEKey() As AeSCtrEKeyType
        Get
            Return Me.aeSCtrEKeyField
        End Get
        Set
            Me.aeSCtrEKeyField = value
            ' The event fires on every assignment, including one that stores the value already
            ' held.
            Me.RaisePropertyChanged("aeSCtrEKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute of this element, not as a child element.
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
    ''' XmlIgnore keeps the flag itself out of the XML; XmlSerializer reads it only by name
    ''' convention to gate the facade attribute.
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
    ''' Lets bound UI or other observers react to any setter in this class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' A VB RaiseEvent with no attached handlers does nothing, so the setters never need to check
    ''' for listeners.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Key for the contract lookup; it carries a single contract number.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSCtrEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private contractNoField As String
    
    ''' <summary>
    ''' Sent as an attribute; if the value is Nothing, the attribute is omitted entirely rather than
    ''' written empty.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property contractNo() As String
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outgoing message for the contract lookup; like the other request classes, it places its single
''' payload directly in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSCtrEByKeyRequest
    
    ''' <summary>
    ''' This member is the whole SOAP body; the plain client method fills it from its argument.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSCtrEByKey As OnlineForms.MiviRa.findAeSCtrEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSCtrEByKey As OnlineForms.MiviRa.findAeSCtrEByKey)
        MyBase.New
        Me.findAeSCtrEByKey = findAeSCtrEByKey
    End Sub
End Class

''' <summary>
''' Incoming message for the contract lookup.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSCtrEByKeyResponse
    
    ''' <summary>
    ''' The found record, as deserialized from the response body; the synchronous client method
    ''' returns this member alone.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeSCtrE As AeSCtrEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a response be built directly around a record value.
    ''' </summary>
    Public Sub New(ByVal aeSCtrE As AeSCtrEType)
        MyBase.New
        Me.aeSCtrE = aeSCtrE
    End Sub
End Class

''' <summary>
''' Typed client for the contract lookup; its constructors and call path match the template client
''' above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeSCtrEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSCtrEByKeyPortType)
    Implements OnlineForms.MiviRa.findAeSCtrEByKeyPortType
    
    ''' <summary>
    ''' Takes the endpoint for this contract from the application's configuration file.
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
    
    ''' <summary>
    ''' Takes the named configuration together with a ready EndpointAddress that replaces its
    ''' address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSCtrEByKeyPortType_findAeSCtrEByKey(ByVal request As OnlineForms.MiviRa.findAeSCtrEByKeyRequest) As OnlineForms.MiviRa.findAeSCtrEByKeyResponse Implements OnlineForms.MiviRa.findAeSCtrEByKeyPortType.findAeSCtrEByKey
        ' Forwards the request message unchanged; the channel performs serialization and
        ' transport.
        Return MyBase.Channel.findAeSCtrEByKey(request)
    End Function
    
    ''' <summary>
    ''' Wraps the lookup payload in a request message, sends it through the interface member, and
    ''' returns only the record from the response.
    ''' </summary>
    Public Function findAeSCtrEByKey(ByVal findAeSCtrEByKey1 As OnlineForms.MiviRa.findAeSCtrEByKey) As OnlineForms.MiviRa.AeSCtrEType
        Dim inValue As OnlineForms.MiviRa.findAeSCtrEByKeyRequest = New OnlineForms.MiviRa.findAeSCtrEByKeyRequest()
        inValue.findAeSCtrEByKey = findAeSCtrEByKey1
        ' The cast is needed to reach the explicit interface member; this class's own method of
        ' the same name takes the payload, not the message.
        Dim retVal As OnlineForms.MiviRa.findAeSCtrEByKeyResponse = CType(Me,OnlineForms.MiviRa.findAeSCtrEByKeyPortType).findAeSCtrEByKey(inValue)
        Return retVal.aeSCtrE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSCtrEByKeyPortType_findAeSCtrEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeSCtrEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSCtrEByKeyResponse) Implements OnlineForms.MiviRa.findAeSCtrEByKeyPortType.findAeSCtrEByKeyAsync
        Return MyBase.Channel.findAeSCtrEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response message inside the task; callers read its aeSCtrE member once the
    ''' task completes.
    ''' </summary>
    Public Function findAeSCtrEByKeyAsync(ByVal findAeSCtrEByKey As OnlineForms.MiviRa.findAeSCtrEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSCtrEByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.findAeSCtrEByKeyRequest = New OnlineForms.MiviRa.findAeSCtrEByKeyRequest()
        inValue.findAeSCtrEByKey = findAeSCtrEByKey
        Return CType(Me,OnlineForms.MiviRa.findAeSCtrEByKeyPortType).findAeSCtrEByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Update payload: a single data element plus the optional facade attribute, which starts out as
''' UDF.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSBldCUdf
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to update, sent as the first child element.
    ''' </summary>
    Private aeSBldCUdfField As AeSBldCUdfType
    
    ''' <summary>
    ''' As in the other payloads, UDF reaches the wire only after facadeSpecified is set to True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.UDF
    
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSBldCUdf() As AeSBldCUdfType
        Get
            Return Me.aeSBldCUdfField
        End Get
        Set
            Me.aeSBldCUdfField = value
            Me.RaisePropertyChanged("aeSBldCUdf")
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
    ''' Hidden from XML; it decides whether the facade attribute is written.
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
''' Outgoing message for the update operation; no response class of its own is declared in this
''' file.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAeSBldCUdfRequest
    
    ''' <summary>
    ''' Placed directly in the SOAP body because the contract is unwrapped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSBldCUdf As OnlineForms.MiviRa.updateAeSBldCUdf
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeSBldCUdf As OnlineForms.MiviRa.updateAeSBldCUdf)
        MyBase.New
        Me.updateAeSBldCUdf = updateAeSBldCUdf
    End Sub
End Class

''' <summary>
''' Typed client for the update operation; its replies come back in the updateAePPhsPredResponse
''' message type, the same type the phase-check client uses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSBldCUdfPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeSBldCUdfPortType)
    Implements OnlineForms.MiviRa.updateAeSBldCUdfPortType
    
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
    ''' Forwards to the channel; the reply is deserialized into updateAePPhsPredResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSBldCUdfPortType_updateAeSBldCUdf(ByVal request As OnlineForms.MiviRa.updateAeSBldCUdfRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeSBldCUdfPortType.updateAeSBldCUdf
        Return MyBase.Channel.updateAeSBldCUdf(request)
    End Function
    
    ''' <summary>
    ''' Returns only the success member of the reply message, so callers never handle the message
    ''' class.
    ''' </summary>
    Public Function updateAeSBldCUdf(ByVal updateAeSBldCUdf1 As OnlineForms.MiviRa.updateAeSBldCUdf) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeSBldCUdfRequest = New OnlineForms.MiviRa.updateAeSBldCUdfRequest()
        inValue.updateAeSBldCUdf = updateAeSBldCUdf1
        ' The cast routes the call through the port-type interface to the explicit member above.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeSBldCUdfPortType).updateAeSBldCUdf(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSBldCUdfPortType_updateAeSBldCUdfAsync(ByVal request As OnlineForms.MiviRa.updateAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeSBldCUdfPortType.updateAeSBldCUdfAsync
        Return MyBase.Channel.updateAeSBldCUdfAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full reply message inside the task; callers read its success member themselves
    ''' after the task completes.
    ''' </summary>
    Public Function updateAeSBldCUdfAsync(ByVal updateAeSBldCUdf As OnlineForms.MiviRa.updateAeSBldCUdf) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeSBldCUdfRequest = New OnlineForms.MiviRa.updateAeSBldCUdfRequest()
        inValue.updateAeSBldCUdf = updateAeSBldCUdf
        Return CType(Me,OnlineForms.MiviRa.updateAeSBldCUdfPortType).updateAeSBldCUdfAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for the phase check: a phase bean element plus the optional facade attribute,
''' which starts out as WS.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class isPhaseOpen
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Identifies the phase to check; if Nothing, no element is written.
    ''' </summary>
    Private phaseBeanField As PhaseBeanType
    
    ''' <summary>
    ''' Sent only when facadeSpecified is True, so a new instance omits the attribute even though
    ''' its value is WS.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WS
    
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property phaseBean() As PhaseBeanType
        Get
            Return Me.phaseBeanField
        End Get
        Set
            Me.phaseBeanField = value
            Me.RaisePropertyChanged("phaseBean")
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
    ''' XmlSerializer reads this flag by name convention; setting facade alone leaves it False.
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
''' Identifies a phase by two string attributes: proposal and sortCode.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class PhaseBeanType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private proposalField As String
    
    Private sortCodeField As String
    
    ''' <summary>
    ''' Written as an attribute; a Nothing value omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property proposal() As String
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    ''' <summary>
    ''' Also an attribute and independent of proposal; either one may be sent without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property sortCode() As String
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Outgoing message for the phase check.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class isPhaseOpenRequest
    
    ''' <summary>
    ''' Unwrapped body member: the isPhaseOpen element itself forms the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public isPhaseOpen As OnlineForms.MiviRa.isPhaseOpen
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal isPhaseOpen As OnlineForms.MiviRa.isPhaseOpen)
        MyBase.New
        Me.isPhaseOpen = isPhaseOpen
    End Sub
End Class

''' <summary>
''' Typed client for the phase check; it shares the reply message type with the update client.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class isPhaseOpenPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.isPhaseOpenPortType)
    Implements OnlineForms.MiviRa.isPhaseOpenPortType
    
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
    ''' Forwards the request to the channel and returns the raw reply message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_isPhaseOpenPortType_isPhaseOpen(ByVal request As OnlineForms.MiviRa.isPhaseOpenRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.isPhaseOpenPortType.isPhaseOpen
        Return MyBase.Channel.isPhaseOpen(request)
    End Function
    
    ''' <summary>
    ''' Wraps the argument in a request, calls through the interface, and returns only the reply's
    ''' success member.
    ''' </summary>
    Public Function isPhaseOpen(ByVal isPhaseOpen1 As OnlineForms.MiviRa.isPhaseOpen) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.isPhaseOpenRequest = New OnlineForms.MiviRa.isPhaseOpenRequest()
        inValue.isPhaseOpen = isPhaseOpen1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.isPhaseOpenPortType).isPhaseOpen(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_isPhaseOpenPortType_isPhaseOpenAsync(ByVal request As OnlineForms.MiviRa.isPhaseOpenRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.isPhaseOpenPortType.isPhaseOpenAsync
        Return MyBase.Channel.isPhaseOpenAsync(request)
    End Function
    
    ''' <summary>
    ''' The task completes with the whole reply message rather than its success value.
    ''' </summary>
    Public Function isPhaseOpenAsync(ByVal isPhaseOpen As OnlineForms.MiviRa.isPhaseOpen) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.isPhaseOpenRequest = New OnlineForms.MiviRa.isPhaseOpenRequest()
        inValue.isPhaseOpen = isPhaseOpen
        Return CType(Me,OnlineForms.MiviRa.isPhaseOpenPortType).isPhaseOpenAsync(inValue)
    End Function
End Class

''' <summary>
''' Template payload with no child elements: the only data it can carry is the facade attribute,
''' which starts out as FINANCE.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeIExtE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' With facadeSpecified left False, the serialized element carries no attributes at all.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.FINANCE
    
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
    
    ''' <summary>
    ''' Must be set to True for FINANCE, or any other facade value, to be written.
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
''' Outgoing message for the template operation that takes this facade-only payload.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeIExtERequest
    
    ''' <summary>
    ''' Written directly as the SOAP body element, in the same namespace as every other body member
    ''' here.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeIExtE As OnlineForms.MiviRa.templateAeIExtE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets callers build the message in one step from an existing payload.
    ''' </summary>
    Public Sub New(ByVal templateAeIExtE As OnlineForms.MiviRa.templateAeIExtE)
        MyBase.New
        Me.templateAeIExtE = templateAeIExtE
    End Sub
End Class
