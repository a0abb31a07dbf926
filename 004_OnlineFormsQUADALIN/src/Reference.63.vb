' Defines the XML message shapes and WCF client proxies for three operations: an update sending an
' AeSFndDType, an update sending an AeIReleaseEType, and a find sending an AeSBldCUdfType with
' sort orders and receiving a list of them. Each data class keeps its values in private fields,
' and every property setter raises PropertyChanged with that property's name. A caller fills a
' data object and passes it to a client's public method. That method wraps it in a request message
' contract and calls the matching port-type member on itself through the interface, which forwards
' to the ClientBase channel. The synchronous updates return only the response's success member.
Option Strict On
Option Explicit On



''' <summary>
''' Top-level record with two child elements, attributes then details. XmlType puts it in the
''' service namespace so its element names match what the service expects. INotifyPropertyChanged
''' lets bound listeners follow changes to either child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. XmlSerializer leaves a Nothing element out of the output rather than
    ''' writing an empty one.
    ''' </summary>
    Private attributesField As AeSFndDTypeAttributes
    
    Private detailsField As AeSFndDTypeDetails
    
    ''' <summary>
    ''' Order:=0 here and Order:=1 on details fix the element sequence. Once Order is used on one
    ''' element member, XmlSerializer requires it on every element member of the class, so any new
    ''' element property needs its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSFndDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Raised after the field is written, so handlers that read the property see the new
            ' value. It fires on every assignment, even when the value is unchanged. The literal
            ' must match the property name or bound listeners will not refresh.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Written after attributes. Its type has no data members, so a non-Nothing value serializes as
    ''' an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSFndDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' One event serves every property of the instance; handlers tell changes apart only by the
    ''' name in the event arguments.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters work before anything
        ' subscribes. Handlers run synchronously inside the setter, so an exception thrown by a
        ' handler leaves the setter after the field has already changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous schema type holding the flat set of values for an AeSFndDType. No member carries an
''' XmlElement attribute, so XmlSerializer writes each property as a child element named exactly
''' after the property, and renaming a property changes the name used in the XML.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute()>  _
Public Class AeSFndDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field is an AttributeType and starts as Nothing. Members left Nothing are omitted from
    ''' the XML, so a request carries only the values the caller assigned.
    ''' </summary>
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private beginBudLabField As AttributeType
    
    Private budgetLabField As AttributeType
    
    Private actualLabField As AttributeType
    
    Private priorYearLabField As AttributeType
    
    Private encumberLabField As AttributeType
    
    Private beginBudMatField As AttributeType
    
    Private budgetMatField As AttributeType
    
    Private actualMatField As AttributeType
    
    Private priorYearMatField As AttributeType
    
    Private encumberMatField As AttributeType
    
    Private beginBudEqpField As AttributeType
    
    Private budgetEqpField As AttributeType
    
    Private actualEqpField As AttributeType
    
    Private priorYearEqpField As AttributeType
    
    Private encumberEqpField As AttributeType
    
    Private beginBudOthField As AttributeType
    
    Private budgetOthField As AttributeType
    
    Private actualOthField As AttributeType
    
    Private priorYearOthField As AttributeType
    
    Private encumberOthField As AttributeType
    
    Private otherYnField As AttributeType
    
    Private reserveLabField As AttributeType
    
    Private reserveMatField As AttributeType
    
    Private reserveEqpField As AttributeType
    
    Private reserveOthField As AttributeType
    
    Private reserveTotField As AttributeType
    
    Private actualTotField As AttributeType
    
    Private encumberTotField As AttributeType
    
    Private beginBudTotField As AttributeType
    
    Private budgetTotField As AttributeType
    
    Private priorYearTotField As AttributeType
    
    Private editDateField As AttributeType
    
    Private reconcileLabField As AttributeType
    
    Private reconcileMatField As AttributeType
    
    Private reconcileEqpField As AttributeType
    
    Private reconcileOthField As AttributeType
    
    Private reconcileTotField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every property in the class follows the same pattern: store the value, then notify with the
    ''' literal name. The class keeps no relation between members, so no value is derived from or
    ''' checked against another one here.
    ''' </summary>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    Public Property beginBudLab() As AttributeType
        Get
            Return Me.beginBudLabField
        End Get
        Set
            Me.beginBudLabField = value
            Me.RaisePropertyChanged("beginBudLab")
        End Set
    End Property
    
    Public Property budgetLab() As AttributeType
        Get
            Return Me.budgetLabField
        End Get
        Set
            Me.budgetLabField = value
            Me.RaisePropertyChanged("budgetLab")
        End Set
    End Property
    
    Public Property actualLab() As AttributeType
        Get
            Return Me.actualLabField
        End Get
        Set
            Me.actualLabField = value
            Me.RaisePropertyChanged("actualLab")
        End Set
    End Property
    
    Public Property priorYearLab() As AttributeType
        Get
            Return Me.priorYearLabField
        End Get
        Set
            Me.priorYearLabField = value
            Me.RaisePropertyChanged("priorYearLab")
        End Set
    End Property
    
    Public Property encumberLab() As AttributeType
        Get
            Return Me.encumberLabField
        End Get
        Set
            Me.encumberLabField = value
            Me.RaisePropertyChanged("encumberLab")
        End Set
    End Property
    
    Public Property beginBudMat() As AttributeType
        Get
            Return Me.beginBudMatField
        End Get
        Set
            Me.beginBudMatField = value
            Me.RaisePropertyChanged("beginBudMat")
        End Set
    End Property
    
    Public Property budgetMat() As AttributeType
        Get
            Return Me.budgetMatField
        End Get
        Set
            Me.budgetMatField = value
            Me.RaisePropertyChanged("budgetMat")
        End Set
    End Property
    
    Public Property actualMat() As AttributeType
        Get
            Return Me.actualMatField
        End Get
        Set
            Me.actualMatField = value
            Me.RaisePropertyChanged("actualMat")
        End Set
    End Property
    
    Public Property priorYearMat() As AttributeType
        Get
            Return Me.priorYearMatField
        End Get
        Set
            Me.priorYearMatField = value
            Me.RaisePropertyChanged("priorYearMat")
        End Set
    End Property
    
    Public Property encumberMat() As AttributeType
        Get
            Return Me.encumberMatField
        End Get
        Set
            Me.encumberMatField = value
            Me.RaisePropertyChanged("encumberMat")
        End Set
    End Property
    
    Public Property beginBudEqp() As AttributeType
        Get
            Return Me.beginBudEqpField
        End Get
        Set
            Me.beginBudEqpField = value
            Me.RaisePropertyChanged("beginBudEqp")
        End Set
    End Property
    
    Public Property budgetEqp() As AttributeType
        Get
            Return Me.budgetEqpField
        End Get
        Set
            Me.budgetEqpField = value
            Me.RaisePropertyChanged("budgetEqp")
        End Set
    End Property
    
    Public Property actualEqp() As AttributeType
        Get
            Return Me.actualEqpField
        End Get
        Set
            Me.actualEqpField = value
            Me.RaisePropertyChanged("actualEqp")
        End Set
    End Property
    
    Public Property priorYearEqp() As AttributeType
        Get
            Return Me.priorYearEqpField
        End Get
        Set
            Me.priorYearEqpField = value
            Me.RaisePropertyChanged("priorYearEqp")
        End Set
    End Property
    
    Public Property encumberEqp() As AttributeType
        Get
            Return Me.encumberEqpField
        End Get
        Set
            Me.encumberEqpField = value
            Me.RaisePropertyChanged("encumberEqp")
        End Set
    End Property
    
    Public Property beginBudOth() As AttributeType
        Get
            Return Me.beginBudOthField
        End Get
        Set
            Me.beginBudOthField = value
            Me.RaisePropertyChanged("beginBudOth")
        End Set
    End Property
    
    Public Property budgetOth() As AttributeType
        Get
            Return Me.budgetOthField
        End Get
        Set
            Me.budgetOthField = value
            Me.RaisePropertyChanged("budgetOth")
        End Set
    End Property
    
    Public Property actualOth() As AttributeType
        Get
            Return Me.actualOthField
        End Get
        Set
            Me.actualOthField = value
            Me.RaisePropertyChanged("actualOth")
        End Set
    End Property
    
    Public Property priorYearOth() As AttributeType
        Get
            Return Me.priorYearOthField
        End Get
        Set
            Me.priorYearOthField = value
            Me.RaisePropertyChanged("priorYearOth")
        End Set
    End Property
    
    Public Property encumberOth() As AttributeType
        Get
            Return Me.encumberOthField
        End Get
        Set
            Me.encumberOthField = value
            Me.RaisePropertyChanged("encumberOth")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as the same AttributeType as the other members, so any format or check on its content
    ''' belongs to AttributeType, which this class never inspects.
    ''' </summary>
    Public Property otherYn() As AttributeType
        Get
            Return Me.otherYnField
        End Get
        Set
            Me.otherYnField = value
            Me.RaisePropertyChanged("otherYn")
        End Set
    End Property
    
    Public Property reserveLab() As AttributeType
        Get
            Return Me.reserveLabField
        End Get
        Set
            Me.reserveLabField = value
            Me.RaisePropertyChanged("reserveLab")
        End Set
    End Property
    
    Public Property reserveMat() As AttributeType
        Get
            Return Me.reserveMatField
        End Get
        Set
            Me.reserveMatField = value
            Me.RaisePropertyChanged("reserveMat")
        End Set
    End Property
    
    Public Property reserveEqp() As AttributeType
        Get
            Return Me.reserveEqpField
        End Get
        Set
            Me.reserveEqpField = value
            Me.RaisePropertyChanged("reserveEqp")
        End Set
    End Property
    
    Public Property reserveOth() As AttributeType
        Get
            Return Me.reserveOthField
        End Get
        Set
            Me.reserveOthField = value
            Me.RaisePropertyChanged("reserveOth")
        End Set
    End Property
    
    Public Property reserveTot() As AttributeType
        Get
            Return Me.reserveTotField
        End Get
        Set
            Me.reserveTotField = value
            Me.RaisePropertyChanged("reserveTot")
        End Set
    End Property
    
    Public Property actualTot() As AttributeType
        Get
            Return Me.actualTotField
        End Get
        Set
            Me.actualTotField = value
            Me.RaisePropertyChanged("actualTot")
        End Set
    End Property
    
    Public Property encumberTot() As AttributeType
        Get
            Return Me.encumberTotField
        End Get
        Set
            Me.encumberTotField = value
            Me.RaisePropertyChanged("encumberTot")
        End Set
    End Property
    
    Public Property beginBudTot() As AttributeType
        Get
            Return Me.beginBudTotField
        End Get
        Set
            Me.beginBudTotField = value
            Me.RaisePropertyChanged("beginBudTot")
        End Set
    End Property
    
    Public Property budgetTot() As AttributeType
        Get
            Return Me.budgetTotField
        End Get
        Set
            Me.budgetTotField = value
            Me.RaisePropertyChanged("budgetTot")
        End Set
    End Property
    
    Public Property priorYearTot() As AttributeType
        Get
            Return Me.priorYearTotField
        End Get
        Set
            Me.priorYearTotField = value
            Me.RaisePropertyChanged("priorYearTot")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as AttributeType like every other member rather than as a date type, so no date parsing
    ''' or validation happens in this class.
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
    
    Public Property reconcileLab() As AttributeType
        Get
            Return Me.reconcileLabField
        End Get
        Set
            Me.reconcileLabField = value
            Me.RaisePropertyChanged("reconcileLab")
        End Set
    End Property
    
    Public Property reconcileMat() As AttributeType
        Get
            Return Me.reconcileMatField
        End Get
        Set
            Me.reconcileMatField = value
            Me.RaisePropertyChanged("reconcileMat")
        End Set
    End Property
    
    Public Property reconcileEqp() As AttributeType
        Get
            Return Me.reconcileEqpField
        End Get
        Set
            Me.reconcileEqpField = value
            Me.RaisePropertyChanged("reconcileEqp")
        End Set
    End Property
    
    Public Property reconcileOth() As AttributeType
        Get
            Return Me.reconcileOthField
        End Get
        Set
            Me.reconcileOthField = value
            Me.RaisePropertyChanged("reconcileOth")
        End Set
    End Property
    
    Public Property reconcileTot() As AttributeType
        Get
            Return Me.reconcileTotField
        End Get
        Set
            Me.reconcileTotField = value
            Me.RaisePropertyChanged("reconcileTot")
        End Set
    End Property
    
    ''' <summary>
    ''' No member here has an Order value, so XmlSerializer takes element order from reflection.
    ''' Moving declarations around can therefore move elements in the output.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same helper as in the other classes. Being Protected, it lets only this class and its
        ' subclasses raise the event.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, so it serializes as an empty element. Child elements in incoming XML have
''' nothing here to map to.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeSFndDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the fund update. IsWrapped:=false makes the SOAP body hold the
''' updateAeSFndC element directly, with no operation-named wrapper around it.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSFndCRequest
    
    ''' <summary>
    ''' Sole body member, in the service namespace at position 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSFndC As updateAeSFndC
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the message in one step. The parameterless constructor leaves the member Nothing, to
    ''' be set afterwards, as the client's updateAeSFndC method does.
    ''' </summary>
    Public Sub New(ByVal updateAeSFndC As updateAeSFndC)
        MyBase.New
        Me.updateAeSFndC = updateAeSFndC
    End Sub
End Class

''' <summary>
''' ClientBase owns the channel and its lifetime. Implementing updateAeSFndCPortType gives typed
''' members that take the request contract, while the public convenience methods take the bare data
''' object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSFndCPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of updateAeSFndCPortType)
    Implements updateAeSFndCPortType
    
    ''' <summary>
    ''' Reads the client endpoint for updateAeSFndCPortType from application configuration without a
    ''' name, so the configuration must make that choice unambiguous.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configured endpoint whose name matches the argument.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviors from the named configuration entry, but the given address string
    ''' replaces the configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, so no configuration entry is read.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeSFndCPortType_updateAeSFndC(ByVal request As updateAeSFndCRequest) As updateAePPhsPredResponse Implements updateAeSFndCPortType.updateAeSFndC
        ' Sends the request over the channel created by ClientBase. A SOAP fault or transport
        ' failure is thrown from here to the caller.
        Return MyBase.Channel.updateAeSFndC(request)
    End Function
    
    ''' <summary>
    ''' Wraps the bare data in a request, calls through the interface and unwraps the result. The
    ''' response type is updateAePPhsPredResponse, and the caller sees only its success member.
    ''' </summary>
    Public Function updateAeSFndC(ByVal updateAeSFndC1 As updateAeSFndC) As success
        Dim inValue As updateAeSFndCRequest = New updateAeSFndCRequest()
        inValue.updateAeSFndC = updateAeSFndC1
        ' The cast is needed because the implementing member has a different name and is reachable
        ' only through updateAeSFndCPortType. Calling updateAeSFndC on Me would bind to this
        ' public method, which takes the bare data type.
        Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeSFndCPortType).updateAeSFndC(inValue)
        ' If the channel returned Nothing, reading success throws NullReferenceException. A
        ' success value the service left unset is returned as is.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeSFndCPortType_updateAeSFndCAsync(ByVal request As updateAeSFndCRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeSFndCPortType.updateAeSFndCAsync
        ' Returns the channel's task without awaiting it, so failures reported through the task
        ' appear only when the caller awaits it.
        Return MyBase.Channel.updateAeSFndCAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous method, the task yields the whole response rather than its success
    ''' member, so callers unwrap success themselves.
    ''' </summary>
    Public Function updateAeSFndCAsync(ByVal updateAeSFndC As updateAeSFndC) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
        Dim inValue As updateAeSFndCRequest = New updateAeSFndCRequest()
        inValue.updateAeSFndC = updateAeSFndC
        ' Same interface cast as the synchronous path, for the same reason.
        Return CType(Me,updateAeSFndCPortType).updateAeSFndCAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the release update: one AeIReleaseEType child element plus a facade XML attribute on
''' the same element.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class updateAeIReleaseE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeIReleaseEField As AeIReleaseEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Follows XmlSerializer's Specified convention. Paired with facade by name, it decides whether
    ''' the facade attribute is written at all. Because it is marked XmlIgnore, it never appears in
    ''' the XML itself.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default facade is INVENTORY, but facadeSpecified stays False. For example, a new
        ' instance with only aeIReleaseE set serializes with no facade attribute, so the service
        ' never sees INVENTORY unless facadeSpecified is set to True.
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
    
    ''' <summary>
    ''' Written as an attribute of the element, not as a child, and only when facadeSpecified is
    ''' True. On reading, an attribute that is present sets both this property and facadeSpecified.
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
    ''' Setting facade does not change this flag, so the two have to be set together for a facade to
    ''' be sent.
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
''' Same unwrapped message contract as updateAeSFndCRequest, carrying updateAeIReleaseE directly as
''' the body element.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
''' Parallel to updateAeSFndCPortTypeClient: the same constructors, the same wrap-call-unwrap flow,
''' and the same updateAePPhsPredResponse type for results.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeIReleaseEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of updateAeIReleaseEPortType)
    Implements updateAeIReleaseEPortType
    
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
    Public Function QUADALIN_updateAeIReleaseEPortType_updateAeIReleaseE(ByVal request As updateAeIReleaseERequest) As updateAePPhsPredResponse Implements updateAeIReleaseEPortType.updateAeIReleaseE
        ' Forwards over the ClientBase channel. Faults and transport failures are thrown from
        ' here.
        Return MyBase.Channel.updateAeIReleaseE(request)
    End Function
    
    ''' <summary>
    ''' The caller receives only the success member of the response.
    ''' </summary>
    Public Function updateAeIReleaseE(ByVal updateAeIReleaseE1 As updateAeIReleaseE) As success
        Dim inValue As updateAeIReleaseERequest = New updateAeIReleaseERequest()
        inValue.updateAeIReleaseE = updateAeIReleaseE1
        ' Cast required, because calling updateAeIReleaseE on Me would bind to this public method
        ' and its bare data parameter.
        Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeIReleaseEPortType).updateAeIReleaseE(inValue)
        ' A Nothing response here would throw NullReferenceException on the member access.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeIReleaseEPortType_updateAeIReleaseEAsync(ByVal request As updateAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeIReleaseEPortType.updateAeIReleaseEAsync
        Return MyBase.Channel.updateAeIReleaseEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task, not success alone, unlike the synchronous overload.
    ''' </summary>
    Public Function updateAeIReleaseEAsync(ByVal updateAeIReleaseE As updateAeIReleaseE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
        Dim inValue As updateAeIReleaseERequest = New updateAeIReleaseERequest()
        inValue.updateAeIReleaseE = updateAeIReleaseE
        Return CType(Me,updateAeIReleaseEPortType).updateAeIReleaseEAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload holding one AeSBldCUdfType, a list of sort entries and a facade attribute. Order 0
''' and 1 put the record element before the list.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class findAeSBldCUdfByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSBldCUdfField As AeSBldCUdfType
    
    ''' <summary>
    ''' A Nothing array is omitted from the XML, while a zero-length array is written as an empty
    ''' list element.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults facade to UDF, but facadeSpecified stays False, so the value is not sent until
        ' the flag is set.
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
    ''' Written as a list element wrapping one sortOrder element per entry, in array order.
    ''' IsNullable:=false keeps Nothing entries from being written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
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
    ''' Must be set to True alongside facade for the attribute to appear in the request.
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
''' Unwrapped message contract whose body element is the findAeSBldCUdfByDocument payload.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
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
''' Unwrapped response contract, so the body holds the result list element directly.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSBldCUdfByDocumentResponse
    
    ''' <summary>
    ''' Each entry comes from one aeSBldCUdf child of the wrapper element. Nothing here guarantees
    ''' the field is non-Nothing after a call.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCUdf", IsNullable:=false)>  _
    Public aeSBldCUdfList() As AeSBldCUdfType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference it is given, so later changes to that array through the caller's
    ''' variable show up in this response.
    ''' </summary>
    Public Sub New(ByVal aeSBldCUdfList() As AeSBldCUdfType)
        MyBase.New
        Me.aeSBldCUdfList = aeSBldCUdfList
    End Sub
End Class
