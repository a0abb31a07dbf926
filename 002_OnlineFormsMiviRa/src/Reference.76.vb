
''' <summary>
''' Defines WCF client proxies and XmlSerializer message types for several single-operation SOAP
''' services. For each operation there are three parts. A payload class holds one typed record plus
''' a facade attribute whose default is chosen in its constructor. A request class carries that
''' payload as a bare message body. A client class derived from ClientBase sends the request over
''' its channel. A call runs from the payload, through the client's convenience method, which builds
''' the request, then through the explicit interface method to Channel, and the response comes back.
''' The synchronous convenience methods unwrap a single member of the response, while the
''' asynchronous ones hand back the whole response task. The insert and update clients all share the
''' updateAePPhsPredResponse type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeIRecEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeIRecEByKeyPortType)
    Implements OnlineForms.MiviRa.findAeIRecEByKeyPortType
    
    ''' <summary>
    ''' Takes the endpoint for this contract from the application configuration file, so a matching
    ''' client endpoint entry must exist there before the first call.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks one named client endpoint from configuration, which is needed when the configuration
    ''' holds more than one endpoint for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the binding and behaviours of the named configuration entry but sends to the given
    ''' address string instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can also
    ''' carry identity or headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file at all, because both the binding and the address are given in
    ''' code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the service contract: it forwards the request unchanged to the
    ''' channel that ClientBase opens. Any fault or communication exception from the channel reaches
    ''' the caller without being handled here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIRecEByKeyPortType_findAeIRecEByKey(ByVal request As OnlineForms.MiviRa.findAeIRecEByKeyRequest) As OnlineForms.MiviRa.templateAeIRecEResponse Implements OnlineForms.MiviRa.findAeIRecEByKeyPortType.findAeIRecEByKey
        Return MyBase.Channel.findAeIRecEByKey(request)
    End Function
    
    ''' <summary>
    ''' The parameter carries a trailing 1 because, inside a VB function, the function's own name
    ''' already denotes its return variable.
    ''' </summary>
    Public Function findAeIRecEByKey(ByVal findAeIRecEByKey1 As OnlineForms.MiviRa.findAeIRecEByKey) As OnlineForms.MiviRa.AeIRecEType
        ' Wraps the payload in the message-contract request, because the contract operation takes
        ' only the request type.
        Dim inValue As OnlineForms.MiviRa.findAeIRecEByKeyRequest = New OnlineForms.MiviRa.findAeIRecEByKeyRequest()
        inValue.findAeIRecEByKey = findAeIRecEByKey1
        ' Calls through the interface cast rather than straight to Channel, so every call passes
        ' through the explicit implementation above.
        Dim retVal As OnlineForms.MiviRa.templateAeIRecEResponse = CType(Me,OnlineForms.MiviRa.findAeIRecEByKeyPortType).findAeIRecEByKey(inValue)
        ' Returns only the aeIRecE member. If the service replies with an empty response, the
        ' result is Nothing, and a Nothing response would throw here.
        Return retVal.aeIRecE
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation, returning the channel's task
    ''' directly without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIRecEByKeyPortType_findAeIRecEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeIRecEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIRecEResponse) Implements OnlineForms.MiviRa.findAeIRecEByKeyPortType.findAeIRecEByKeyAsync
        Return MyBase.Channel.findAeIRecEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous method, this returns the whole templateAeIRecEResponse, so the caller
    ''' must read aeIRecE from the completed task. The parameter can keep the bare name because it
    ''' differs from this method's name.
    ''' </summary>
    Public Function findAeIRecEByKeyAsync(ByVal findAeIRecEByKey As OnlineForms.MiviRa.findAeIRecEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIRecEResponse)
        Dim inValue As OnlineForms.MiviRa.findAeIRecEByKeyRequest = New OnlineForms.MiviRa.findAeIRecEByKeyRequest()
        inValue.findAeIRecEByKey = findAeIRecEByKey
        ' No exception is caught here, so a failure shows up either when the call is made or when
        ' the returned task is awaited.
        Return CType(Me,OnlineForms.MiviRa.findAeIRecEByKeyPortType).findAeIRecEByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the insertAeCInvD operation. It carries one AeCInvDType record as a child element
''' and a facade XML attribute. Each property setter notifies listeners through PropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCInvD
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for aeCInvD. It is Nothing until a caller assigns a record, and in that case
    ''' the element is left out of the XML.
    ''' </summary>
    Private aeCInvDField As AeCInvDType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer reads this flag to decide whether to write the facade attribute. It starts
    ''' False, so facade is omitted until a caller sets it.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The CONTRACT default is only sent when facadeSpecified is also True. Assigning facade
        ' does not set that flag by itself.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes this element as the first child in the serialized sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCInvD() As AeCInvDType
        Get
            Return Me.aeCInvDField
        End Get
        Set
            Me.aeCInvDField = value
            ' Raised on every assignment, even when the new value equals the old one.
            Me.RaisePropertyChanged("aeCInvD")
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
    ''' XmlIgnore keeps the flag itself out of the XML, while the serializer still uses it to gate
    ''' the facade attribute.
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
    ''' Shared by all three setters to notify data-bound listeners with the name of the property
    ''' that changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden backing field VB creates for the event. Copying it to
        ' a local means a handler removed on another thread between the test and the call cannot
        ' leave a Nothing delegate to invoke.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the setter only stores the value.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Message contract for insertAeCInvD. IsWrapped false puts the payload element directly in the
''' SOAP body with no extra operation wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeCInvDRequest
    
    ''' <summary>
    ''' The namespace here must match the payload's XmlType namespace, or the service will not
    ''' recognise the body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCInvD As OnlineForms.MiviRa.insertAeCInvD
    
    ''' <summary>
    ''' Parameterless constructor needed by the WCF serializer. It leaves the payload Nothing until
    ''' it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeCInvD As OnlineForms.MiviRa.insertAeCInvD)
        MyBase.New
        Me.insertAeCInvD = insertAeCInvD
    End Sub
End Class

''' <summary>
''' Client for the insertAeCInvD operation. It sends insertAeCInvDRequest and receives the shared
''' updateAePPhsPredResponse type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCInvDPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeCInvDPortType)
    Implements OnlineForms.MiviRa.insertAeCInvDPortType
    
    ''' <summary>
    ''' Resolves the endpoint for this contract from configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint when several are configured for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Overrides only the address of the named configuration entry.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, with a ready EndpointAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client without any configuration file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Forwards the request straight to the ClientBase channel. This operation's reply reuses the
    ''' updateAePPhsPredResponse type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCInvDPortType_insertAeCInvD(ByVal request As OnlineForms.MiviRa.insertAeCInvDRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeCInvDPortType.insertAeCInvD
        Return MyBase.Channel.insertAeCInvD(request)
    End Function
    
    ''' <summary>
    ''' Returns just the success member of the shared response type. The trailing 1 on the parameter
    ''' avoids clashing with the function name.
    ''' </summary>
    Public Function insertAeCInvD(ByVal insertAeCInvD1 As OnlineForms.MiviRa.insertAeCInvD) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeCInvDRequest = New OnlineForms.MiviRa.insertAeCInvDRequest()
        inValue.insertAeCInvD = insertAeCInvD1
        ' The interface cast routes the call through the explicit implementation above.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeCInvDPortType).insertAeCInvD(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous pass-through to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCInvDPortType_insertAeCInvDAsync(ByVal request As OnlineForms.MiviRa.insertAeCInvDRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeCInvDPortType.insertAeCInvDAsync
        Return MyBase.Channel.insertAeCInvDAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task, so callers read success themselves after it completes.
    ''' </summary>
    Public Function insertAeCInvDAsync(ByVal insertAeCInvD As OnlineForms.MiviRa.insertAeCInvD) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeCInvDRequest = New OnlineForms.MiviRa.insertAeCInvDRequest()
        inValue.insertAeCInvD = insertAeCInvD
        Return CType(Me,OnlineForms.MiviRa.insertAeCInvDPortType).insertAeCInvDAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for insertAeIReleaseE. It has the same shape as the other payloads: one record element,
''' a facade attribute and change notification.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeIReleaseE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned, in which case the aeIReleaseE element is left out of the XML.
    ''' </summary>
    Private aeIReleaseEField As AeIReleaseEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Gates serialization of facade. It starts False, so the attribute is left out by default.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The INVENTORY default is sent only if facadeSpecified is set True.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIReleaseE() As AeIReleaseEType
        Get
            Return Me.aeIReleaseEField
        End Get
        Set
            Me.aeIReleaseEField = value
            ' Notifies on every assignment, whether or not the value changed.
            Me.RaisePropertyChanged("aeIReleaseE")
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
            ' Setting this True is what makes the facade attribute appear in the request XML.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A local copy of the event's backing delegate, so it cannot become Nothing between the
        ' test and the call.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Message contract for insertAeIReleaseE. The body is unwrapped, so the payload element sits
''' directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeIReleaseERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeIReleaseE As OnlineForms.MiviRa.insertAeIReleaseE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that fills the body in one step.
    ''' </summary>
    Public Sub New(ByVal insertAeIReleaseE As OnlineForms.MiviRa.insertAeIReleaseE)
        MyBase.New
        Me.insertAeIReleaseE = insertAeIReleaseE
    End Sub
End Class

''' <summary>
''' Client for insertAeIReleaseE. It follows the same pattern as the other clients and returns the
''' shared updateAePPhsPredResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeIReleaseEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeIReleaseEPortType)
    Implements OnlineForms.MiviRa.insertAeIReleaseEPortType
    
    ''' <summary>
    ''' Uses the configured endpoint for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Uses a named endpoint from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named binding with a replacement address string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Uses the named binding with a replacement EndpointAddress object.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Sends the request on the ClientBase channel without any handling of its own.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeIReleaseEPortType_insertAeIReleaseE(ByVal request As OnlineForms.MiviRa.insertAeIReleaseERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeIReleaseEPortType.insertAeIReleaseE
        Return MyBase.Channel.insertAeIReleaseE(request)
    End Function
    
    ''' <summary>
    ''' Wraps, calls and unwraps: only the success member is returned.
    ''' </summary>
    Public Function insertAeIReleaseE(ByVal insertAeIReleaseE1 As OnlineForms.MiviRa.insertAeIReleaseE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeIReleaseERequest = New OnlineForms.MiviRa.insertAeIReleaseERequest()
        inValue.insertAeIReleaseE = insertAeIReleaseE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeIReleaseEPortType).insertAeIReleaseE(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-returning pass-through to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeIReleaseEPortType_insertAeIReleaseEAsync(ByVal request As OnlineForms.MiviRa.insertAeIReleaseERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeIReleaseEPortType.insertAeIReleaseEAsync
        Return MyBase.Channel.insertAeIReleaseEAsync(request)
    End Function
    
    ''' <summary>
    ''' Hands back the whole response task rather than its success member.
    ''' </summary>
    Public Function insertAeIReleaseEAsync(ByVal insertAeIReleaseE As OnlineForms.MiviRa.insertAeIReleaseE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeIReleaseERequest = New OnlineForms.MiviRa.insertAeIReleaseERequest()
        inValue.insertAeIReleaseE = insertAeIReleaseE
        Return CType(Me,OnlineForms.MiviRa.insertAeIReleaseEPortType).insertAeIReleaseEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for updateAeIPoeENotes. It carries an AeIPoeENotesType record and a facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeIPoeENotes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned, in which case the element is left out of the XML.
    ''' </summary>
    Private aeIPoeENotesField As AeIPoeENotesType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' The serialization gate for facade. While it is False, the NOTES default below is never sent.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Sent only when facadeSpecified is True.
        Me.facadeField = FacadeType.NOTES
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIPoeENotes() As AeIPoeENotesType
        Get
            Return Me.aeIPoeENotesField
        End Get
        Set
            Me.aeIPoeENotesField = value
            ' Fires even when the same value is assigned again.
            Me.RaisePropertyChanged("aeIPoeENotes")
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
            ' Turning this True adds the facade attribute to the outgoing XML.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A local copy guards against a handler being removed between the test and the invoke.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped message contract that carries the updateAeIPoeENotes payload as the body element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeIPoeENotesRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeIPoeENotes As OnlineForms.MiviRa.updateAeIPoeENotes
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build the request and its body in one expression.
    ''' </summary>
    Public Sub New(ByVal updateAeIPoeENotes As OnlineForms.MiviRa.updateAeIPoeENotes)
        MyBase.New
        Me.updateAeIPoeENotes = updateAeIPoeENotes
    End Sub
End Class

''' <summary>
''' Client for updateAeIPoeENotes. Its reply type is the same updateAePPhsPredResponse as the insert
''' clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeIPoeENotesPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeIPoeENotesPortType)
    Implements OnlineForms.MiviRa.updateAeIPoeENotesPortType
    
    ''' <summary>
    ''' Uses the configured endpoint for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Uses a named endpoint from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named binding with a replacement address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Uses the named binding with a replacement EndpointAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client without configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Forwards the request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeIPoeENotesPortType_updateAeIPoeENotes(ByVal request As OnlineForms.MiviRa.updateAeIPoeENotesRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeIPoeENotesPortType.updateAeIPoeENotes
        Return MyBase.Channel.updateAeIPoeENotes(request)
    End Function
    
    ''' <summary>
    ''' Returns only success. A Nothing response would throw when that member is read.
    ''' </summary>
    Public Function updateAeIPoeENotes(ByVal updateAeIPoeENotes1 As OnlineForms.MiviRa.updateAeIPoeENotes) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeIPoeENotesRequest = New OnlineForms.MiviRa.updateAeIPoeENotesRequest()
        inValue.updateAeIPoeENotes = updateAeIPoeENotes1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeIPoeENotesPortType).updateAeIPoeENotes(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-returning pass-through to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeIPoeENotesPortType_updateAeIPoeENotesAsync(ByVal request As OnlineForms.MiviRa.updateAeIPoeENotesRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeIPoeENotesPortType.updateAeIPoeENotesAsync
        Return MyBase.Channel.updateAeIPoeENotesAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response task.
    ''' </summary>
    Public Function updateAeIPoeENotesAsync(ByVal updateAeIPoeENotes As OnlineForms.MiviRa.updateAeIPoeENotes) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeIPoeENotesRequest = New OnlineForms.MiviRa.updateAeIPoeENotesRequest()
        inValue.updateAeIPoeENotes = updateAeIPoeENotes
        Return CType(Me,OnlineForms.MiviRa.updateAeIPoeENotesPortType).updateAeIPoeENotesAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for insertAePPhsPred. It carries an AePPhsPredType record and a facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAePPhsPred
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned, in which case the element is left out of the XML.
    ''' </summary>
    Private aePPhsPredField As AePPhsPredType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Gates the facade attribute. It starts False, so the attribute is left out.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The WORKMGT default is sent only when facadeSpecified is set True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePPhsPred() As AePPhsPredType
        Get
            Return Me.aePPhsPredField
        End Get
        Set
            Me.aePPhsPredField = value
            ' Raised on every assignment.
            Me.RaisePropertyChanged("aePPhsPred")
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
            ' Setting this True adds the facade attribute to the request XML.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the event's backing delegate so the null test and the call see the same value.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped message contract that places the insertAePPhsPred payload directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAePPhsPredRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePPhsPred As OnlineForms.MiviRa.insertAePPhsPred
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the body in one step.
    ''' </summary>
    Public Sub New(ByVal insertAePPhsPred As OnlineForms.MiviRa.insertAePPhsPred)
        MyBase.New
        Me.insertAePPhsPred = insertAePPhsPred
    End Sub
End Class

''' <summary>
''' Client for insertAePPhsPred. It sends insertAePPhsPredRequest and receives
''' updateAePPhsPredResponse, the reply type shared by the insert and update clients above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAePPhsPredPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAePPhsPredPortType)
    Implements OnlineForms.MiviRa.insertAePPhsPredPortType
    
    ''' <summary>
    ''' Uses the configured endpoint for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Uses a named endpoint from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named binding with a replacement address string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Uses the named binding with a replacement EndpointAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Forwards the request to the ClientBase channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAePPhsPredPortType_insertAePPhsPred(ByVal request As OnlineForms.MiviRa.insertAePPhsPredRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAePPhsPredPortType.insertAePPhsPred
        Return MyBase.Channel.insertAePPhsPred(request)
    End Function
    
    ''' <summary>
    ''' Builds the request, calls through the interface, and returns the success member.
    ''' </summary>
    Public Function insertAePPhsPred(ByVal insertAePPhsPred1 As OnlineForms.MiviRa.insertAePPhsPred) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAePPhsPredRequest = New OnlineForms.MiviRa.insertAePPhsPredRequest()
        inValue.insertAePPhsPred = insertAePPhsPred1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAePPhsPredPortType).insertAePPhsPred(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-returning pass-through to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAePPhsPredPortType_insertAePPhsPredAsync(ByVal request As OnlineForms.MiviRa.insertAePPhsPredRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAePPhsPredPortType.insertAePPhsPredAsync
        Return MyBase.Channel.insertAePPhsPredAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response task. The caller reads success once it completes.
    ''' </summary>
    Public Function insertAePPhsPredAsync(ByVal insertAePPhsPred As OnlineForms.MiviRa.insertAePPhsPred) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAePPhsPredRequest = New OnlineForms.MiviRa.insertAePPhsPredRequest()
        inValue.insertAePPhsPred = insertAePPhsPred
        Return CType(Me,OnlineForms.MiviRa.insertAePPhsPredPortType).insertAePPhsPredAsync(inValue)
    End Function
End Class
