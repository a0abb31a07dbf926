
''' <summary>
''' Client proxies and message types for three remote operations: inserting a record from an
''' insertAeCpExtE payload, inserting a building-level UDF record, and approving a time card, plus
''' the request and key types for a report lookup. Each client method wraps its payload in a request
''' message and sends it through the channel that ClientBase manages. The synchronous methods return
''' only the success member of the response; the async methods return the whole response task.
''' Payload classes raise PropertyChanged on every set, and each facade attribute is serialized only
''' when its matching facadeSpecified flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCpExtEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeCpExtEPortType)
    Implements OnlineForms.MiviRa.insertAeCpExtEPortType
    
    ''' <summary>
    ''' Takes the endpoint for this contract from the application configuration, so the
    ''' configuration must supply one before any call is made.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, for when more than one endpoint serves
    ''' this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named configuration's binding and behaviors but sends to the given address instead
    ''' of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no configuration file. Binding and address must
    ''' match what the service expects.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract method. It passes the whole request message to the
    ''' channel that ClientBase creates from the chosen endpoint, and the other methods here route
    ''' through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCpExtEPortType_insertAeCpExtE(ByVal request As OnlineForms.MiviRa.insertAeCpExtERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeCpExtEPortType.insertAeCpExtE
        Return MyBase.Channel.insertAeCpExtE(request)
    End Function
    
    ''' <summary>
    ''' Convenience form: callers pass the bare payload, it is wrapped into an
    ''' insertAeCpExtERequest, and only the response's success part comes back.
    ''' </summary>
    Public Function insertAeCpExtE(ByVal insertAeCpExtE1 As OnlineForms.MiviRa.insertAeCpExtE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeCpExtERequest = New OnlineForms.MiviRa.insertAeCpExtERequest()
        inValue.insertAeCpExtE = insertAeCpExtE1
        ' The cast to the contract interface is needed because the implementing method above has a
        ' different public name. Calling through the interface reaches it, and so reaches the
        ' channel.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeCpExtEPortType).insertAeCpExtE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCpExtEPortType_insertAeCpExtEAsync(ByVal request As OnlineForms.MiviRa.insertAeCpExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeCpExtEPortType.insertAeCpExtEAsync
        Return MyBase.Channel.insertAeCpExtEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this returns the full response task, so callers read success
    ''' from the awaited result themselves.
    ''' </summary>
    Public Function insertAeCpExtEAsync(ByVal insertAeCpExtE As OnlineForms.MiviRa.insertAeCpExtE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeCpExtERequest = New OnlineForms.MiviRa.insertAeCpExtERequest()
        inValue.insertAeCpExtE = insertAeCpExtE
        ' Goes through the interface for the same reason as the synchronous call. The task
        ' completes when the channel receives the reply.
        Return CType(Me,OnlineForms.MiviRa.insertAeCpExtEPortType).insertAeCpExtEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the building UDF insert. AnonymousType means its element type is defined inline in
''' the schema, not as a named type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeSBldCUdf
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record body sent as the first and only child element.
    ''' </summary>
    Private aeSBldCUdfField As AeSBldCUdfType
    
    ''' <summary>
    ''' Defaults to UDF, but that default reaches the wire only if facadeSpecified is set to True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.UDF
    
    ''' <summary>
    ''' Starts False, so a freshly built payload sends no facade attribute even though facadeField
    ''' has a value. Set facadeSpecified to True to include it.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSBldCUdf() As AeSBldCUdfType
        Get
            Return Me.aeSBldCUdfField
        End Get
        Set
            Me.aeSBldCUdfField = value
            ' Notified after the store, so handlers that read the property see the new value.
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
    ''' Kept out of the XML itself by XmlIgnore. XmlSerializer pairs a member named facadeSpecified
    ''' with facade and checks it to decide whether to write the attribute.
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
    ''' When no handler is attached, RaiseEvent does nothing, so setters work on objects nobody
    ''' listens to.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by all setters; the name passed must match the property name exactly for bound
    ''' listeners to refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the UDF insert. With IsWrapped set to False, the payload element forms the
''' SOAP body directly, with no operation wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeSBldCUdfRequest
    
    ''' <summary>
    ''' Sole body member; Order 0 puts it first in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeSBldCUdf As OnlineForms.MiviRa.insertAeSBldCUdf
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets callers build the message and set its payload in one step. The client methods below use
    ''' the parameterless form and assign the field afterwards.
    ''' </summary>
    Public Sub New(ByVal insertAeSBldCUdf As OnlineForms.MiviRa.insertAeSBldCUdf)
        MyBase.New
        Me.insertAeSBldCUdf = insertAeSBldCUdf
    End Sub
End Class

''' <summary>
''' Client for the building UDF insert. It follows the same wrap, send and unwrap pattern as the
''' client above, but uses its own contract and request type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeSBldCUdfPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeSBldCUdfPortType)
    Implements OnlineForms.MiviRa.insertAeSBldCUdfPortType
    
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
    ''' Explicit contract implementation that forwards the request message to the ClientBase channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeSBldCUdfPortType_insertAeSBldCUdf(ByVal request As OnlineForms.MiviRa.insertAeSBldCUdfRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeSBldCUdfPortType.insertAeSBldCUdf
        Return MyBase.Channel.insertAeSBldCUdf(request)
    End Function
    
    ''' <summary>
    ''' Wraps the bare payload, sends it, and returns only the success part of the response.
    ''' </summary>
    Public Function insertAeSBldCUdf(ByVal insertAeSBldCUdf1 As OnlineForms.MiviRa.insertAeSBldCUdf) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeSBldCUdfRequest = New OnlineForms.MiviRa.insertAeSBldCUdfRequest()
        inValue.insertAeSBldCUdf = insertAeSBldCUdf1
        ' Cast to the contract interface so the call reaches the explicit implementation above,
        ' which has a different public name.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeSBldCUdfPortType).insertAeSBldCUdf(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeSBldCUdfPortType_insertAeSBldCUdfAsync(ByVal request As OnlineForms.MiviRa.insertAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeSBldCUdfPortType.insertAeSBldCUdfAsync
        Return MyBase.Channel.insertAeSBldCUdfAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response task; callers take success from the awaited result.
    ''' </summary>
    Public Function insertAeSBldCUdfAsync(ByVal insertAeSBldCUdf As OnlineForms.MiviRa.insertAeSBldCUdf) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeSBldCUdfRequest = New OnlineForms.MiviRa.insertAeSBldCUdfRequest()
        inValue.insertAeSBldCUdf = insertAeSBldCUdf
        Return CType(Me,OnlineForms.MiviRa.insertAeSBldCUdfPortType).insertAeSBldCUdfAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for approving a time card. It identifies the card by key only and carries a facade
''' attribute defaulting to WORKMGT.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class approveTimeCard
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key of the time card to approve, written as the first child element.
    ''' </summary>
    Private aePWkaEKeyField As AePWkaEKeyType
    
    ''' <summary>
    ''' WORKMGT is only sent when facadeSpecified is True; otherwise the attribute is left out.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' False until set, so callers must set facadeSpecified explicitly for the service to receive
    ''' WORKMGT.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaEKey() As AePWkaEKeyType
        Get
            Return Me.aePWkaEKeyField
        End Get
        Set
            Me.aePWkaEKeyField = value
            Me.RaisePropertyChanged("aePWkaEKey")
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
''' Time card key, shared by name as a named schema type in the service namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AePWkaEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as text rather than as a numeric type, so numbers outside the Long range, such as
    ''' "123456789012345678901", can still be carried unchanged.
    ''' </summary>
    Private transNoField As String
    
    ''' <summary>
    ''' DataType "integer" makes XmlSerializer write this string as an xs:integer attribute, so it
    ''' should hold only digits with an optional sign.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property transNo() As String
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for approving a time card. It is unwrapped, so the approveTimeCard element forms
''' the SOAP body itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class approveTimeCardRequest
    
    ''' <summary>
    ''' The single body member, in the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public approveTimeCard As OnlineForms.MiviRa.approveTimeCard
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the payload in one step; the client uses the parameterless form and then assigns the
    ''' field.
    ''' </summary>
    Public Sub New(ByVal approveTimeCard As OnlineForms.MiviRa.approveTimeCard)
        MyBase.New
        Me.approveTimeCard = approveTimeCard
    End Sub
End Class

''' <summary>
''' Client for time card approval, following the same pattern as the other two clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class approveTimeCardPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.approveTimeCardPortType)
    Implements OnlineForms.MiviRa.approveTimeCardPortType
    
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
    ''' Passes the request message straight to the channel; both the sync and async helpers below
    ''' depend on this path.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_approveTimeCardPortType_approveTimeCard(ByVal request As OnlineForms.MiviRa.approveTimeCardRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.approveTimeCardPortType.approveTimeCard
        Return MyBase.Channel.approveTimeCard(request)
    End Function
    
    ''' <summary>
    ''' Builds the request around the payload, calls through the contract interface, and returns the
    ''' success part of the reply.
    ''' </summary>
    Public Function approveTimeCard(ByVal approveTimeCard1 As OnlineForms.MiviRa.approveTimeCard) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.approveTimeCardRequest = New OnlineForms.MiviRa.approveTimeCardRequest()
        inValue.approveTimeCard = approveTimeCard1
        ' The interface cast reaches the explicitly implemented method, since its public name
        ' differs.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.approveTimeCardPortType).approveTimeCard(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_approveTimeCardPortType_approveTimeCardAsync(ByVal request As OnlineForms.MiviRa.approveTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.approveTimeCardPortType.approveTimeCardAsync
        Return MyBase.Channel.approveTimeCardAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the pending response rather than success alone, so callers unwrap it after awaiting.
    ''' </summary>
    Public Function approveTimeCardAsync(ByVal approveTimeCard As OnlineForms.MiviRa.approveTimeCard) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.approveTimeCardRequest = New OnlineForms.MiviRa.approveTimeCardRequest()
        inValue.approveTimeCard = approveTimeCard
        Return CType(Me,OnlineForms.MiviRa.approveTimeCardPortType).approveTimeCardAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for looking up a report by its key. Its facade defaults to REPORT and is sent only when
''' facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeReportByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Report key, written as the first child element.
    ''' </summary>
    Private aeReportKeyField As AeReportKeyType
    
    ''' <summary>
    ''' REPORT stays local unless facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.REPORT
    
    ''' <summary>
    ''' Default False, so the facade attribute is left out of new lookups until this flag is set.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeReportKey() As AeReportKeyType
        Get
            Return Me.aeReportKeyField
        End Get
        Set
            Me.aeReportKeyField = value
            Me.RaisePropertyChanged("aeReportKey")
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
''' Report key, with a single id attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeReportKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Text form of an xs:integer, so large ids keep every digit.
    ''' </summary>
    Private idField As String
    
    ''' <summary>
    ''' XmlSerializer writes this string as an integer-typed attribute, so non-numeric text does not
    ''' fit the schema.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Report record made of two parts, attributes and details, written as child elements in that
''' order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeReportType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First child element, with Order 0.
    ''' </summary>
    Private attributesField As AeReportTypeAttributes
    
    ''' <summary>
    ''' Second child element, with Order 1.
    ''' </summary>
    Private detailsField As AeReportTypeDetails
    
    ''' <summary>
    ''' With explicit Order values, XmlSerializer writes and expects attributes before details, and
    ''' the two orders must not be swapped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeReportTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Reading the XML back requires this element to come after attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeReportTypeDetails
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
    ''' Raised by both setters; property names must match exactly for binding to refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
