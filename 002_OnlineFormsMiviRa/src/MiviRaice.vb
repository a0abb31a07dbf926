''' <summary>
''' Defines the request and response shapes and the client proxies for a SOAP service, built on WCF
''' (System.ServiceModel) and XmlSerializer. Payload classes hold the data of one call and raise
''' INotifyPropertyChanged on every property set. Request and response classes wrap one payload each
''' as the SOAP body. The client classes route each call through the matching port-type interface
''' onto the ClientBase channel. A caller fills a payload, passes it to a client's convenience
''' method, and that method wraps it in a request, sends it, and unwraps one member of the reply.
''' Payloads that carry a facade attribute set a default value in their constructor, but the
''' attribute only reaches the XML when its companion Specified flag is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompBudFyTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing stores for the six public properties below. XmlSerializer reads and writes the
    ''' public properties rather than these private fields, so a field only changes through its own
    ''' setter.
    ''' </summary>
    Private capitalProjectField As AttributeType

    Private componentIdField As AttributeType

    Private fiscalYearField As AttributeType

    Private planBudgetField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' Every setter in this class follows the same order: store the value, then raise
    ''' PropertyChanged with a literal name. The literal must match the property name for bound
    ''' listeners to react, so renaming a property means editing its string too.
    ''' </summary>
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            ' The event is raised after the assignment, so a handler that reads the property sees
            ' the new value. It is raised even when the same value is assigned again, because
            ' nothing compares old and new.
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property

    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property

    Public Property fiscalYear() As AttributeType
        Get
            Return Me.fiscalYearField
        End Get
        Set
            Me.fiscalYearField = value
            Me.RaisePropertyChanged("fiscalYear")
        End Set
    End Property

    ''' <summary>
    ''' The element and attribute names in the XML come from these property names, since no
    ''' XmlElement override is given.
    ''' </summary>
    Public Property planBudget() As AttributeType
        Get
            Return Me.planBudgetField
        End Get
        Set
            Me.planBudgetField = value
            Me.RaisePropertyChanged("planBudget")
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
    ''' Implements the interface event. When no handler is attached, RaiseEvent does nothing, so a
    ''' setter works the same with or without listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' The only place in this class that raises the event. It is Protected so a derived class can
    ''' signal its own properties. It builds a fresh argument object on each call and does not check
    ''' that the name belongs to a real property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, only the change-notification plumbing. An instance therefore
''' serializes as an empty element, and nothing ever calls RaisePropertyChanged here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompBudFyTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract with IsWrapped false: the single body member below is written directly into the
''' SOAP body, with no extra operation wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpPrjCompByDocumentRequest

    ''' <summary>
    ''' Order 0 makes this the first and only body part. Its namespace has to match the service's
    ''' schema, or the server will not recognise the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCpPrjCompByDocument As OnlineForms.MiviRa.findAeCpPrjCompByDocument

    ''' <summary>
    ''' WCF needs the parameterless constructor to create the object. It leaves the body member
    ''' Nothing until the caller sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal findAeCpPrjCompByDocument As OnlineForms.MiviRa.findAeCpPrjCompByDocument)
        MyBase.New
        Me.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument
    End Sub
End Class

''' <summary>
''' Reply contract for the find operation, also unwrapped: its one body member is the list element
''' itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpPrjCompByDocumentResponse

    ''' <summary>
    ''' Each array entry is serialized as an aeCpPrjComp element inside the list element. IsNullable
    ''' false means a Nothing entry is left out instead of being written as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0), System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjComp", IsNullable:=false)>  _
    Public aeCpPrjCompList() As AeCpPrjCompType

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal aeCpPrjCompList() As AeCpPrjCompType)
        MyBase.New
        Me.aeCpPrjCompList = aeCpPrjCompList
    End Sub
End Class

''' <summary>
''' Typed proxy for the find operation. ClientBase owns the channel, so each instance should be
''' closed or aborted by its user once the calls are done.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeCpPrjCompByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeCpPrjCompByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeCpPrjCompByDocumentPortType

    ''' <summary>
    ''' Uses the configuration file to resolve the endpoint for this contract. If the configuration
    ''' does not supply one, construction fails.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Picks a named endpoint from configuration. This is needed when several endpoints exist for
    ''' the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Keeps the binding from the named endpoint but replaces its address with the given string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Needs no configuration at all: both binding and address come from code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCpPrjCompByDocumentPortType_findAeCpPrjCompByDocument(ByVal request As OnlineForms.MiviRa.findAeCpPrjCompByDocumentRequest) As OnlineForms.MiviRa.findAeCpPrjCompByDocumentResponse Implements OnlineForms.MiviRa.findAeCpPrjCompByDocumentPortType.findAeCpPrjCompByDocument
        Return MyBase.Channel.findAeCpPrjCompByDocument(request)
    End Function

    ''' <summary>
    ''' Convenience form: it takes the bare payload, wraps it in a new request, makes a blocking
    ''' call, and returns only the list from the reply. For example, a payload passed in comes back
    ''' as the AeCpPrjCompType array carried in the response body.
    ''' </summary>
    Public Function findAeCpPrjCompByDocument(ByVal findAeCpPrjCompByDocument1 As OnlineForms.MiviRa.findAeCpPrjCompByDocument) As OnlineForms.MiviRa.AeCpPrjCompType()
        Dim inValue As OnlineForms.MiviRa.findAeCpPrjCompByDocumentRequest = New OnlineForms.MiviRa.findAeCpPrjCompByDocumentRequest()
        inValue.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument1
        ' Casting Me to the interface sends the call into the explicit implementation above, which
        ' is the only member that talks to the channel.
        Dim retVal As OnlineForms.MiviRa.findAeCpPrjCompByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeCpPrjCompByDocumentPortType).findAeCpPrjCompByDocument(inValue)
        ' Neither retVal nor its list is checked. If the deserialized reply carries no list, the
        ' caller receives Nothing, not an empty array.
        Return retVal.aeCpPrjCompList
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCpPrjCompByDocumentPortType_findAeCpPrjCompByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeCpPrjCompByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCpPrjCompByDocumentResponse) Implements OnlineForms.MiviRa.findAeCpPrjCompByDocumentPortType.findAeCpPrjCompByDocumentAsync
        Return MyBase.Channel.findAeCpPrjCompByDocumentAsync(request)
    End Function

    ''' <summary>
    ''' Unlike the blocking form, this returns a task of the whole response object. The caller reads
    ''' aeCpPrjCompList after awaiting.
    ''' </summary>
    Public Function findAeCpPrjCompByDocumentAsync(ByVal findAeCpPrjCompByDocument As OnlineForms.MiviRa.findAeCpPrjCompByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCpPrjCompByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeCpPrjCompByDocumentRequest = New OnlineForms.MiviRa.findAeCpPrjCompByDocumentRequest()
        inValue.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeCpPrjCompByDocumentPortType).findAeCpPrjCompByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the insert operation: one AeCConEType element plus a facade attribute that defaults
''' to CONTRACT.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private aeCConEField As AeCConEType

    Private facadeField As FacadeType

    ''' <summary>
    ''' Companion flag that XmlSerializer matches to facade by the name pattern. While it is False,
    ''' the facade attribute is omitted from the outgoing XML, whatever facade holds.
    ''' </summary>
    Private facadeFieldSpecified As Boolean

    Public Sub New()
        MyBase.New
        ' XmlSerializer calls this constructor before reading, so an incoming element without a
        ' facade attribute leaves the value at CONTRACT. On output, this default only appears when
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.CONTRACT
    End Sub

    ''' <summary>
    ''' Explicit element order 0. Once any member uses Order, XmlSerializer requires every element
    ''' member of the type to declare one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCConE() As AeCConEType
        Get
            Return Me.aeCConEField
        End Get
        Set
            Me.aeCConEField = value
            Me.RaisePropertyChanged("aeCConE")
        End Set
    End Property

    ''' <summary>
    ''' Serialized as an XML attribute on the payload element, not as a child element, using the
    ''' enum member's XML name.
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
    ''' XmlIgnore keeps the flag itself out of the XML. For example, a new instance has facade
    ''' CONTRACT and facadeSpecified False, so no attribute is written; after facadeSpecified is set
    ''' to True, the output carries facade with the CONTRACT value.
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
''' Unwrapped message contract that places the insert payload directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeCConERequest

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCConE As OnlineForms.MiviRa.insertAeCConE

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal insertAeCConE As OnlineForms.MiviRa.insertAeCConE)
        MyBase.New
        Me.insertAeCConE = insertAeCConE
    End Sub
End Class

''' <summary>
''' Typed proxy for the insert operation. It is built the same way as the find client, and all five
''' constructors only choose how ClientBase finds binding and address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeCConEPortType)
    Implements OnlineForms.MiviRa.insertAeCConEPortType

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
    Public Function MiviRa_insertAeCConEPortType_insertAeCConE(ByVal request As OnlineForms.MiviRa.insertAeCConERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeCConEPortType.insertAeCConE
        Return MyBase.Channel.insertAeCConE(request)
    End Function

    ''' <summary>
    ''' Blocking form: it wraps the payload, calls through the interface, and returns just the
    ''' success value from the reply.
    ''' </summary>
    Public Function insertAeCConE(ByVal insertAeCConE1 As OnlineForms.MiviRa.insertAeCConE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeCConERequest = New OnlineForms.MiviRa.insertAeCConERequest()
        inValue.insertAeCConE = insertAeCConE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeCConEPortType).insertAeCConE(inValue)
        ' No check on retVal is made here, so a missing reply object would raise
        ' NullReferenceException at this line.
        Return retVal.success
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCConEPortType_insertAeCConEAsync(ByVal request As OnlineForms.MiviRa.insertAeCConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeCConEPortType.insertAeCConEAsync
        Return MyBase.Channel.insertAeCConEAsync(request)
    End Function

    ''' <summary>
    ''' Returns the task of the full response, so the caller reads success itself after awaiting.
    ''' </summary>
    Public Function insertAeCConEAsync(ByVal insertAeCConE As OnlineForms.MiviRa.insertAeCConE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeCConERequest = New OnlineForms.MiviRa.insertAeCConERequest()
        inValue.insertAeCConE = insertAeCConE
        Return CType(Me,OnlineForms.MiviRa.insertAeCConEPortType).insertAeCConEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the template request, made only of a facade attribute that defaults to CONTRACT.
''' With facadeSpecified False it serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCPrjConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private facadeField As FacadeType

    Private facadeFieldSpecified As Boolean

    Public Sub New()
        MyBase.New
        ' This default matters only on input, or on output once facadeSpecified is set to True.
        Me.facadeField = FacadeType.CONTRACT
    End Sub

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
    ''' Same Specified pattern as the insert payload: this flag alone decides whether facade is
    ''' written.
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
''' Unwrapped request contract carrying the template payload as its single body part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCPrjConERequest

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCPrjConE As OnlineForms.MiviRa.templateAeCPrjConE

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal templateAeCPrjConE As OnlineForms.MiviRa.templateAeCPrjConE)
        MyBase.New
        Me.templateAeCPrjConE = templateAeCPrjConE
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose only body member is the AeCPrjConEType element returned by the service.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCPrjConEResponse

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCPrjConE As AeCPrjConEType

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal aeCPrjConE As AeCPrjConEType)
        MyBase.New
        Me.aeCPrjConE = aeCPrjConE
    End Sub
End Class

''' <summary>
''' Typed proxy for the template operation. The service returns an AeCPrjConEType instance built
''' from the request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeCPrjConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeCPrjConEPortType)
    Implements OnlineForms.MiviRa.templateAeCPrjConEPortType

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
    Public Function MiviRa_templateAeCPrjConEPortType_templateAeCPrjConE(ByVal request As OnlineForms.MiviRa.templateAeCPrjConERequest) As OnlineForms.MiviRa.templateAeCPrjConEResponse Implements OnlineForms.MiviRa.templateAeCPrjConEPortType.templateAeCPrjConE
        Return MyBase.Channel.templateAeCPrjConE(request)
    End Function

    ''' <summary>
    ''' Blocking form: it sends a request holding the given payload and returns only aeCPrjConE from
    ''' the reply, which is Nothing if the element was absent.
    ''' </summary>
    Public Function templateAeCPrjConE(ByVal templateAeCPrjConE1 As OnlineForms.MiviRa.templateAeCPrjConE) As OnlineForms.MiviRa.AeCPrjConEType
        Dim inValue As OnlineForms.MiviRa.templateAeCPrjConERequest = New OnlineForms.MiviRa.templateAeCPrjConERequest()
        inValue.templateAeCPrjConE = templateAeCPrjConE1
        Dim retVal As OnlineForms.MiviRa.templateAeCPrjConEResponse = CType(Me,OnlineForms.MiviRa.templateAeCPrjConEPortType).templateAeCPrjConE(inValue)
        Return retVal.aeCPrjConE
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeCPrjConEPortType_templateAeCPrjConEAsync(ByVal request As OnlineForms.MiviRa.templateAeCPrjConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCPrjConEResponse) Implements OnlineForms.MiviRa.templateAeCPrjConEPortType.templateAeCPrjConEAsync
        Return MyBase.Channel.templateAeCPrjConEAsync(request)
    End Function

    ''' <summary>
    ''' Async form: it returns the task of the whole response. Unwrapping aeCPrjConE is left to the
    ''' caller.
    ''' </summary>
    Public Function templateAeCPrjConEAsync(ByVal templateAeCPrjConE As OnlineForms.MiviRa.templateAeCPrjConE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCPrjConEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeCPrjConERequest = New OnlineForms.MiviRa.templateAeCPrjConERequest()
        inValue.templateAeCPrjConE = templateAeCPrjConE
        Return CType(Me,OnlineForms.MiviRa.templateAeCPrjConEPortType).templateAeCPrjConEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the update operation: one AeSFndApiType element plus a facade attribute that
''' defaults to FINANCE instead of CONTRACT.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeSFndApi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private aeSFndApiField As AeSFndApiType

    Private facadeField As FacadeType

    Private facadeFieldSpecified As Boolean

    Public Sub New()
        MyBase.New
        ' FINANCE is the value read back when incoming XML omits the attribute. Outgoing XML
        ' includes it only when facadeSpecified is True.
        Me.facadeField = FacadeType.FINANCE
    End Sub

    ''' <summary>
    ''' Order 0 places the AeSFndApiType element first in the payload's content.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFndApi() As AeSFndApiType
        Get
            Return Me.aeSFndApiField
        End Get
        Set
            Me.aeSFndApiField = value
            Me.RaisePropertyChanged("aeSFndApi")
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
    ''' Without setting this to True, the service never sees the FINANCE default that the
    ''' constructor assigned.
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
''' Unwrapped request contract holding the update payload directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeSFndApiRequest

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSFndApi As OnlineForms.MiviRa.updateAeSFndApi

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal updateAeSFndApi As OnlineForms.MiviRa.updateAeSFndApi)
        MyBase.New
        Me.updateAeSFndApi = updateAeSFndApi
    End Sub
End Class

''' <summary>
''' Typed proxy for the update operation, using the same constructor set and dispatch path as the
''' other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSFndApiPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeSFndApiPortType)
    Implements OnlineForms.MiviRa.updateAeSFndApiPortType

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
    Public Function MiviRa_updateAeSFndApiPortType_updateAeSFndApi(ByVal request As OnlineForms.MiviRa.updateAeSFndApiRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeSFndApiPortType.updateAeSFndApi
        Return MyBase.Channel.updateAeSFndApi(request)
    End Function

    ''' <summary>
    ''' Blocking form that returns only the success member. An exception from the channel propagates
    ''' to the caller unchanged.
    ''' </summary>
    Public Function updateAeSFndApi(ByVal updateAeSFndApi1 As OnlineForms.MiviRa.updateAeSFndApi) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeSFndApiRequest = New OnlineForms.MiviRa.updateAeSFndApiRequest()
        inValue.updateAeSFndApi = updateAeSFndApi1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeSFndApiPortType).updateAeSFndApi(inValue)
        Return retVal.success
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSFndApiPortType_updateAeSFndApiAsync(ByVal request As OnlineForms.MiviRa.updateAeSFndApiRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeSFndApiPortType.updateAeSFndApiAsync
        Return MyBase.Channel.updateAeSFndApiAsync(request)
    End Function

    ''' <summary>
    ''' Returns the task of the full response instead of success alone.
    ''' </summary>
    Public Function updateAeSFndApiAsync(ByVal updateAeSFndApi As OnlineForms.MiviRa.updateAeSFndApi) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeSFndApiRequest = New OnlineForms.MiviRa.updateAeSFndApiRequest()
        inValue.updateAeSFndApi = updateAeSFndApi
        Return CType(Me,OnlineForms.MiviRa.updateAeSFndApiPortType).updateAeSFndApiAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the second template request, made only of a facade attribute that defaults to
''' PURCHASING.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeIRecE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private facadeField As FacadeType

    Private facadeFieldSpecified As Boolean

    Public Sub New()
        MyBase.New
        ' The PURCHASING default is sent only if the caller also sets facadeSpecified to True.
        ' Otherwise the element goes out with no attribute.
        Me.facadeField = FacadeType.PURCHASING
    End Sub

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

    ''' <summary>
    ''' Raises the event for the two facade properties. With no subscribers it has no effect.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
