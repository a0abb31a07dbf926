' Provides client proxies and message types for calling remote SOAP operations through WCF, plus
' the XML-serializable payload objects those operations carry. A caller fills a payload object and
' passes it to a client's public method. That method wraps it in a request message, sends it
' through the channel via the explicitly implemented contract member, and hands back the single
' body member of the response. Payload classes raise PropertyChanged from every setter, so they
' can back data-bound forms. Most payloads carry a facade attribute whose output is gated by a
' companion Specified flag. A client needs a resolvable endpoint from its constructor before any
' call.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Proxy for the insertAePWkaE operation; the contract interface is implemented explicitly under a
''' prefixed name, and the public overloads beneath it take the bare payload instead of the request
''' wrapper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAePWkaEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAePWkaEPortType)
    Implements OnlineForms.QUADALIN.insertAePWkaEPortType
    
    ''' <summary>
    ''' Relies on ClientBase to pick the endpoint configured for this contract in the application
    ''' configuration; construction fails there if none or several match.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, for when several endpoints share this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the configured binding but replaces the configured address, so the same configuration
    ''' can target another server.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration at all: binding and address come entirely from the caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Sends the already-wrapped request straight down the channel; transport or SOAP faults come
    ''' back as exceptions from this call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAePWkaEPortType_insertAePWkaE(ByVal request As OnlineForms.QUADALIN.insertAePWkaERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAePWkaEPortType.insertAePWkaE
        Return MyBase.Channel.insertAePWkaE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call: wraps the payload, invokes the operation, and returns only the
    ''' success member of the reply.
    ''' </summary>
    Public Function insertAePWkaE(ByVal insertAePWkaE1 As OnlineForms.QUADALIN.insertAePWkaE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAePWkaERequest = New OnlineForms.QUADALIN.insertAePWkaERequest()
        inValue.insertAePWkaE = insertAePWkaE1
        ' The cast is what reaches the explicit interface member; no public member of this class
        ' accepts the request wrapper by that name.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAePWkaEPortType).insertAePWkaE(inValue)
        ' A Nothing reply from the channel would make this member access throw
        ' NullReferenceException rather than return Nothing.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based form of the explicit member; the channel starts the call and the task completes
    ''' when the reply arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAePWkaEPortType_insertAePWkaEAsync(ByVal request As OnlineForms.QUADALIN.insertAePWkaERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAePWkaEPortType.insertAePWkaEAsync
        Return MyBase.Channel.insertAePWkaEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, the task yields the whole response message, so callers read
    ''' success after awaiting. Inside the body the parameter name shadows the payload type name.
    ''' </summary>
    Public Function insertAePWkaEAsync(ByVal insertAePWkaE As OnlineForms.QUADALIN.insertAePWkaE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAePWkaERequest = New OnlineForms.QUADALIN.insertAePWkaERequest()
        inValue.insertAePWkaE = insertAePWkaE
        Return CType(Me,OnlineForms.QUADALIN.insertAePWkaEPortType).insertAePWkaEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for templateAeCpConsultInv; it has no element content, only the facade attribute, and is
''' an inline (anonymous) schema type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCpConsultInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing value for facade; seeded by the constructor, so it is never left at the enum's zero
    ''' value by default.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, which with XmlSerializer's Specified convention keeps the facade attribute out
    ''' of the XML even though facade holds PURCHASING.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The default facade here is PURCHASING; findAePProEByKey uses WORKMGT instead, so defaults
    ''' differ per operation.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Written as an XML attribute, and only when facadeSpecified is True; setting this property
    ''' alone does not turn that flag on.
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
    ''' Excluded from the XML itself; XmlSerializer reads it by name to decide whether to write
    ''' facade, and sets it True when facade is present on input.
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
    ''' RaiseEvent is a no-op when no handler is attached, so setters work the same with or without
    ''' bindings.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract: the single body member becomes the SOAP body element directly, with
''' no operation wrapper around it.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCpConsultInvRequest
    
    ''' <summary>
    ''' Order 0 places this as the first and only body part, in the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCpConsultInv As OnlineForms.QUADALIN.templateAeCpConsultInv
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets callers build the message in one step; the parameterless form leaves the field Nothing
    ''' until assigned.
    ''' </summary>
    Public Sub New(ByVal templateAeCpConsultInv As OnlineForms.QUADALIN.templateAeCpConsultInv)
        MyBase.New
        Me.templateAeCpConsultInv = templateAeCpConsultInv
    End Sub
End Class

''' <summary>
''' Reply message for templateAeCpConsultInv; the body carries an AeCpConsultInvType element rather
''' than an echo of the request.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCpConsultInvResponse
    
    ''' <summary>
    ''' Filled by deserializing the reply body; it stays Nothing if the body lacks a matching
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCpConsultInv As OnlineForms.QUADALIN.AeCpConsultInvType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCpConsultInv As OnlineForms.QUADALIN.AeCpConsultInvType)
        MyBase.New
        Me.aeCpConsultInv = aeCpConsultInv
    End Sub
End Class

''' <summary>
''' Proxy for templateAeCpConsultInv, built the same way as the insertAePWkaE client: explicit
''' contract members plus payload-taking overloads.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeCpConsultInvPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeCpConsultInvPortType)
    Implements OnlineForms.QUADALIN.templateAeCpConsultInvPortType
    
    ''' <summary>
    ''' Endpoint resolution for all five constructors is the same as in the insertAePWkaE client
    ''' above.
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
    ''' Passes the request wrapper to the channel unchanged and returns the reply wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeCpConsultInvPortType_templateAeCpConsultInv(ByVal request As OnlineForms.QUADALIN.templateAeCpConsultInvRequest) As OnlineForms.QUADALIN.templateAeCpConsultInvResponse Implements OnlineForms.QUADALIN.templateAeCpConsultInvPortType.templateAeCpConsultInv
        Return MyBase.Channel.templateAeCpConsultInv(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, calls through the contract interface, and unwraps aeCpConsultInv from the
    ''' response.
    ''' </summary>
    Public Function templateAeCpConsultInv(ByVal templateAeCpConsultInv1 As OnlineForms.QUADALIN.templateAeCpConsultInv) As OnlineForms.QUADALIN.AeCpConsultInvType
        Dim inValue As OnlineForms.QUADALIN.templateAeCpConsultInvRequest = New OnlineForms.QUADALIN.templateAeCpConsultInvRequest()
        inValue.templateAeCpConsultInv = templateAeCpConsultInv1
        ' Casting to the contract interface routes the call to the explicit member above.
        Dim retVal As OnlineForms.QUADALIN.templateAeCpConsultInvResponse = CType(Me,OnlineForms.QUADALIN.templateAeCpConsultInvPortType).templateAeCpConsultInv(inValue)
        Return retVal.aeCpConsultInv
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeCpConsultInvPortType_templateAeCpConsultInvAsync(ByVal request As OnlineForms.QUADALIN.templateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCpConsultInvResponse) Implements OnlineForms.QUADALIN.templateAeCpConsultInvPortType.templateAeCpConsultInvAsync
        Return MyBase.Channel.templateAeCpConsultInvAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the response wrapper, not the unwrapped AeCpConsultInvType, so awaiting code must
    ''' read aeCpConsultInv itself.
    ''' </summary>
    Public Function templateAeCpConsultInvAsync(ByVal templateAeCpConsultInv As OnlineForms.QUADALIN.templateAeCpConsultInv) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCpConsultInvResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAeCpConsultInvRequest = New OnlineForms.QUADALIN.templateAeCpConsultInvRequest()
        inValue.templateAeCpConsultInv = templateAeCpConsultInv
        Return CType(Me,OnlineForms.QUADALIN.templateAeCpConsultInvPortType).templateAeCpConsultInvAsync(inValue)
    End Function
End Class

''' <summary>
''' Lookup payload for findAePProEByKey: a key element followed by the facade attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePProEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as the first child element (Order 0); left Nothing unless set, in which case no
    ''' key element is written.
    ''' </summary>
    Private aePProEKeyField As AePProEKeyType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Defaults facade to WORKMGT, yet facadeSpecified still starts False, so the attribute is
    ''' omitted until that flag is set.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Because Order is given here, XmlSerializer needs every element member of this class to
    ''' declare an Order as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePProEKey() As AePProEKeyType
        Get
            Return Me.aePProEKeyField
        End Get
        Set
            Me.aePProEKeyField = value
            Me.RaisePropertyChanged("aePProEKey")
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type holding the proposal key, referenced from findAePProEByKey.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No constructor sets this, so a new key has Nothing here and XmlSerializer writes no proposal
    ''' attribute.
    ''' </summary>
    Private proposalField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Emitted as an attribute of the key element, not a child element.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for findAePProEByKey, unwrapped in the same way as the other request wrappers.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePProEByKeyRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePProEByKey As OnlineForms.QUADALIN.findAePProEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload reference directly; later changes to that object affect what is
    ''' sent.
    ''' </summary>
    Public Sub New(ByVal findAePProEByKey As OnlineForms.QUADALIN.findAePProEByKey)
        MyBase.New
        Me.findAePProEByKey = findAePProEByKey
    End Sub
End Class

''' <summary>
''' Reply message for findAePProEByKey, carrying one AePProEType body element.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePProEByKeyResponse
    
    ''' <summary>
    ''' Nothing after a reply whose body has no matching element; the client's synchronous method
    ''' then returns Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePProE As OnlineForms.QUADALIN.AePProEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePProE As OnlineForms.QUADALIN.AePProEType)
        MyBase.New
        Me.aePProE = aePProE
    End Sub
End Class

''' <summary>
''' Proxy for findAePProEByKey, following the same constructor and call pattern as the other clients
''' here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAePProEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePProEByKeyPortType)
    Implements OnlineForms.QUADALIN.findAePProEByKeyPortType
    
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
    ''' Forwards the wrapped request on the channel; any failure surfaces as an exception from this
    ''' call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePProEByKeyPortType_findAePProEByKey(ByVal request As OnlineForms.QUADALIN.findAePProEByKeyRequest) As OnlineForms.QUADALIN.findAePProEByKeyResponse Implements OnlineForms.QUADALIN.findAePProEByKeyPortType.findAePProEByKey
        Return MyBase.Channel.findAePProEByKey(request)
    End Function
    
    ''' <summary>
    ''' Wraps the lookup payload, calls through the interface, and returns just the found
    ''' AePProEType.
    ''' </summary>
    Public Function findAePProEByKey(ByVal findAePProEByKey1 As OnlineForms.QUADALIN.findAePProEByKey) As OnlineForms.QUADALIN.AePProEType
        Dim inValue As OnlineForms.QUADALIN.findAePProEByKeyRequest = New OnlineForms.QUADALIN.findAePProEByKeyRequest()
        inValue.findAePProEByKey = findAePProEByKey1
        ' Going through the contract interface reaches the explicitly named member that uses the
        ' channel.
        Dim retVal As OnlineForms.QUADALIN.findAePProEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAePProEByKeyPortType).findAePProEByKey(inValue)
        Return retVal.aePProE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePProEByKeyPortType_findAePProEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAePProEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePProEByKeyResponse) Implements OnlineForms.QUADALIN.findAePProEByKeyPortType.findAePProEByKeyAsync
        Return MyBase.Channel.findAePProEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Yields the whole response message rather than aePProE, so the caller must unwrap it.
    ''' </summary>
    Public Function findAePProEByKeyAsync(ByVal findAePProEByKey As OnlineForms.QUADALIN.findAePProEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePProEByKeyResponse)
        Dim inValue As OnlineForms.QUADALIN.findAePProEByKeyRequest = New OnlineForms.QUADALIN.findAePProEByKeyRequest()
        inValue.findAePProEByKey = findAePProEByKey
        Return CType(Me,OnlineForms.QUADALIN.findAePProEByKeyPortType).findAePProEByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for insertAeCpPayApp: the record to insert as element content, plus the facade attribute
''' defaulting to PURCHASING.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCpPayApp
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record sent to the service; it stays Nothing, and is omitted from the XML, until
    ''' assigned.
    ''' </summary>
    Private aeCpPayAppField As AeCpPayAppType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Sub New()
        MyBase.New
        ' Sets only the facade value; facadeSpecified must still be set True for the attribute to
        ' appear.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order 0 makes the record the first child element of the payload.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPayApp() As AeCpPayAppType
        Get
            Return Me.aeCpPayAppField
        End Get
        Set
            Me.aeCpPayAppField = value
            Me.RaisePropertyChanged("aeCpPayApp")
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
    ''' Same Specified gating as in the other payloads: ignored as XML, read by the serializer to
    ''' decide on facade.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type for a pay application record, split into an attributes block and a details
''' block.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Neither block is created by a constructor, so both start Nothing and are left out of the XML
    ''' until set.
    ''' </summary>
    Private attributesField As AeCpPayAppTypeAttributes
    
    Private detailsField As AeCpPayAppTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Written before details because of Order 0; the schema sequence depends on this ordering.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPayAppTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes when serialized.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPayAppTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Every setter in this class routes through here, passing the property name as the change key.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Inline schema type listing the pay application fields; each of the twenty fields is an
''' AttributeType wrapper, dates and codes included.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like the other nineteen fields, this has no initializer, so it is Nothing unless assigned
    ''' and then absent from the XML.
    ''' </summary>
    Private payAppNoField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private capitalProgramField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private payAppDateField As AttributeType
    
    Private submittedDateField As AttributeType
    
    Private payAppRefNoField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private recordIdField As AttributeType
    
    Private referenceNumField As AttributeType
    
    Private datePayedField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' With no XmlElement attribute, the element name comes from the property name and no Order is
    ''' declared.
    ''' </summary>
    Public Property payAppNo() As AttributeType
        Get
            Return Me.payAppNoField
        End Get
        Set
            Me.payAppNoField = value
            Me.RaisePropertyChanged("payAppNo")
        End Set
    End Property
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    Public Property capitalProgram() As AttributeType
        Get
            Return Me.capitalProgramField
        End Get
        Set
            Me.capitalProgramField = value
            Me.RaisePropertyChanged("capitalProgram")
        End Set
    End Property
    
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
        End Set
    End Property
    
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as an AttributeType like the text fields; any date formatting lives in that type, not
    ''' here.
    ''' </summary>
    Public Property payAppDate() As AttributeType
        Get
            Return Me.payAppDateField
        End Get
        Set
            Me.payAppDateField = value
            Me.RaisePropertyChanged("payAppDate")
        End Set
    End Property
    
    Public Property submittedDate() As AttributeType
        Get
            Return Me.submittedDateField
        End Get
        Set
            Me.submittedDateField = value
            Me.RaisePropertyChanged("submittedDate")
        End Set
    End Property
    
    Public Property payAppRefNo() As AttributeType
        Get
            Return Me.payAppRefNoField
        End Get
        Set
            Me.payAppRefNoField = value
            Me.RaisePropertyChanged("payAppRefNo")
        End Set
    End Property
    
    Public Property currCode() As AttributeType
        Get
            Return Me.currCodeField
        End Get
        Set
            Me.currCodeField = value
            Me.RaisePropertyChanged("currCode")
        End Set
    End Property
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Property recordId() As AttributeType
        Get
            Return Me.recordIdField
        End Get
        Set
            Me.recordIdField = value
            Me.RaisePropertyChanged("recordId")
        End Set
    End Property
    
    Public Property referenceNum() As AttributeType
        Get
            Return Me.referenceNumField
        End Get
        Set
            Me.referenceNumField = value
            Me.RaisePropertyChanged("referenceNum")
        End Set
    End Property
    
    ''' <summary>
    ''' The property name is used as written, both as the element name and as the PropertyChanged
    ''' key.
    ''' </summary>
    Public Property datePayed() As AttributeType
        Get
            Return Me.datePayedField
        End Get
        Set
            Me.datePayedField = value
            Me.RaisePropertyChanged("datePayed")
        End Set
    End Property
    
    Public Property contractTermCode() As AttributeType
        Get
            Return Me.contractTermCodeField
        End Get
        Set
            Me.contractTermCodeField = value
            Me.RaisePropertyChanged("contractTermCode")
        End Set
    End Property
    
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Last field in the list; each setter, this one included, raises PropertyChanged with its own
    ''' name.
    ''' </summary>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Raises with Me as sender so bound views can tell which record changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
