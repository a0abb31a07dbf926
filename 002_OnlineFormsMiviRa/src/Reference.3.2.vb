' Supplies the payload, unwrapped message contract and WCF client for the insertAeCPrjConE
' operation. A caller puts an AeCPrjConEType into insertAeCPrjConE and passes it to
' insertAeCPrjConEPortTypeClient. The client places it in an insertAeCPrjConERequest and forwards
' it through its interface implementation to the ClientBase channel. The reply type is
' updateAePPhsPredResponse. The blocking call returns its success member, and the task-based call
' returns the response itself. Each payload property setter raises PropertyChanged after storing
' the value.
Option Strict On
Option Explicit On



''' <summary>
''' Because the type is anonymous, the element name comes from the enclosing message. aeCPrjConE
''' becomes the only child element, and facade becomes an attribute on the payload element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCPrjConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the payload element. Nothing checks it on assignment, and when it is Nothing the
    ''' serializer omits the element.
    ''' </summary>
    Private aeCPrjConEField As AeCPrjConEType
    
    ''' <summary>
    ''' The CONTRACT default reaches the service only when facadeSpecified is True. Otherwise no
    ''' facade attribute is written.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.CONTRACT
    
    ''' <summary>
    ''' Starts False, so a fresh payload carries no facade attribute until facadeSpecified is set.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCPrjConE() As AeCPrjConEType
        Get
            Return Me.aeCPrjConEField
        End Get
        Set
            ' Storing the value before the event is raised means a handler sees the updated
            ' aeCPrjConE.
            Me.aeCPrjConEField = value
            Me.RaisePropertyChanged("aeCPrjConE")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Changing facade alone has no effect on the XML while facadeSpecified is False.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer reads this flag to decide whether facade is emitted. It starts False and
    ''' is never set by the facade setter.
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
    ''' Raised on every assignment, whether or not the value changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no subscribers, RaiseEvent does nothing, so the setters also work on a payload that
        ' nobody observes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The contract is unwrapped, so the message body is the insertAeCPrjConE element itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeCPrjConERequest
    
    ''' <summary>
    ''' This single body member carries the payload. A Nothing here leaves the body with no payload
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCPrjConE As insertAeCPrjConE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeCPrjConE As insertAeCPrjConE)
        MyBase.New
        Me.insertAeCPrjConE = insertAeCPrjConE
    End Sub
End Class

''' <summary>
''' Every operation call goes through the channel that ClientBase opens and owns. Implementing the
''' port type lets the helper methods reach that channel through the interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCPrjConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeCPrjConEPortType)
    Implements OnlineForms.MiviRa.insertAeCPrjConEPortType
    
    ''' <summary>
    ''' Takes the endpoint from application configuration.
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
    ''' Uses a binding and address supplied in code instead of a named configuration entry.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeCPrjConEPortType_insertAeCPrjConE(ByVal request As OnlineForms.MiviRa.insertAeCPrjConERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeCPrjConEPortType.insertAeCPrjConE
        ' Hands the request to the channel, which serializes it, sends it and decodes the reply.
        ' Faults and transport failures are raised here as exceptions.
        Return MyBase.Channel.insertAeCPrjConE(request)
    End Function
    
    ''' <summary>
    ''' Returns only success from the shared reply type. Service faults surface as exceptions
    ''' rather than through this value.
    ''' </summary>
    Public Function insertAeCPrjConE(ByVal insertAeCPrjConE1 As OnlineForms.MiviRa.insertAeCPrjConE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeCPrjConERequest = New OnlineForms.MiviRa.insertAeCPrjConERequest()
        inValue.insertAeCPrjConE = insertAeCPrjConE1
        ' The interface cast sends the call to the forwarding function above through the interface
        ' mapping, rather than to this public method with the same name.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeCPrjConEPortType).insertAeCPrjConE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeCPrjConEPortType_insertAeCPrjConEAsync(ByVal request As OnlineForms.MiviRa.insertAeCPrjConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeCPrjConEPortType.insertAeCPrjConEAsync
        ' The task comes straight from the channel, unawaited, so completion and any fault are
        ' seen by the caller when it awaits.
        Return MyBase.Channel.insertAeCPrjConEAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields the full response. Callers read success themselves.
    ''' </summary>
    Public Function insertAeCPrjConEAsync(ByVal insertAeCPrjConE As OnlineForms.MiviRa.insertAeCPrjConE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeCPrjConERequest = New OnlineForms.MiviRa.insertAeCPrjConERequest()
        inValue.insertAeCPrjConE = insertAeCPrjConE
        ' Uses the same interface cast as the blocking path, this time reaching the task-based
        ' forwarding function.
        Return CType(Me,OnlineForms.MiviRa.insertAeCPrjConEPortType).insertAeCPrjConEAsync(inValue)
    End Function
End Class
