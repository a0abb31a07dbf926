' Defines the request payload, message wrapper and client proxy for the insertAeSAdjE SOAP
' operation. A caller fills an insertAeSAdjE with an AeSAdjEType, can set facade together with
' facadeSpecified, and hands it to insertAeSAdjEPortTypeClient. The client wraps the payload in an
' insertAeSAdjERequest and sends it over the channel that ClientBase builds, either from
' configuration or from a binding and address. The reply arrives as updateAePPhsPredResponse. The
' synchronous method unwraps success from it, while the asynchronous one returns the whole
' response.
Option Strict On
Option Explicit On



''' <summary>
''' The XML type is anonymous, so the payload has no named schema type of its own. The serializer
''' writes aeSAdjE as its single child element and facade as an attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeSAdjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is the payload element. IsNullable keeps its default, so XmlSerializer leaves the
    ''' element out when this is Nothing.
    ''' </summary>
    Private aeSAdjEField As AeSAdjEType
    
    ''' <summary>
    ''' The FINANCE default is sent only when facadeSpecified is True. Otherwise the attribute
    ''' is left out of the XML.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.FINANCE
    
    ''' <summary>
    ''' This backs facadeSpecified. A Boolean starts False, so a new instance sends no facade
    ''' attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSAdjE() As AeSAdjEType
        Get
            Return Me.aeSAdjEField
        End Get
        Set
            ' The value is stored before the event is raised, so handlers that read aeSAdjE see
            ' the new value.
            Me.aeSAdjEField = value
            Me.RaisePropertyChanged("aeSAdjE")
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
    ''' This property is not serialized itself. XmlSerializer checks it to decide whether to
    ''' write facade, and assigning facade does not set it.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting this back to False drops the attribute from the XML, while facade keeps its
            ' stored value.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Fires on every set, with no check that the value changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is Me and the name is a literal string. Renaming a property without updating
        ' its string would break listeners that match on the name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' With IsWrapped False, the body holds the insertAeSAdjE element directly, with no extra wrapper
''' element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeSAdjERequest
    
    ''' <summary>
    ''' This is a public field rather than a property. It is the only body member, and Order 0
    ''' places it first.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeSAdjE As insertAeSAdjE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeSAdjE As insertAeSAdjE)
        MyBase.New
        Me.insertAeSAdjE = insertAeSAdjE
    End Sub
End Class

''' <summary>
''' ClientBase creates and owns the channel. The proxy also implements the port type, so its public
''' helpers can call through that interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeSAdjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeSAdjEPortType)
    Implements OnlineForms.MiviRa.insertAeSAdjEPortType
    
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
    ''' Builds the client entirely from code, without the endpoint configuration that the other
    ''' constructors read.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeSAdjEPortType_insertAeSAdjE(ByVal request As OnlineForms.MiviRa.insertAeSAdjERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeSAdjEPortType.insertAeSAdjE
        ' The channel serializes the request, sends it and deserializes the reply. Transport
        ' errors and faults are thrown from this call.
        Return MyBase.Channel.insertAeSAdjE(request)
    End Function
    
    ''' <summary>
    ''' Returns just success from the shared reply type. A SOAP fault from the service arrives
    ''' here as an exception.
    ''' </summary>
    Public Function insertAeSAdjE(ByVal insertAeSAdjE1 As OnlineForms.MiviRa.insertAeSAdjE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeSAdjERequest = New OnlineForms.MiviRa.insertAeSAdjERequest()
        inValue.insertAeSAdjE = insertAeSAdjE1
        ' Casting Me to the port type routes the call through the interface mapping to the
        ' forwarding function above, not to this public method of the same name.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeSAdjEPortType).insertAeSAdjE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeSAdjEPortType_insertAeSAdjEAsync(ByVal request As OnlineForms.MiviRa.insertAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeSAdjEPortType.insertAeSAdjEAsync
        ' Returns the channel's task without awaiting it. The caller gets the response, or any
        ' fault, by awaiting it.
        Return MyBase.Channel.insertAeSAdjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response task, not the unwrapped success.
    ''' </summary>
    Public Function insertAeSAdjEAsync(ByVal insertAeSAdjE As OnlineForms.MiviRa.insertAeSAdjE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeSAdjERequest = New OnlineForms.MiviRa.insertAeSAdjERequest()
        inValue.insertAeSAdjE = insertAeSAdjE
        Return CType(Me,OnlineForms.MiviRa.insertAeSAdjEPortType).insertAeSAdjEAsync(inValue)
    End Function
End Class
