' Defines the XML payload types and WCF client proxies for two remote operations,
' findWoCostDocumentByDocument and adjustTimeCard, plus the payload for a property-profile
' document lookup. Each data class keeps its state in private backing fields and raises
' PropertyChanged from every setter, so the same objects can feed data binding while XmlSerializer
' reads and writes their public properties. A caller builds a payload and passes it to a client's
' public method. That method wraps the payload in an unwrapped message-contract request and sends
' it through the ClientBase channel. The synchronous methods return one member of the response,
' while the async methods return the whole response task. Each payload's constructor gives facade
' a default, but that attribute reaches the XML only when its paired Specified flag is set.
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Holds one set of cost figures as separate slots: est, enc, unallocExp, allocExp, actual and
''' billed, each split into Labor, Material, Equipment, Contract and Total, plus proposal, sortCode
''' and Hours for est and actual. The class only stores these values and does no arithmetic between
''' them. AnonymousType:=true makes the schema describe it inline inside its parent element rather
''' than as a named type.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AimPhaseCostDTOTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every member is an AttributeType reference and starts as Nothing; XmlSerializer omits a
    ''' Nothing member from the output instead of writing an empty element.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private estLaborField As AttributeType
    
    Private estMaterialField As AttributeType
    
    Private estEquipmentField As AttributeType
    
    Private estContractField As AttributeType
    
    Private estTotalField As AttributeType
    
    Private estHoursField As AttributeType
    
    Private encLaborField As AttributeType
    
    Private encMaterialField As AttributeType
    
    Private encEquipmentField As AttributeType
    
    Private encContractField As AttributeType
    
    Private encTotalField As AttributeType
    
    Private unallocExpLaborField As AttributeType
    
    Private unallocExpMaterialField As AttributeType
    
    Private unallocExpEquipmentField As AttributeType
    
    Private unallocExpContractField As AttributeType
    
    Private unallocExpTotalField As AttributeType
    
    Private allocExpLaborField As AttributeType
    
    Private allocExpMaterialField As AttributeType
    
    Private allocExpEquipmentField As AttributeType
    
    Private allocExpContractField As AttributeType
    
    Private allocExpTotalField As AttributeType
    
    Private actualLaborField As AttributeType
    
    Private actualMaterialField As AttributeType
    
    Private actualEquipmentField As AttributeType
    
    Private actualContractField As AttributeType
    
    Private actualTotalField As AttributeType
    
    Private actualHoursField As AttributeType
    
    Private billedLaborField As AttributeType
    
    Private billedMaterialField As AttributeType
    
    Private billedEquipmentField As AttributeType
    
    Private billedContractField As AttributeType
    
    Private billedTotalField As AttributeType
    
    ''' <summary>
    ''' Every property here follows one pattern: the getter returns the backing field, and the
    ''' setter stores the value and then raises PropertyChanged unconditionally. Assigning the same
    ''' value twice therefore notifies listeners twice.
    ''' </summary>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            ' The literal must match the property name exactly, because listeners such as binding
            ' engines compare it with property names; renaming the property without changing this
            ' string silently stops updates reaching them.
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    Public Property estLabor() As AttributeType
        Get
            Return Me.estLaborField
        End Get
        Set
            Me.estLaborField = value
            Me.RaisePropertyChanged("estLabor")
        End Set
    End Property
    
    Public Property estMaterial() As AttributeType
        Get
            Return Me.estMaterialField
        End Get
        Set
            Me.estMaterialField = value
            Me.RaisePropertyChanged("estMaterial")
        End Set
    End Property
    
    Public Property estEquipment() As AttributeType
        Get
            Return Me.estEquipmentField
        End Get
        Set
            Me.estEquipmentField = value
            Me.RaisePropertyChanged("estEquipment")
        End Set
    End Property
    
    Public Property estContract() As AttributeType
        Get
            Return Me.estContractField
        End Get
        Set
            Me.estContractField = value
            Me.RaisePropertyChanged("estContract")
        End Set
    End Property
    
    ''' <summary>
    ''' estTotal is stored on its own. Nothing sums estLabor through estContract into it, so a
    ''' caller who changes a part must also set the total if the two are to agree; the same holds
    ''' for every other Total slot.
    ''' </summary>
    Public Property estTotal() As AttributeType
        Get
            Return Me.estTotalField
        End Get
        Set
            Me.estTotalField = value
            Me.RaisePropertyChanged("estTotal")
        End Set
    End Property
    
    Public Property estHours() As AttributeType
        Get
            Return Me.estHoursField
        End Get
        Set
            Me.estHoursField = value
            Me.RaisePropertyChanged("estHours")
        End Set
    End Property
    
    ''' <summary>
    ''' The same field, property and name-string trio repeats for each group. Adding a figure means
    ''' adding all three together, or the new value will either not serialize or not notify.
    ''' </summary>
    Public Property encLabor() As AttributeType
        Get
            Return Me.encLaborField
        End Get
        Set
            Me.encLaborField = value
            Me.RaisePropertyChanged("encLabor")
        End Set
    End Property
    
    Public Property encMaterial() As AttributeType
        Get
            Return Me.encMaterialField
        End Get
        Set
            Me.encMaterialField = value
            Me.RaisePropertyChanged("encMaterial")
        End Set
    End Property
    
    Public Property encEquipment() As AttributeType
        Get
            Return Me.encEquipmentField
        End Get
        Set
            Me.encEquipmentField = value
            Me.RaisePropertyChanged("encEquipment")
        End Set
    End Property
    
    Public Property encContract() As AttributeType
        Get
            Return Me.encContractField
        End Get
        Set
            Me.encContractField = value
            Me.RaisePropertyChanged("encContract")
        End Set
    End Property
    
    Public Property encTotal() As AttributeType
        Get
            Return Me.encTotalField
        End Get
        Set
            Me.encTotalField = value
            Me.RaisePropertyChanged("encTotal")
        End Set
    End Property
    
    Public Property unallocExpLabor() As AttributeType
        Get
            Return Me.unallocExpLaborField
        End Get
        Set
            Me.unallocExpLaborField = value
            Me.RaisePropertyChanged("unallocExpLabor")
        End Set
    End Property
    
    Public Property unallocExpMaterial() As AttributeType
        Get
            Return Me.unallocExpMaterialField
        End Get
        Set
            Me.unallocExpMaterialField = value
            Me.RaisePropertyChanged("unallocExpMaterial")
        End Set
    End Property
    
    Public Property unallocExpEquipment() As AttributeType
        Get
            Return Me.unallocExpEquipmentField
        End Get
        Set
            Me.unallocExpEquipmentField = value
            Me.RaisePropertyChanged("unallocExpEquipment")
        End Set
    End Property
    
    Public Property unallocExpContract() As AttributeType
        Get
            Return Me.unallocExpContractField
        End Get
        Set
            Me.unallocExpContractField = value
            Me.RaisePropertyChanged("unallocExpContract")
        End Set
    End Property
    
    Public Property unallocExpTotal() As AttributeType
        Get
            Return Me.unallocExpTotalField
        End Get
        Set
            Me.unallocExpTotalField = value
            Me.RaisePropertyChanged("unallocExpTotal")
        End Set
    End Property
    
    Public Property allocExpLabor() As AttributeType
        Get
            Return Me.allocExpLaborField
        End Get
        Set
            Me.allocExpLaborField = value
            Me.RaisePropertyChanged("allocExpLabor")
        End Set
    End Property
    
    Public Property allocExpMaterial() As AttributeType
        Get
            Return Me.allocExpMaterialField
        End Get
        Set
            Me.allocExpMaterialField = value
            Me.RaisePropertyChanged("allocExpMaterial")
        End Set
    End Property
    
    Public Property allocExpEquipment() As AttributeType
        Get
            Return Me.allocExpEquipmentField
        End Get
        Set
            Me.allocExpEquipmentField = value
            Me.RaisePropertyChanged("allocExpEquipment")
        End Set
    End Property
    
    Public Property allocExpContract() As AttributeType
        Get
            Return Me.allocExpContractField
        End Get
        Set
            Me.allocExpContractField = value
            Me.RaisePropertyChanged("allocExpContract")
        End Set
    End Property
    
    Public Property allocExpTotal() As AttributeType
        Get
            Return Me.allocExpTotalField
        End Get
        Set
            Me.allocExpTotalField = value
            Me.RaisePropertyChanged("allocExpTotal")
        End Set
    End Property
    
    Public Property actualLabor() As AttributeType
        Get
            Return Me.actualLaborField
        End Get
        Set
            Me.actualLaborField = value
            Me.RaisePropertyChanged("actualLabor")
        End Set
    End Property
    
    Public Property actualMaterial() As AttributeType
        Get
            Return Me.actualMaterialField
        End Get
        Set
            Me.actualMaterialField = value
            Me.RaisePropertyChanged("actualMaterial")
        End Set
    End Property
    
    Public Property actualEquipment() As AttributeType
        Get
            Return Me.actualEquipmentField
        End Get
        Set
            Me.actualEquipmentField = value
            Me.RaisePropertyChanged("actualEquipment")
        End Set
    End Property
    
    Public Property actualContract() As AttributeType
        Get
            Return Me.actualContractField
        End Get
        Set
            Me.actualContractField = value
            Me.RaisePropertyChanged("actualContract")
        End Set
    End Property
    
    Public Property actualTotal() As AttributeType
        Get
            Return Me.actualTotalField
        End Get
        Set
            Me.actualTotalField = value
            Me.RaisePropertyChanged("actualTotal")
        End Set
    End Property
    
    ''' <summary>
    ''' Only the est and actual groups carry an Hours slot; the other groups stop at Total.
    ''' </summary>
    Public Property actualHours() As AttributeType
        Get
            Return Me.actualHoursField
        End Get
        Set
            Me.actualHoursField = value
            Me.RaisePropertyChanged("actualHours")
        End Set
    End Property
    
    Public Property billedLabor() As AttributeType
        Get
            Return Me.billedLaborField
        End Get
        Set
            Me.billedLaborField = value
            Me.RaisePropertyChanged("billedLabor")
        End Set
    End Property
    
    Public Property billedMaterial() As AttributeType
        Get
            Return Me.billedMaterialField
        End Get
        Set
            Me.billedMaterialField = value
            Me.RaisePropertyChanged("billedMaterial")
        End Set
    End Property
    
    Public Property billedEquipment() As AttributeType
        Get
            Return Me.billedEquipmentField
        End Get
        Set
            Me.billedEquipmentField = value
            Me.RaisePropertyChanged("billedEquipment")
        End Set
    End Property
    
    Public Property billedContract() As AttributeType
        Get
            Return Me.billedContractField
        End Get
        Set
            Me.billedContractField = value
            Me.RaisePropertyChanged("billedContract")
        End Set
    End Property
    
    Public Property billedTotal() As AttributeType
        Get
            Return Me.billedTotalField
        End Get
        Set
            Me.billedTotalField = value
            Me.RaisePropertyChanged("billedTotal")
        End Set
    End Property
    
    ''' <summary>
    ''' VB creates the backing delegate for this event, and it stays Nothing until a handler is
    ''' attached.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters run without cost during
        ' deserialization. Handlers run synchronously inside the setter, so an exception thrown by
        ' a handler propagates out of the property assignment.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so XmlSerializer writes it as an empty element and skips any child
''' content it meets when reading. It keeps only the change-notification plumbing.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AimPhaseCostDTOTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the findWoCostDocumentByDocument call. With IsWrapped:=false, WCF puts the
''' single body member directly into the SOAP body with no wrapper element, so the payload's own
''' element becomes the body content.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findWoCostDocumentByDocumentRequest
    
    ''' <summary>
    ''' Order:=0 makes this the first and only body part. Its namespace must match the one the
    ''' service expects, or the server will not recognize the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findWoCostDocumentByDocument As OnlineForms.MiviRa.findWoCostDocumentByDocument
    
    ''' <summary>
    ''' Leaves the payload as Nothing, so a caller using this constructor must assign the field
    ''' before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload reference as is, so later changes to that object still show up if
    ''' the request is sent afterwards.
    ''' </summary>
    Public Sub New(ByVal findWoCostDocumentByDocument As OnlineForms.MiviRa.findWoCostDocumentByDocument)
        MyBase.New
        Me.findWoCostDocumentByDocument = findWoCostDocumentByDocument
    End Sub
End Class

''' <summary>
''' Typed proxy whose ClientBase owns the channel. It exposes the contract twice: as interface
''' members that pass the message contract straight through, and as public members that take the
''' bare payload. As an ICommunicationObject it should be closed or aborted when no longer needed.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findWoCostDocumentByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findWoCostDocumentByDocumentPortType)
    Implements OnlineForms.MiviRa.findWoCostDocumentByDocumentPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for this contract in the application's configuration;
    ''' ClientBase throws if it cannot pick exactly one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration and takes its binding and address from
    ''' there.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding from the named configuration entry but replaces its address with the given
    ''' URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no configuration lookup, from the supplied binding
    ''' and address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the contract member under a different name, so it is normally reached through the
    ''' interface. It forwards the full request to Channel, which ClientBase creates on first
    ''' access.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findWoCostDocumentByDocumentPortType_findWoCostDocumentByDocument(ByVal request As OnlineForms.MiviRa.findWoCostDocumentByDocumentRequest) As OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentResponse Implements OnlineForms.MiviRa.findWoCostDocumentByDocumentPortType.findWoCostDocumentByDocument
        ' Errors from the exchange, such as SOAP faults or communication failures, surface here as
        ' exceptions thrown by the channel call.
        Return MyBase.Channel.findWoCostDocumentByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the bare payload in a new request, sends it through the interface member above and
    ''' returns only the response's aePProEList. For example, passing payload p builds request r
    ''' with r.findWoCostDocumentByDocument = p, so p's element forms the SOAP body.
    ''' </summary>
    Public Function findWoCostDocumentByDocument(ByVal findWoCostDocumentByDocument1 As OnlineForms.MiviRa.findWoCostDocumentByDocument) As OnlineForms.MiviRa.AePProEType()
        Dim inValue As OnlineForms.MiviRa.findWoCostDocumentByDocumentRequest = New OnlineForms.MiviRa.findWoCostDocumentByDocumentRequest()
        inValue.findWoCostDocumentByDocument = findWoCostDocumentByDocument1
        ' The cast to the port type is needed because the implementing method carries another
        ' name; calling through the interface dispatches to it.
        Dim retVal As OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentResponse = CType(Me,OnlineForms.MiviRa.findWoCostDocumentByDocumentPortType).findWoCostDocumentByDocument(inValue)
        ' Only this array is handed back; the async form returns the whole response object
        ' instead.
        Return retVal.aePProEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findWoCostDocumentByDocumentPortType_findWoCostDocumentByDocumentAsync(ByVal request As OnlineForms.MiviRa.findWoCostDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentResponse) Implements OnlineForms.MiviRa.findWoCostDocumentByDocumentPortType.findWoCostDocumentByDocumentAsync
        ' Returns the channel's task directly without awaiting it, so the caller decides when and
        ' where to await.
        Return MyBase.Channel.findWoCostDocumentByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload the same way as the synchronous form, but returns a task of the full
    ''' response, so the caller must read aePProEList itself after awaiting.
    ''' </summary>
    Public Function findWoCostDocumentByDocumentAsync(ByVal findWoCostDocumentByDocument As OnlineForms.MiviRa.findWoCostDocumentByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findWoCostDocumentByDocumentRequest = New OnlineForms.MiviRa.findWoCostDocumentByDocumentRequest()
        inValue.findWoCostDocumentByDocument = findWoCostDocumentByDocument
        Return CType(Me,OnlineForms.MiviRa.findWoCostDocumentByDocumentPortType).findWoCostDocumentByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the adjustTimeCard operation: one aePWkaE element plus an optional facade XML
''' attribute.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class adjustTimeCard
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as the first child element (Order:=0); when it is Nothing, no element is emitted.
    ''' </summary>
    Private aePWkaEField As AePWkaEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backing store for facadeSpecified; it starts as False, which keeps facade out of the XML by
    ''' default.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Gives facade a default value, but facadeSpecified still starts as False. For example,
        ' New adjustTimeCard() has facade = WORKMGT and facadeSpecified = False, so the serialized
        ' XML has no facade attribute until the caller sets facadeSpecified = True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaE() As AePWkaEType
        Get
            Return Me.aePWkaEField
        End Get
        Set
            Me.aePWkaEField = value
            Me.RaisePropertyChanged("aePWkaE")
        End Set
    End Property
    
    '''<summary>
    '''web services facade.
    '''</summary>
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer reads it to decide whether to
    ''' write facade, and on deserialization sets it True when the attribute is present.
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
''' Unwrapped message contract for adjustTimeCard; as with the other request class, the payload
''' element sits directly in the SOAP body.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class adjustTimeCardRequest
    
    '''<summary>
    '''adjustTimeCard
    '''</summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public adjustTimeCard As OnlineForms.MiviRa.adjustTimeCard
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the given payload, not a copy of it.
    ''' </summary>
    Public Sub New(ByVal adjustTimeCard As OnlineForms.MiviRa.adjustTimeCard)
        MyBase.New
        Me.adjustTimeCard = adjustTimeCard
    End Sub
End Class

''' <summary>
''' Proxy for the adjustTimeCard contract, built the same way as the other client: configuration- or
''' binding-based constructors, interface members that forward the request, and public members that
''' take the bare payload.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class adjustTimeCardPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.adjustTimeCardPortType)
    Implements OnlineForms.MiviRa.adjustTimeCardPortType
    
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
    Public Function MiviRa_adjustTimeCardPortType_adjustTimeCard(ByVal request As OnlineForms.MiviRa.adjustTimeCardRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.adjustTimeCardPortType.adjustTimeCard
        ' Forwards the request unchanged to the lazily created channel; faults and communication
        ' errors come back as exceptions.
        Return MyBase.Channel.adjustTimeCard(request)
    End Function
    
    '''<summary>
    '''adjustTimeCard
    '''</summary>
    Public Function adjustTimeCard(ByVal adjustTimeCard1 As OnlineForms.MiviRa.adjustTimeCard) As OnlineForms.MiviRa.success
        ' Builds the request around the payload, sends it through the interface member and returns
        ' only the response's success member.
        Dim inValue As OnlineForms.MiviRa.adjustTimeCardRequest = New OnlineForms.MiviRa.adjustTimeCardRequest()
        inValue.adjustTimeCard = adjustTimeCard1
        ' The interface cast reaches the differently named implementing method above.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.adjustTimeCardPortType).adjustTimeCard(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_adjustTimeCardPortType_adjustTimeCardAsync(ByVal request As OnlineForms.MiviRa.adjustTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.adjustTimeCardPortType.adjustTimeCardAsync
        ' Returns the channel's task without awaiting it.
        Return MyBase.Channel.adjustTimeCardAsync(request)
    End Function
    
    '''<summary>
    '''adjustTimeCard
    '''</summary>
    Public Function adjustTimeCardAsync(ByVal adjustTimeCard As OnlineForms.MiviRa.adjustTimeCard) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        ' Unlike the synchronous form, this hands back the whole response task, so callers read
        ' success after awaiting.
        Dim inValue As OnlineForms.MiviRa.adjustTimeCardRequest = New OnlineForms.MiviRa.adjustTimeCardRequest()
        inValue.adjustTimeCard = adjustTimeCard
        Return CType(Me,OnlineForms.MiviRa.adjustTimeCardPortType).adjustTimeCardAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for a property-profile lookup: a document element, an optional list of sort entries and
''' an optional facade attribute. Its XML child order is fixed by the Order values.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findPropertyProfileDocumentByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private propertyProfileDocumentField As PropertyProfileDocumentType
    
    ''' <summary>
    ''' Starts as Nothing; with a Nothing array, no list element is written at all.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults facade to DOCUMENT, but as with adjustTimeCard, it is serialized only after
        ' facadeSpecified is set to True.
        Me.facadeField = FacadeType.DOCUMENT
    End Sub
    
    '''<summary>
    '''Document model
    '''</summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property propertyProfileDocument() As PropertyProfileDocumentType
        Get
            Return Me.propertyProfileDocumentField
        End Get
        Set
            Me.propertyProfileDocumentField = value
            Me.RaisePropertyChanged("propertyProfileDocument")
        End Set
    End Property
    
    ''' <summary>
    ''' Serializes as a list element that follows propertyProfileDocument and holds one sortOrder
    ''' element per item. For example, two items give a list element with two sortOrder children.
    ''' Because IsNullable:=false, a Nothing item is skipped instead of being written as a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<summary>
    '''web services facade.
    '''</summary>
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
    ''' Controls whether facade is written, as described for adjustTimeCard; XmlSerializer sets it
    ''' on read when the attribute appears.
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

'''<summary>
'''Document model
'''</summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PropertyProfileDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wraps the document's single components child; when it is Nothing, the element is omitted and
    ''' the document serializes empty.
    ''' </summary>
    Private componentsField As PropertyProfileDocumentTypeComponents
    
    ''' <summary>
    ''' Order:=0 fixes components as the first child element. Unlike the anonymous payload types,
    ''' this class is a named schema type in the service namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property components() As PropertyProfileDocumentTypeComponents
        Get
            Return Me.componentsField
        End Get
        Set
            Me.componentsField = value
            Me.RaisePropertyChanged("components")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
