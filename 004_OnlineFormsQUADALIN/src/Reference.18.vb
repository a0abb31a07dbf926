
''' <summary>
''' Defines client-side SOAP types for four service operations, each with an XML-serializable
''' payload, a message-contract request that carries it, and a ClientBase client. A caller fills a
''' payload object, passes it to the client's wrapper method, and the wrapper puts it in a request,
''' sends it through the WCF channel and returns either the response's success value (sync) or the
''' task for the whole response (async). Every client returns updateAePPhsPredResponse. All data
''' classes report setter changes through INotifyPropertyChanged. AeSFndApiTypeDetails has no data
''' members, so it serializes as an empty element and never raises its change event by itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndApiTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No member of this class calls RaisePropertyChanged, so subscribers are notified only if a
    ''' derived class calls the protected helper.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' VB's RaiseEvent does nothing when there are no subscribers, so the helper needs no null
    ''' check before creating the event arguments.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=false makes the single body member the direct child of the SOAP body, with no extra
''' wrapper element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeSFndApiRequest
    
    ''' <summary>
    ''' The payload element is qualified with the service namespace and is the first body part. If
    ''' the namespace or element name changes, the receiving service will not match the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeSFndApi As insertAeSFndApi
    
    ''' <summary>
    ''' Leaves the payload Nothing. WCF uses this constructor when it materializes the message, and
    ''' a caller using it must set insertAeSFndApi before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeSFndApi As insertAeSFndApi)
        MyBase.New
        Me.insertAeSFndApi = insertAeSFndApi
    End Sub
End Class

''' <summary>
''' Each operation call goes through ClientBase.Channel. An instance is bound to one endpoint, and
''' the caller must close it, or abort it after a fault, once finished.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeSFndApiPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of insertAeSFndApiPortType)
    Implements insertAeSFndApiPortType
    
    ''' <summary>
    ''' Uses the single endpoint in configuration for this contract. ClientBase throws if the
    ''' configuration has none, or has more than one without a name to choose between them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration, which is needed when several endpoints
    ''' share this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named endpoint's binding and behaviors but sends to the given address string in
    ''' place of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, so no configuration file entry is read.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract method, hidden from IntelliSense by EditorBrowsable
    ''' Advanced. It hands the request unchanged to the channel, which ClientBase creates and opens
    ''' on first use. A SOAP fault or transport failure surfaces here as an exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeSFndApiPortType_insertAeSFndApi(ByVal request As insertAeSFndApiRequest) As updateAePPhsPredResponse Implements insertAeSFndApiPortType.insertAeSFndApi
        Return MyBase.Channel.insertAeSFndApi(request)
    End Function
    
    ''' <summary>
    ''' Convenience wrapper. It wraps the payload in a new request, sends it, and unwraps the reply.
    ''' For example, payload p becomes inValue.insertAeSFndApi = p, the channel returns an
    ''' updateAePPhsPredResponse, and only its success member goes back to the caller. If the call
    ''' throws, the success value is never read.
    ''' </summary>
    Public Function insertAeSFndApi(ByVal insertAeSFndApi1 As insertAeSFndApi) As success
        Dim inValue As insertAeSFndApiRequest = New insertAeSFndApiRequest()
        inValue.insertAeSFndApi = insertAeSFndApi1
        ' The cast to the contract interface is needed because the implementing method is public
        ' only under its prefixed name. Calling through the interface reaches the explicit
        ' implementation above.
        Dim retVal As updateAePPhsPredResponse = CType(Me,insertAeSFndApiPortType).insertAeSFndApi(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Async counterpart of the explicit implementation. It returns the channel's task directly,
    ''' with no continuation or unwrapping.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeSFndApiPortType_insertAeSFndApiAsync(ByVal request As insertAeSFndApiRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements insertAeSFndApiPortType.insertAeSFndApiAsync
        Return MyBase.Channel.insertAeSFndApiAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the sync wrapper, this returns the task of the whole response, not its success
    ''' member. Callers await it and read success themselves. Exceptions from the call are carried
    ''' by the task.
    ''' </summary>
    Public Function insertAeSFndApiAsync(ByVal insertAeSFndApi As insertAeSFndApi) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
        Dim inValue As insertAeSFndApiRequest = New insertAeSFndApiRequest()
        inValue.insertAeSFndApi = insertAeSFndApi
        Return CType(Me,insertAeSFndApiPortType).insertAeSFndApiAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for updating an AeCInvD record. It serializes as an anonymous schema element holding an
''' aeCInvD child element and an optional facade XML attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCInvD
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record data sent as the first child element. It stays Nothing until the caller assigns it.
    ''' </summary>
    Private aeCInvDField As AeCInvDType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backing flag for the XmlSerializer "Specified" convention. The facade attribute is written
    ''' only while this is True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to CONTRACT, but facadeSpecified stays False. For example, a bare New
    ''' updateAeCInvD() holds CONTRACT in memory yet serializes with no facade attribute at all
    ''' until facadeSpecified is set True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    ''' <summary>
    ''' An explicit Order pins the element position in the XML sequence. XmlSerializer requires that
    ''' once any element member of a class has Order, all of them do.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCInvD() As AeCInvDType
        Get
            Return Me.aeCInvDField
        End Get
        Set
            ' The value is stored and the event raised with no equality check, so assigning the
            ' same value still notifies subscribers.
            Me.aeCInvDField = value
            Me.RaisePropertyChanged("aeCInvD")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the payload element, not as a child element, and only when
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
    ''' XmlIgnore keeps the flag out of the XML. When the serializer reads the message, it sets the
    ''' flag True if the attribute was present. Assigning facade does not set this flag, so callers
    ''' must set both.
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
''' Unwrapped message contract for the update operation. It behaves like the insert request above,
''' with updateAeCInvD as the sole body part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeCInvDRequest
    
    ''' <summary>
    ''' Namespace and Order 0 place the payload as the first, namespace-qualified child of the SOAP
    ''' body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCInvD As updateAeCInvD
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that stores the payload reference as given, so later changes to the
    ''' object are seen at send time.
    ''' </summary>
    Public Sub New(ByVal updateAeCInvD As updateAeCInvD)
        MyBase.New
        Me.updateAeCInvD = updateAeCInvD
    End Sub
End Class

''' <summary>
''' WCF client for the AeCInvD update contract. Its constructors and call path mirror the insert
''' client above, including the need to close or abort each instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCInvDPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of updateAeCInvDPortType)
    Implements updateAeCInvDPortType
    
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
    ''' Explicit contract implementation. It forwards the request to the lazily opened channel, and
    ''' faults are thrown to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeCInvDPortType_updateAeCInvD(ByVal request As updateAeCInvDRequest) As updateAePPhsPredResponse Implements updateAeCInvDPortType.updateAeCInvD
        Return MyBase.Channel.updateAeCInvD(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload in an updateAeCInvDRequest, calls through the interface cast, and returns
    ''' only the reply's success member. If the call throws, it returns nothing.
    ''' </summary>
    Public Function updateAeCInvD(ByVal updateAeCInvD1 As updateAeCInvD) As success
        Dim inValue As updateAeCInvDRequest = New updateAeCInvDRequest()
        inValue.updateAeCInvD = updateAeCInvD1
        Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeCInvDPortType).updateAeCInvD(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Returns the channel's task unchanged, so cancellation and exceptions flow through the task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeCInvDPortType_updateAeCInvDAsync(ByVal request As updateAeCInvDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeCInvDPortType.updateAeCInvDAsync
        Return MyBase.Channel.updateAeCInvDAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task rather than success, so the async and sync wrappers give
    ''' different result types for the same operation.
    ''' </summary>
    Public Function updateAeCInvDAsync(ByVal updateAeCInvD As updateAeCInvD) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
        Dim inValue As updateAeCInvDRequest = New updateAeCInvDRequest()
        inValue.updateAeCInvD = updateAeCInvD
        Return CType(Me,updateAeCInvDPortType).updateAeCInvDAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for updating an AeJPrjE record. It has the same layout as the AeCInvD update: one record
''' element plus an optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeJPrjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeJPrjEField As AeJPrjEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Controls emission of facade through the XmlSerializer Specified convention. It is False by
    ''' default, which omits the attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to WORKMGT. As with the other payloads, that value is sent only after
    ''' facadeSpecified is set True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' First and only ordered child element. A Nothing value here is simply left out of the
    ''' serialized element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeJPrjE() As AeJPrjEType
        Get
            Return Me.aeJPrjEField
        End Get
        Set
            Me.aeJPrjEField = value
            Me.RaisePropertyChanged("aeJPrjE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute when facadeSpecified is True. Reading a message with the
    ''' attribute fills both facade and the flag.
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
    ''' Not part of the XML itself. The serializer checks it to decide whether facade is written.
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
''' Unwrapped request message whose body is the updateAeJPrjE element itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeJPrjERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeJPrjE As updateAeJPrjE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's payload object without copying it.
    ''' </summary>
    Public Sub New(ByVal updateAeJPrjE As updateAeJPrjE)
        MyBase.New
        Me.updateAeJPrjE = updateAeJPrjE
    End Sub
End Class

''' <summary>
''' WCF client for the AeJPrjE update contract. Each instance owns one channel to a single endpoint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeJPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of updateAeJPrjEPortType)
    Implements updateAeJPrjEPortType
    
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
    ''' Binding-and-address constructor for setups that do not read endpoints from the configuration
    ''' file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation, hidden from casual use. It passes the request straight to the
    ''' channel, whose reply type is updateAePPhsPredResponse here too.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeJPrjEPortType_updateAeJPrjE(ByVal request As updateAeJPrjERequest) As updateAePPhsPredResponse Implements updateAeJPrjEPortType.updateAeJPrjE
        Return MyBase.Channel.updateAeJPrjE(request)
    End Function
    
    ''' <summary>
    ''' Sync path: payload to request, request to the channel through the interface cast, response
    ''' reduced to its success member.
    ''' </summary>
    Public Function updateAeJPrjE(ByVal updateAeJPrjE1 As updateAeJPrjE) As success
        Dim inValue As updateAeJPrjERequest = New updateAeJPrjERequest()
        inValue.updateAeJPrjE = updateAeJPrjE1
        Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeJPrjEPortType).updateAeJPrjE(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Async explicit implementation. It returns the channel's pending task directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeJPrjEPortType_updateAeJPrjEAsync(ByVal request As updateAeJPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeJPrjEPortType.updateAeJPrjEAsync
        Return MyBase.Channel.updateAeJPrjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Gives the caller the whole response task. The caller reads success after awaiting it.
    ''' </summary>
    Public Function updateAeJPrjEAsync(ByVal updateAeJPrjE As updateAeJPrjE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
        Dim inValue As updateAeJPrjERequest = New updateAeJPrjERequest()
        inValue.updateAeJPrjE = updateAeJPrjE
        Return CType(Me,updateAeJPrjEPortType).updateAeJPrjEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for inserting request notes. It serializes as an aePReqENotes element and an optional
''' facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAePReqENotes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Note content sent as the single child element, structured as attributes followed by details.
    ''' </summary>
    Private aePReqENotesField As AePReqENotesType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to NOTES, but the attribute stays out of the XML until facadeSpecified is set
    ''' True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.NOTES
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes this as the first child element of the payload.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePReqENotes() As AePReqENotesType
        Get
            Return Me.aePReqENotesField
        End Get
        Set
            Me.aePReqENotesField = value
            Me.RaisePropertyChanged("aePReqENotes")
        End Set
    End Property
    
    ''' <summary>
    ''' Emitted as an XML attribute only while facadeSpecified is True.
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
    ''' Excluded from the XML by XmlIgnore. XmlSerializer reads it to decide whether facade is
    ''' written, and sets it when parsing a message that has the attribute.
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
''' Named schema type, since AnonymousType is not set, so it carries its own XML type name. It
''' groups note attribute values with a details element, in that fixed order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqENotesType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePReqENotesTypeAttributes
    
    Private detailsField As AePReqENotesTypeDetails
    
    ''' <summary>
    ''' Order 0 makes attributes the first element of the sequence, ahead of details.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePReqENotesTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes. Swapping the two Order values would change the
    ''' element sequence the receiver sees.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePReqENotesTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous type holding six AttributeType values for a note. None of its properties carries an
''' Xml attribute, so each one serializes as a child element named after the property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqENotesTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field stays Nothing until set, and an unset property is left out of the
    ''' serialized element.
    ''' </summary>
    Private docNoField As AttributeType
    
    Private seqField As AttributeType
    
    Private notesTypeField As AttributeType
    
    Private notesField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' No Order value is given, so element order follows the sequence in which the serializer
    ''' discovers the members, not a pinned position.
    ''' </summary>
    Public Property docNo() As AttributeType
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = value
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property notesType() As AttributeType
        Get
            Return Me.notesTypeField
        End Get
        Set
            Me.notesTypeField = value
            Me.RaisePropertyChanged("notesType")
        End Set
    End Property
    
    Public Property notes() As AttributeType
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("notes")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as AttributeType like the other five members, so any date format is decided by that
    ''' type, not by this class.
    ''' </summary>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members. It serializes as an empty details element, and no member raises its change
''' event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqENotesTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract carrying the note insert payload as the SOAP body's only child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAePReqENotesRequest
    
    ''' <summary>
    ''' Qualified with the service namespace at body position 0. The receiver matches on this
    ''' element name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePReqENotes As insertAePReqENotes
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload reference. A Nothing argument leaves the body part empty.
    ''' </summary>
    Public Sub New(ByVal insertAePReqENotes As insertAePReqENotes)
        MyBase.New
        Me.insertAePReqENotes = insertAePReqENotes
    End Sub
End Class

''' <summary>
''' WCF client for the notes insert contract. It follows the same constructor and call pattern as
''' the other clients here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAePReqENotesPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of insertAePReqENotesPortType)
    Implements insertAePReqENotesPortType
    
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
    ''' Explicit contract implementation that forwards the request to the channel. Failures are
    ''' thrown here, before any wrapper reads success.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAePReqENotesPortType_insertAePReqENotes(ByVal request As insertAePReqENotesRequest) As updateAePPhsPredResponse Implements insertAePReqENotesPortType.insertAePReqENotes
        Return MyBase.Channel.insertAePReqENotes(request)
    End Function
    
    ''' <summary>
    ''' Builds an insertAePReqENotesRequest around the payload, calls through the interface cast,
    ''' and returns the reply's success member.
    ''' </summary>
    Public Function insertAePReqENotes(ByVal insertAePReqENotes1 As insertAePReqENotes) As success
        Dim inValue As insertAePReqENotesRequest = New insertAePReqENotesRequest()
        inValue.insertAePReqENotes = insertAePReqENotes1
        Dim retVal As updateAePPhsPredResponse = CType(Me,insertAePReqENotesPortType).insertAePReqENotes(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Returns the channel's task as is. Awaiting it yields the full response or rethrows the
    ''' call's exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAePReqENotesPortType_insertAePReqENotesAsync(ByVal request As insertAePReqENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements insertAePReqENotesPortType.insertAePReqENotesAsync
        Return MyBase.Channel.insertAePReqENotesAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the whole updateAePPhsPredResponse. Callers must read success themselves
    ''' after awaiting it.
    ''' </summary>
    Public Function insertAePReqENotesAsync(ByVal insertAePReqENotes As insertAePReqENotes) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
        Dim inValue As insertAePReqENotesRequest = New insertAePReqENotesRequest()
        inValue.insertAePReqENotes = insertAePReqENotes
        Return CType(Me,insertAePReqENotesPortType).insertAePReqENotesAsync(inValue)
    End Function
End Class
