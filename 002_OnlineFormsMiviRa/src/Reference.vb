
''' <summary>
''' Defines the XML-serializable data classes for one SOAP-style operation and a client that calls
''' it, plus a separate request body for a lookup. A caller fills a templateAePWkaE (only a facade
''' attribute) and passes it to templateAePWkaEPortTypeClient.templateAePWkaE. That method wraps it
''' in a templateAePWkaERequest, sends it over the ClientBase channel, and unwraps the AePWkaEType
''' carried in the templateAePWkaEResponse. The result is a tree: a header of AttributeType values
''' under attributes, and under details an array of AePWkaDType lines, each with its own attributes
''' and details. Every data class raises PropertyChanged from each setter through its own
''' RaisePropertyChanged, so UI bindings see every assignment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAePWkaE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing value for the facade XML attribute. The constructor sets it to WORKMGT, but that
    ''' default only reaches the wire when facadeSpecified is also True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Left at the Boolean default False by the constructor, so a new instance is serialized with
    ''' no facade attribute at all, even though facadeField already holds WORKMGT. XmlSerializer
    ''' pairs a member X with a Boolean XSpecified by name: it writes X only when XSpecified is
    ''' True, and sets XSpecified to True when it reads X from incoming XML.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Only the value gets a default here. The Specified flag stays False, so sending the default
    ''' requires setting facadeSpecified = True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not touch facadeSpecified. Setting facade to PURCHASING on a
            ' fresh object still sends no attribute until the flag is raised separately.
            Me.facadeField = value
            ' Raised on every assignment, including one that stores the value already held, so
            ' listeners may get notifications that change nothing.
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself; it acts only as the serializer's
            ' switch for facade.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Clearing this to False after a deserialize drops facade from the next serialization
            ' while keeping its value in memory.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared once per class, so each data object carries its own independent subscriber list.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in the class funnels through here with a literal string. That string must equal
    ''' the property's name exactly, or bound views listening for that property never refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In VB, RaiseEvent with no subscribers does nothing, so no null check is needed. Handlers
        ' run synchronously on the thread that called the setter, before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePWkaEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized first because the property carries Order 0. It holds the header values, and stays
    ''' Nothing (and is omitted from the XML) until a caller or the deserializer assigns it.
    ''' </summary>
    Private attributesField As AePWkaETypeAttributes
    
    ''' <summary>
    ''' Serialized after attributes because of Order 1. It holds the detail line array, and is
    ''' omitted from the output when Nothing.
    ''' </summary>
    Private detailsField As AePWkaETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePWkaETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Stores the reference as given; later edits made inside the assigned object raise
            ' that object's own PropertyChanged, not this one.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePWkaETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Replacing details swaps the whole line collection in one assignment, and listeners
            ' see a single "details" notification.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePWkaETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the 10 fields in this class is an AttributeType with no XML attribute of its own, so
    ''' each maps to a child element named after its property. A field left Nothing is simply left
    ''' out of the output.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private schedDateField As AttributeType
    
    Private entryClerkField As AttributeType
    
    Private entryDateField As AttributeType
    
    Private postFlagField As AttributeType
    
    Private transNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    ''' <summary>
    ''' Shares its name with the description field of AePWkaDTypeAttributes, but the two classes are
    ''' separate. Nothing in this code keeps the header value and the line values in step.
    ''' </summary>
    Private descriptionField As AttributeType
    
    '''<remarks/>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            ' This and every later setter in the class follow the same store-then-notify order. A
            ' handler reading the property inside the event therefore already sees the new value.
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property schedDate() As AttributeType
        Get
            Return Me.schedDateField
        End Get
        Set
            Me.schedDateField = value
            Me.RaisePropertyChanged("schedDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entryClerk() As AttributeType
        Get
            Return Me.entryClerkField
        End Get
        Set
            Me.entryClerkField = value
            Me.RaisePropertyChanged("entryClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entryDate() As AttributeType
        Get
            Return Me.entryDateField
        End Get
        Set
            Me.entryDateField = value
            Me.RaisePropertyChanged("entryDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property postFlag() As AttributeType
        Get
            Return Me.postFlagField
        End Get
        Set
            Me.postFlagField = value
            Me.RaisePropertyChanged("postFlag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            ' transNo also appears on each detail line's attributes. The code links them only by
            ' name, so callers building a request must fill both themselves if both are wanted.
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePWkaETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Array of detail lines written as a wrapper element aePWkaDList with one aePWkaD child per
    ''' entry. With IsNullable False, Nothing entries inside the array are skipped rather than
    ''' written as nil. A Nothing array drops the wrapper, while an empty array writes an empty
    ''' wrapper.
    ''' </summary>
    Private aePWkaDListField() As AePWkaDType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePWkaD", IsNullable:=false)>  _
    Public Property aePWkaDList() As AePWkaDType()
        Get
            Return Me.aePWkaDListField
        End Get
        Set
            ' Only replacing the array reference raises an event. Writing arr(0) = x into the
            ' existing array changes the data silently, so bound views will not update.
            Me.aePWkaDListField = value
            Me.RaisePropertyChanged("aePWkaDList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePWkaDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same two-part shape as AePWkaEType, applied to one detail line: attributes is written first
    ''' (Order 0), then details (Order 1).
    ''' </summary>
    Private attributesField As AePWkaDTypeAttributes
    
    ''' <summary>
    ''' The AePWkaDTypeDetails class has no data members, so this element can only ever be
    ''' serialized empty or left out when Nothing.
    ''' </summary>
    Private detailsField As AePWkaDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePWkaDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePWkaDTypeDetails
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePWkaDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First of 24 AttributeType fields for one detail line. Like the header, each becomes a child
    ''' element named after its property, and is omitted when Nothing.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private itemNoField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private proposalField As AttributeType
    
    Private actHrsField As AttributeType
    
    Private timeTypeField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private actionTakenField As AttributeType
    
    Private laborClassField As AttributeType
    
    Private levCodeField As AttributeType
    
    ''' <summary>
    ''' startTime and stopTime are independent fields. No code here relates them to actHrs or checks
    ''' that one comes before the other.
    ''' </summary>
    Private startTimeField As AttributeType
    
    Private stopTimeField As AttributeType
    
    Private adjTimeTypeField As AttributeType
    
    Private approvalDateField As AttributeType
    
    ''' <summary>
    ''' Held as an AttributeType like every other field, so no numeric sign or range rule is applied
    ''' in this class.
    ''' </summary>
    Private negAdjAmtField As AttributeType
    
    Private origItemNoField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' actCost and currentRate are stored separately. Nothing here multiplies rate by hours or
    ''' recomputes cost when either changes.
    ''' </summary>
    Private actCostField As AttributeType
    
    Private currentRateField As AttributeType
    
    Private crewTcSubmittedField As AttributeType
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            ' Each of the 24 setters stores first and then notifies with its own property name. A
            ' handler can therefore read the new value from the sender.
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property itemNo() As AttributeType
        Get
            Return Me.itemNoField
        End Get
        Set
            Me.itemNoField = value
            Me.RaisePropertyChanged("itemNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actHrs() As AttributeType
        Get
            Return Me.actHrsField
        End Get
        Set
            Me.actHrsField = value
            Me.RaisePropertyChanged("actHrs")
        End Set
    End Property
    
    '''<remarks/>
    Public Property timeType() As AttributeType
        Get
            Return Me.timeTypeField
        End Get
        Set
            Me.timeTypeField = value
            Me.RaisePropertyChanged("timeType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actionTaken() As AttributeType
        Get
            Return Me.actionTakenField
        End Get
        Set
            Me.actionTakenField = value
            Me.RaisePropertyChanged("actionTaken")
        End Set
    End Property
    
    '''<remarks/>
    Public Property laborClass() As AttributeType
        Get
            Return Me.laborClassField
        End Get
        Set
            Me.laborClassField = value
            Me.RaisePropertyChanged("laborClass")
        End Set
    End Property
    
    '''<remarks/>
    Public Property levCode() As AttributeType
        Get
            Return Me.levCodeField
        End Get
        Set
            Me.levCodeField = value
            Me.RaisePropertyChanged("levCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property startTime() As AttributeType
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
            Me.RaisePropertyChanged("startTime")
        End Set
    End Property
    
    '''<remarks/>
    Public Property stopTime() As AttributeType
        Get
            Return Me.stopTimeField
        End Get
        Set
            Me.stopTimeField = value
            Me.RaisePropertyChanged("stopTime")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjTimeType() As AttributeType
        Get
            Return Me.adjTimeTypeField
        End Get
        Set
            Me.adjTimeTypeField = value
            Me.RaisePropertyChanged("adjTimeType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property approvalDate() As AttributeType
        Get
            Return Me.approvalDateField
        End Get
        Set
            Me.approvalDateField = value
            Me.RaisePropertyChanged("approvalDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property negAdjAmt() As AttributeType
        Get
            Return Me.negAdjAmtField
        End Get
        Set
            Me.negAdjAmtField = value
            Me.RaisePropertyChanged("negAdjAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property origItemNo() As AttributeType
        Get
            Return Me.origItemNoField
        End Get
        Set
            Me.origItemNoField = value
            Me.RaisePropertyChanged("origItemNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjTranxNo() As AttributeType
        Get
            Return Me.adjTranxNoField
        End Get
        Set
            Me.adjTranxNoField = value
            Me.RaisePropertyChanged("adjTranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actCost() As AttributeType
        Get
            Return Me.actCostField
        End Get
        Set
            Me.actCostField = value
            Me.RaisePropertyChanged("actCost")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currentRate() As AttributeType
        Get
            Return Me.currentRateField
        End Get
        Set
            Me.currentRateField = value
            Me.RaisePropertyChanged("currentRate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property crewTcSubmitted() As AttributeType
        Get
            Return Me.crewTcSubmittedField
        End Get
        Set
            Me.crewTcSubmittedField = value
            Me.RaisePropertyChanged("crewTcSubmitted")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePWkaDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' With no data members, this class serializes to an empty element. The PropertyChanged event
    ''' is kept only to match the interface the other data classes implement.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePWkaERequest
    
    ''' <summary>
    ''' IsWrapped False on the class makes this field the SOAP body element itself, with no
    ''' operation-named wrapper around it. It is a public field, not a property, so assigning it
    ''' raises no change event.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePWkaE As templateAePWkaE
    
    ''' <summary>
    ''' Leaves the body member Nothing. Sending the request in that state gives the service no
    ''' templateAePWkaE element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's reference rather than a copy of the object, so later changes to that
    ''' object before the send show up in the message.
    ''' </summary>
    Public Sub New(ByVal templateAePWkaE As templateAePWkaE)
        MyBase.New
        Me.templateAePWkaE = templateAePWkaE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePWkaEResponse
    
    ''' <summary>
    ''' Receives the reply body element. If the reply carries no matching element, it stays Nothing
    ''' and the client's unwrapping method returns Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePWkaE As AePWkaEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePWkaE As AePWkaEType)
        MyBase.New
        Me.aePWkaE = aePWkaE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePWkaEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAePWkaEPortType)
    Implements OnlineForms.MiviRa.templateAePWkaEPortType
    
    ''' <summary>
    ''' Takes the endpoint address and binding for the contract from the application configuration
    ''' file, as ClientBase does by default.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Chooses one named endpoint element in the configuration, for when more than one is
    ''' configured for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the configured binding but sends to the given address string instead of the configured
    ''' one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file. The binding and address given here are the whole endpoint.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the interface operation under a different name and hides it from the editor's
    ''' member lists. The public wrapper below is meant to be the normal entry point.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAePWkaEPortType_templateAePWkaE(ByVal request As OnlineForms.MiviRa.templateAePWkaERequest) As OnlineForms.MiviRa.templateAePWkaEResponse Implements OnlineForms.MiviRa.templateAePWkaEPortType.templateAePWkaE
        ' The only point where the synchronous call reaches the channel. Faults and communication
        ' errors from the service surface here unhandled.
        Return MyBase.Channel.templateAePWkaE(request)
    End Function
    
    ''' <summary>
    ''' Wraps one templateAePWkaE in a request message, makes the blocking call, and returns only
    ''' the AePWkaEType body. For example, passing an object whose facadeSpecified is False sends an
    ''' element with no facade attribute, and returns whatever aePWkaE the reply holds, possibly
    ''' Nothing.
    ''' </summary>
    Public Function templateAePWkaE(ByVal templateAePWkaE1 As OnlineForms.MiviRa.templateAePWkaE) As OnlineForms.MiviRa.AePWkaEType
        Dim inValue As OnlineForms.MiviRa.templateAePWkaERequest = New OnlineForms.MiviRa.templateAePWkaERequest()
        inValue.templateAePWkaE = templateAePWkaE1
        ' The cast is needed because the interface member is implemented under another name.
        ' Calling through the interface routes to the hidden method above, which forwards to the
        ' channel.
        Dim retVal As OnlineForms.MiviRa.templateAePWkaEResponse = CType(Me, OnlineForms.MiviRa.templateAePWkaEPortType).templateAePWkaE(inValue)
        ' No check is made on retVal, so any exception from the call reaches the caller directly,
        ' and a reply missing its body yields Nothing here.
        Return retVal.aePWkaE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAePWkaEPortType_templateAePWkaEAsync(ByVal request As OnlineForms.MiviRa.templateAePWkaERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePWkaEResponse) Implements OnlineForms.MiviRa.templateAePWkaEPortType.templateAePWkaEAsync
        ' Returns the channel's task unchanged, so it finishes or faults exactly as the channel
        ' call does.
        Return MyBase.Channel.templateAePWkaEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the whole response message, not its body. After
    ''' awaiting, callers must read .aePWkaE themselves, which may be Nothing.
    ''' </summary>
    Public Function templateAePWkaEAsync(ByVal templateAePWkaE As OnlineForms.MiviRa.templateAePWkaE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePWkaEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAePWkaERequest = New OnlineForms.MiviRa.templateAePWkaERequest()
        ' The parameter shares the type's name. Inside the method the name refers to the argument,
        ' so this assigns the caller's object.
        inValue.templateAePWkaE = templateAePWkaE
        Return CType(Me, OnlineForms.MiviRa.templateAePWkaEPortType).templateAePWkaEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIPoePAcctByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written first (Order 0) as the aeIPoePAcct element. The AeIPoePAcctType value is passed as
    ''' given, and is omitted when Nothing.
    ''' </summary>
    Private aeIPoePAcctField As AeIPoePAcctType
    
    ''' <summary>
    ''' Written second (Order 1) as a wrapper element list with one sortOrder child per entry.
    ''' Nothing entries are skipped because IsNullable is False. A Nothing array omits the wrapper,
    ''' and an empty array writes it empty.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so the PURCHASING default set by the constructor is not sent until a caller
    ''' sets facadeSpecified to True, by the same XmlSerializer pairing rule as in templateAePWkaE.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default value differs from templateAePWkaE, which starts at WORKMGT. Either default
        ' only appears in the XML once its Specified flag is True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIPoePAcct() As AeIPoePAcctType
        Get
            Return Me.aeIPoePAcctField
        End Get
        Set
            Me.aeIPoePAcctField = value
            Me.RaisePropertyChanged("aeIPoePAcct")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Replacing the array raises "list". Reordering or editing entries inside the existing
            ' array raises nothing.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Changes the value alone. facadeSpecified must still be set for the new value to be
            ' serialized.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePAcctType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized before details because of Order 0, the same layout as AePWkaEType. It is omitted
    ''' when Nothing.
    ''' </summary>
    Private attributesField As AeIPoePAcctTypeAttributes
    
    ''' <summary>
    ''' Serialized after attributes because of Order 1, and omitted when Nothing.
    ''' </summary>
    Private detailsField As AeIPoePAcctTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoePAcctTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Stores the reference and notifies "attributes". The object sent in
            ' findAeIPoePAcctByDocument is this same instance, so edits made before the send are
            ' included.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoePAcctTypeDetails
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
