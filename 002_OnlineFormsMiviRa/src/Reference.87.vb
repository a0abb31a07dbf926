
''' <summary>
''' Defines XML payloads, SOAP message envelopes and service clients for four record operations
''' (update, release, two inserts) and the request and response shapes of one lookup. Each operation
''' follows the same path: a caller fills a payload object, the client wraps it in an unwrapped
''' message-contract request, casts itself to the port-type interface so the call reaches the
''' explicit implementation, and that sends it through the channel. Every client returns the shared
''' updateAePPhsPredResponse type, and the synchronous wrappers hand back only its success member.
''' Each payload class sets its own facade default in its constructor and raises PropertyChanged
''' from every setter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeSUsrD
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Payload record sent as the first child element; it stays Nothing until the caller assigns
    ''' it, and then the element is left out of the XML.
    ''' </summary>
    Private aeSUsrDField As AeSUsrDType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Companion flag for facade under the XmlSerializer "Specified" convention: while False (the
    ''' Boolean default), the facade attribute is not written, so the SPACE default set in the
    ''' constructor only reaches the wire once facadeSpecified is set True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade so that a caller who only turns on facadeSpecified sends SPACE without
    ''' assigning facade.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes this element as the first child of the payload element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSUsrD() As AeSUsrDType
        Get
            Return Me.aeSUsrDField
        End Get
        Set
            Me.aeSUsrDField = value
            ' The event name matches the property name so bound listeners can tell which member
            ' changed; it fires even when the new value equals the old one.
            Me.RaisePropertyChanged("aeSUsrD")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the payload element rather than as a child element, and
    ''' only when facadeSpecified is True.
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
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer only consults it to decide
    ''' whether facade is emitted, and on deserialization sets it when the attribute was present.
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
    ''' Shared by all setters; RaiseEvent does nothing when no handler is attached, so setting
    ''' properties before any binding is harmless.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' SOAP request envelope; IsWrapped false puts the single body member directly in the SOAP body
''' with no extra operation wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeSUsrDRequest
    
    ''' <summary>
    ''' The payload is written under the service namespace as the only body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSUsrD As updateAeSUsrD
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the payload reference as given; a Nothing payload yields a request with an empty
    ''' body.
    ''' </summary>
    Public Sub New(ByVal updateAeSUsrD As updateAeSUsrD)
        MyBase.New
        Me.updateAeSUsrD = updateAeSUsrD
    End Sub
End Class

''' <summary>
''' Service proxy built on ClientBase; the public wrapper methods build the request envelope and
''' route it through the interface implementation to the channel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSUsrDPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.updateAeSUsrDPortType)
    Implements MiviRa.updateAeSUsrDPortType
    
    ''' <summary>
    ''' Uses the single endpoint defined for this contract in the application configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and behaviours from the named configuration endpoint but sends to the
    ''' given address instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration at all; binding and address come entirely from the caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation, hidden from IntelliSense, that forwards the unwrapped
    ''' request to the channel; the reply is the shared updateAePPhsPredResponse type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSUsrDPortType_updateAeSUsrD(ByVal request As MiviRa.updateAeSUsrDRequest) As MiviRa.updateAePPhsPredResponse Implements MiviRa.updateAeSUsrDPortType.updateAeSUsrD
        Return MyBase.Channel.updateAeSUsrD(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call that hides the envelope: the caller passes only the payload and
    ''' gets back only the success part.
    ''' </summary>
    Public Function updateAeSUsrD(ByVal updateAeSUsrD1 As updateAeSUsrD) As success
        Dim inValue As MiviRa.updateAeSUsrDRequest = New MiviRa.updateAeSUsrDRequest()
        inValue.updateAeSUsrD = updateAeSUsrD1
        ' Casting to the interface makes the call land on the hidden implementation above rather
        ' than recursing into this overload of the same name.
        Dim retVal As MiviRa.updateAePPhsPredResponse = CType(Me,MiviRa.updateAeSUsrDPortType).updateAeSUsrD(inValue)
        ' Anything else in the response is discarded here; a fault from the service surfaces as an
        ' exception from the channel call instead.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSUsrDPortType_updateAeSUsrDAsync(ByVal request As MiviRa.updateAeSUsrDRequest) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse) Implements MiviRa.updateAeSUsrDPortType.updateAeSUsrDAsync
        Return MyBase.Channel.updateAeSUsrDAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns a task of the whole response, so the caller
    ''' must read success itself after awaiting.
    ''' </summary>
    Public Function updateAeSUsrDAsync(ByVal updateAeSUsrD As updateAeSUsrD) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse)
        Dim inValue As MiviRa.updateAeSUsrDRequest = New MiviRa.updateAeSUsrDRequest()
        inValue.updateAeSUsrD = updateAeSUsrD
        Return CType(Me,MiviRa.updateAeSUsrDPortType).updateAeSUsrDAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the release operation; it has the same shape as the update payload but defaults
''' facade to INVENTORY.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeIReleaseE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeIReleaseEField As AeIReleaseEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Facade is emitted only while this is True, so the INVENTORY default is not sent otherwise.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Default used once facadeSpecified is turned on without assigning facade.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIReleaseE() As AeIReleaseEType
        Get
            Return Me.aeIReleaseEField
        End Get
        Set
            Me.aeIReleaseEField = value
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
''' Unwrapped envelope carrying the release payload as its only body part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeIReleaseERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeIReleaseE As updateAeIReleaseE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeIReleaseE As updateAeIReleaseE)
        MyBase.New
        Me.updateAeIReleaseE = updateAeIReleaseE
    End Sub
End Class

''' <summary>
''' Proxy for the release operation; it mirrors the update client and replies with the same shared
''' response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeIReleaseEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.updateAeIReleaseEPortType)
    Implements MiviRa.updateAeIReleaseEPortType
    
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
    Public Function MiviRa_updateAeIReleaseEPortType_updateAeIReleaseE(ByVal request As MiviRa.updateAeIReleaseERequest) As MiviRa.updateAePPhsPredResponse Implements MiviRa.updateAeIReleaseEPortType.updateAeIReleaseE
        ' Hidden interface implementation that goes straight to the channel.
        Return MyBase.Channel.updateAeIReleaseE(request)
    End Function
    
    Public Function updateAeIReleaseE(ByVal updateAeIReleaseE1 As updateAeIReleaseE) As success
        Dim inValue As MiviRa.updateAeIReleaseERequest = New MiviRa.updateAeIReleaseERequest()
        inValue.updateAeIReleaseE = updateAeIReleaseE1
        ' Routed through the interface so the request reaches the channel-backed implementation
        ' and not this same-named method.
        Dim retVal As MiviRa.updateAePPhsPredResponse = CType(Me,MiviRa.updateAeIReleaseEPortType).updateAeIReleaseE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeIReleaseEPortType_updateAeIReleaseEAsync(ByVal request As MiviRa.updateAeIReleaseERequest) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse) Implements MiviRa.updateAeIReleaseEPortType.updateAeIReleaseEAsync
        Return MyBase.Channel.updateAeIReleaseEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task; success is not extracted here.
    ''' </summary>
    Public Function updateAeIReleaseEAsync(ByVal updateAeIReleaseE As updateAeIReleaseE) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse)
        Dim inValue As MiviRa.updateAeIReleaseERequest = New MiviRa.updateAeIReleaseERequest()
        inValue.updateAeIReleaseE = updateAeIReleaseE
        Return CType(Me,MiviRa.updateAeIReleaseEPortType).updateAeIReleaseEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the employee insert, with HR as its facade default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeHEmpE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeHEmpEField As AeHEmpEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' HR goes on the wire only if facadeSpecified is set True.
        Me.facadeField = FacadeType.HR
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeHEmpE() As AeHEmpEType
        Get
            Return Me.aeHEmpEField
        End Get
        Set
            Me.aeHEmpEField = value
            Me.RaisePropertyChanged("aeHEmpE")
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
''' Unwrapped envelope placing the insert payload directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeHEmpERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeHEmpE As insertAeHEmpE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeHEmpE As insertAeHEmpE)
        MyBase.New
        Me.insertAeHEmpE = insertAeHEmpE
    End Sub
End Class

''' <summary>
''' Proxy for the employee insert; the caller can pick configured or explicit endpoints through the
''' constructor overloads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeHEmpEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.insertAeHEmpEPortType)
    Implements MiviRa.insertAeHEmpEPortType
    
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
    Public Function MiviRa_insertAeHEmpEPortType_insertAeHEmpE(ByVal request As MiviRa.insertAeHEmpERequest) As MiviRa.updateAePPhsPredResponse Implements MiviRa.insertAeHEmpEPortType.insertAeHEmpE
        Return MyBase.Channel.insertAeHEmpE(request)
    End Function
    
    Public Function insertAeHEmpE(ByVal insertAeHEmpE1 As insertAeHEmpE) As success
        Dim inValue As MiviRa.insertAeHEmpERequest = New MiviRa.insertAeHEmpERequest()
        inValue.insertAeHEmpE = insertAeHEmpE1
        ' The interface cast directs this to the explicit implementation, which calls the channel;
        ' only success is kept afterwards.
        Dim retVal As MiviRa.updateAePPhsPredResponse = CType(Me,MiviRa.insertAeHEmpEPortType).insertAeHEmpE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeHEmpEPortType_insertAeHEmpEAsync(ByVal request As MiviRa.insertAeHEmpERequest) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse) Implements MiviRa.insertAeHEmpEPortType.insertAeHEmpEAsync
        Return MyBase.Channel.insertAeHEmpEAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous variant that leaves reading success from the response to the awaiting caller.
    ''' </summary>
    Public Function insertAeHEmpEAsync(ByVal insertAeHEmpE As insertAeHEmpE) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse)
        Dim inValue As MiviRa.insertAeHEmpERequest = New MiviRa.insertAeHEmpERequest()
        inValue.insertAeHEmpE = insertAeHEmpE
        Return CType(Me,MiviRa.insertAeHEmpEPortType).insertAeHEmpEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the second insert, defaulting facade to SPACE like the user update payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeSOciE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSOciEField As AeSOciEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Default applied before any caller value; it is serialized only together with
        ' facadeSpecified.
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSOciE() As AeSOciEType
        Get
            Return Me.aeSOciEField
        End Get
        Set
            Me.aeSOciEField = value
            Me.RaisePropertyChanged("aeSOciE")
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
''' Request envelope for the second insert, unwrapped so the payload element is the SOAP body
''' content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeSOciERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeSOciE As insertAeSOciE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeSOciE As insertAeSOciE)
        MyBase.New
        Me.insertAeSOciE = insertAeSOciE
    End Sub
End Class

''' <summary>
''' Proxy for the second insert, following the same wrap-cast-send pattern as the other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeSOciEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.insertAeSOciEPortType)
    Implements MiviRa.insertAeSOciEPortType
    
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
    Public Function MiviRa_insertAeSOciEPortType_insertAeSOciE(ByVal request As MiviRa.insertAeSOciERequest) As MiviRa.updateAePPhsPredResponse Implements MiviRa.insertAeSOciEPortType.insertAeSOciE
        Return MyBase.Channel.insertAeSOciE(request)
    End Function
    
    Public Function insertAeSOciE(ByVal insertAeSOciE1 As insertAeSOciE) As success
        Dim inValue As MiviRa.insertAeSOciERequest = New MiviRa.insertAeSOciERequest()
        inValue.insertAeSOciE = insertAeSOciE1
        ' Goes through the port-type interface so the channel sends the message; the response type
        ' is the one shared by every client here.
        Dim retVal As MiviRa.updateAePPhsPredResponse = CType(Me,MiviRa.insertAeSOciEPortType).insertAeSOciE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeSOciEPortType_insertAeSOciEAsync(ByVal request As MiviRa.insertAeSOciERequest) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse) Implements MiviRa.insertAeSOciEPortType.insertAeSOciEAsync
        Return MyBase.Channel.insertAeSOciEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response task without unpacking success.
    ''' </summary>
    Public Function insertAeSOciEAsync(ByVal insertAeSOciE As insertAeSOciE) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse)
        Dim inValue As MiviRa.insertAeSOciERequest = New MiviRa.insertAeSOciERequest()
        inValue.insertAeSOciE = insertAeSOciE
        Return CType(Me,MiviRa.insertAeSOciEPortType).insertAeSOciEAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload for the lookup: a record used as the search criteria followed by an optional sort
''' list, with UDF as the facade default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSBldCUdfByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSBldCUdfField As AeSBldCUdfType
    
    ''' <summary>
    ''' Sort criteria; Nothing leaves the list element out entirely.
    ''' </summary>
    Private listField As SortObjectType()
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' UDF is sent only when facadeSpecified is set True.
        Me.facadeField = FacadeType.UDF
    End Sub
    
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
    
    ''' <summary>
    ''' Order 1 places the list after the criteria record; the array becomes a list element whose
    ''' children are each named sortOrder.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            ' Replacing the array raises the event, but changing its items in place raises
            ' nothing.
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
''' Unwrapped envelope for the lookup query.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSBldCUdfByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSBldCUdfByDocument As findAeSBldCUdfByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSBldCUdfByDocument As findAeSBldCUdfByDocument)
        MyBase.New
        Me.findAeSBldCUdfByDocument = findAeSBldCUdfByDocument
    End Sub
End Class

''' <summary>
''' Lookup reply: the matching records come back as an array rather than as the success value used
''' by the other operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSBldCUdfByDocumentResponse
    
    ''' <summary>
    ''' Each result is read from a child element named aeSBldCUdf inside the list element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCUdf", IsNullable:=false)>  _
    Public aeSBldCUdfList() As AeSBldCUdfType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array as the result list without copying or validating it.
    ''' </summary>
    Public Sub New(ByVal aeSBldCUdfList() As AeSBldCUdfType)
        MyBase.New
        Me.aeSBldCUdfList = aeSBldCUdfList
    End Sub
End Class
