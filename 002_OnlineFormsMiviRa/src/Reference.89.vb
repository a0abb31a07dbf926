' Generated WCF client proxies and message contracts for two SOAP operations against the
' fmax-web-services namespace. A caller passes a payload object to a public wrapper method on a
' client. The wrapper packs it into an unwrapped request message, calls the interface
' implementation that forwards to the ClientBase channel, and returns one body member of the
' response. Synchronous wrappers unpack the result: insertAeIDisbE yields the success member of an
' updateAePPhsPredResponse, and templateAeIDisbE yields an AeIDisbEType. Async wrappers return the
' whole response message instead. The templateAeIDisbE payload carries an optional facade
' attribute whose presence on the wire is governed by a separate Specified flag.
Option Strict On
Option Explicit On



''' <summary>
''' Each instance owns one channel through ClientBase, so it should be closed or disposed after use;
''' the constructors only choose how the endpoint is resolved.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeIDisbEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeIDisbEPortType)
    Implements OnlineForms.MiviRa.insertAeIDisbEPortType
    
    ''' <summary>
    ''' Resolves the endpoint from application configuration by the contract type alone, so
    ''' configuration must supply exactly one matching client endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding and behaviors of the named configuration entry but replaces its address
    ''' with the given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the endpoint purely in code, so no configuration entry is needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface implementation that sends the request message over the channel; the public wrapper
    ''' below calls through here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeIDisbEPortType_insertAeIDisbE(ByVal request As OnlineForms.MiviRa.insertAeIDisbERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeIDisbEPortType.insertAeIDisbE
        Return MyBase.Channel.insertAeIDisbE(request)
    End Function
    
    ''' <summary>
    ''' Hides the message contract from callers: wraps the payload, sends it, and hands back only
    ''' the success body member of the reply.
    ''' </summary>
    Public Function insertAeIDisbE(ByVal insertAeIDisbE1 As OnlineForms.MiviRa.insertAeIDisbE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeIDisbERequest = New OnlineForms.MiviRa.insertAeIDisbERequest()
        inValue.insertAeIDisbE = insertAeIDisbE1
        ' The cast routes the call through the interface member, which is the one wired to the
        ' channel.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeIDisbEPortType).insertAeIDisbE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeIDisbEPortType_insertAeIDisbEAsync(ByVal request As OnlineForms.MiviRa.insertAeIDisbERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeIDisbEPortType.insertAeIDisbEAsync
        Return MyBase.Channel.insertAeIDisbEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the full response message, so callers must read
    ''' success from the awaited result themselves.
    ''' </summary>
    Public Function insertAeIDisbEAsync(ByVal insertAeIDisbE As OnlineForms.MiviRa.insertAeIDisbE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeIDisbERequest = New OnlineForms.MiviRa.insertAeIDisbERequest()
        inValue.insertAeIDisbE = insertAeIDisbE
        Return CType(Me,OnlineForms.MiviRa.insertAeIDisbEPortType).insertAeIDisbEAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload serialized as an anonymous XML type; its only data is the facade attribute, and
''' it notifies listeners on every property set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeIDisbE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as PURCHASING, but XmlSerializer emits the attribute only when facadeSpecified is
    ''' True; setting facade alone leaves the flag False and the attribute absent from the request.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING
    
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
    ''' Excluded from the XML itself and read by XmlSerializer to decide whether facade is written,
    ''' so set it True alongside any facade value that must be sent.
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
    ''' Setters call this unconditionally, so assigning the same value still raises PropertyChanged.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped contract: the payload element becomes the SOAP body directly, with no operation-named
''' wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIDisbERequest
    
    ''' <summary>
    ''' Sole body part at Order 0, serialized in the service namespace; leaving it Nothing sends a
    ''' request with no payload element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeIDisbE As templateAeIDisbE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeIDisbE As templateAeIDisbE)
        MyBase.New
        Me.templateAeIDisbE = templateAeIDisbE
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose single body element is deserialized into aeIDisbE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIDisbEResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeIDisbE As AeIDisbEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeIDisbE As AeIDisbEType)
        MyBase.New
        Me.aeIDisbE = aeIDisbE
    End Sub
End Class

''' <summary>
''' Same proxy pattern as the other client, for the templateAeIDisbE operation; it returns a
''' populated AeIDisbEType rather than a success flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeIDisbEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeIDisbEPortType)
    Implements OnlineForms.MiviRa.templateAeIDisbEPortType
    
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
    ''' Channel-forwarding implementation of the synchronous contract operation, used by the public
    ''' wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_templateAeIDisbEPortType_templateAeIDisbE(ByVal request As OnlineForms.MiviRa.templateAeIDisbERequest) As OnlineForms.MiviRa.templateAeIDisbEResponse Implements OnlineForms.MiviRa.templateAeIDisbEPortType.templateAeIDisbE
        Return MyBase.Channel.templateAeIDisbE(request)
    End Function
    
    ''' <summary>
    ''' Example path: a templateAeIDisbE with facadeSpecified True is wrapped, sent, and the reply's
    ''' aeIDisbE body member is returned.
    ''' </summary>
    Public Function templateAeIDisbE(ByVal templateAeIDisbE1 As OnlineForms.MiviRa.templateAeIDisbE) As OnlineForms.MiviRa.AeIDisbEType
        Dim inValue As OnlineForms.MiviRa.templateAeIDisbERequest = New OnlineForms.MiviRa.templateAeIDisbERequest()
        inValue.templateAeIDisbE = templateAeIDisbE1
        Dim retVal As OnlineForms.MiviRa.templateAeIDisbEResponse = CType(Me,OnlineForms.MiviRa.templateAeIDisbEPortType).templateAeIDisbE(inValue)
        ' If the reply body held no aeIDisbE element, this yields Nothing rather than throwing.
        Return retVal.aeIDisbE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_templateAeIDisbEPortType_templateAeIDisbEAsync(ByVal request As OnlineForms.MiviRa.templateAeIDisbERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIDisbEResponse) Implements OnlineForms.MiviRa.templateAeIDisbEPortType.templateAeIDisbEAsync
        Return MyBase.Channel.templateAeIDisbEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task for the full response message; callers read aeIDisbE from it after
    ''' awaiting.
    ''' </summary>
    Public Function templateAeIDisbEAsync(ByVal templateAeIDisbE As OnlineForms.MiviRa.templateAeIDisbE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIDisbEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeIDisbERequest = New OnlineForms.MiviRa.templateAeIDisbERequest()
        inValue.templateAeIDisbE = templateAeIDisbE
        Return CType(Me,OnlineForms.MiviRa.templateAeIDisbEPortType).templateAeIDisbEAsync(inValue)
    End Function
End Class
