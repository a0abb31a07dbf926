''' <summary>
''' Defines XML-serializable data classes for the AeCpConsultInv and AePProE records of a web
''' service, and a WCF message contract that carries an updateAeCpConsultInv body. Records follow
''' one shape: a type class pairs an attributes object, made of AttributeType members, with a
''' details object whose arrays hold further record types. findWorkOrderDocumentDTOByDocument wraps
''' a WorkOrderDocumentDTOType, whose components point back at AePProEType and its siblings.
''' XmlSerializer maps each public property to an element in the service's namespace, in declaration
''' order unless an Order is given. Every property setter stores the value first and then raises
''' PropertyChanged with that property's name.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Private backing store for transactionNo. XmlSerializer reads and writes only public members,
    ''' so it reaches these fields through their properties. Code inside the class that assigns a
    ''' field directly changes the value without raising PropertyChanged.
    ''' </summary>
    Private transactionNoField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private capitalProgramField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private invoiceDateField As AttributeType
    
    Private submittedDateField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private recordIdField As AttributeType
    
    Private referenceNumField As AttributeType
    
    Private datePayedField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' This is the last of the 20 backing fields. The class holds only these AttributeType values
    ''' and the PropertyChanged event.
    ''' </summary>
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' No XmlElement attribute renames this member, so the element is called transactionNo. No
    ''' member of this class sets Order, so elements are written in declaration order. A Nothing
    ''' value leaves the element out of the output rather than writing it empty.
    ''' </summary>
    Public Property transactionNo() As AttributeType
        Get
            Return Me.transactionNoField
        End Get
        Set
            ' The field is assigned before the event fires, so a handler that reads transactionNo
            ' back sees the new value.
            Me.transactionNoField = value
            Me.RaisePropertyChanged("transactionNo")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting description to Nothing drops the element from the next serialized output and still
    ''' raises PropertyChanged with the name description.
    ''' </summary>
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
            ' The name passed here is a string literal. Renaming the property without changing
            ' this string leaves listeners hearing the old name.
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
    ''' Like every member of this class, invoiceDate is declared as AttributeType, not as a date
    ''' type. The serializer therefore applies no date formatting to it here.
    ''' </summary>
    Public Property invoiceDate() As AttributeType
        Get
            Return Me.invoiceDateField
        End Get
        Set
            Me.invoiceDateField = value
            Me.RaisePropertyChanged("invoiceDate")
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
    
    Public Property invoiceNo() As AttributeType
        Get
            Return Me.invoiceNoField
        End Get
        Set
            Me.invoiceNoField = value
            Me.RaisePropertyChanged("invoiceNo")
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
    
    ''' <summary>
    ''' The setter accepts any AttributeType, including Nothing, and does not check whether recordId
    ''' is filled in or repeated across records.
    ''' </summary>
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
    ''' The property name is also the XML element name. Renaming datePayed, even to correct its
    ''' spelling, would change the element this class writes and expects to read.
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
    ''' This member is declared last, so its element is the last one written inside the attributes
    ''' block.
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
    ''' When no handler is attached, RaiseEvent in Visual Basic does nothing and throws nothing.
    ''' Setters can therefore run during deserialization, before anyone subscribes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This method is protected so a derived class can notify for its own members. It builds a new
    ''' PropertyChangedEventArgs on each call. It does not compare old and new values, so assigning
    ''' a property its current value still notifies.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Me is passed as the sender so a handler attached to several records can tell which one
        ' changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the four child arrays of an AeCpConsultInv record. Each array is written as a wrapper
''' element named after its property, with one item element per entry. AnonymousType:=true means the
''' type gets no named schema type and is written inline under its parent element.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpConsultInvTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' If an array field is Nothing, its wrapper element is omitted entirely. If it is a
    ''' zero-length array, an empty wrapper element is written instead.
    ''' </summary>
    Private aeCpConsultInvUdfListField() As AeCpConsultInvUdfType
    
    Private aeCpConsultInvAcctListField() As AeCpConsultInvAcctType
    
    Private aeCpConsultInvFundListField() As AeCpConsultInvFundType
    
    Private aeCpConsultInvDListField() As AeCpConsultInvDType
    
    ''' <summary>
    ''' Each entry becomes an aeCpConsultInvUdf element inside the aeCpConsultInvUdfList wrapper.
    ''' Because IsNullable is False, a Nothing entry is skipped rather than written with xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvUdf", IsNullable:=false)>  _
    Public Property aeCpConsultInvUdfList() As AeCpConsultInvUdfType()
        Get
            Return Me.aeCpConsultInvUdfListField
        End Get
        Set
            ' Only the array reference is stored. Replacing an element inside the existing array
            ' raises no notification; only assigning a whole new array does.
            Me.aeCpConsultInvUdfListField = value
            Me.RaisePropertyChanged("aeCpConsultInvUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are written as aeCpConsultInvAcct items. The wrapper sits after
    ''' aeCpConsultInvUdfList because no Order is given and declaration order applies.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvAcct", IsNullable:=false)>  _
    Public Property aeCpConsultInvAcctList() As AeCpConsultInvAcctType()
        Get
            Return Me.aeCpConsultInvAcctListField
        End Get
        Set
            Me.aeCpConsultInvAcctListField = value
            Me.RaisePropertyChanged("aeCpConsultInvAcctList")
        End Set
    End Property
    
    ''' <summary>
    ''' The fund entries come third. A Nothing entry is skipped, as with the other lists in this
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvFund", IsNullable:=false)>  _
    Public Property aeCpConsultInvFundList() As AeCpConsultInvFundType()
        Get
            Return Me.aeCpConsultInvFundListField
        End Get
        Set
            Me.aeCpConsultInvFundListField = value
            Me.RaisePropertyChanged("aeCpConsultInvFundList")
        End Set
    End Property
    
    ''' <summary>
    ''' This last list writes each entry as an aeCpConsultInvD element inside aeCpConsultInvDList.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvD", IsNullable:=false)>  _
    Public Property aeCpConsultInvDList() As AeCpConsultInvDType()
        Get
            Return Me.aeCpConsultInvDListField
        End Get
        Set
            Me.aeCpConsultInvDListField = value
            Me.RaisePropertyChanged("aeCpConsultInvDList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each class here declares its own copy of this event and helper instead of sharing a base
    ''' class. A change to how notification works must be repeated in every class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named schema type, since AnonymousType is not set, that pairs one attributes block with one
''' details block. It is the element type of AeCpConsultInvTypeDetails.aeCpConsultInvUdfList.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpConsultInvUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCpConsultInvUdfTypeAttributes
    
    Private detailsField As AeCpConsultInvUdfTypeDetails
    
    ''' <summary>
    ''' Order 0 puts attributes before details in the XML. Once any element member of a class uses
    ''' Order, XmlSerializer requires it on all of them. A new element property added without Order
    ''' makes serialization throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes. Either may be Nothing, in which case that element
    ''' is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpConsultInvUdfTypeDetails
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

''' <summary>
''' Uses the same attributes-then-details pairing as AeCpConsultInvUdfType, applied to AePProE.
''' WorkOrderDocumentDTOTypeComponents.aePProE holds a single instance of this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePProETypeAttributes
    
    Private detailsField As AePProETypeDetails
    
    ''' <summary>
    ''' This element is written first because of Order 0; the 52 AttributeType members of
    ''' AePProETypeAttributes serialize inside it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePProETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Written second because of Order 1. Its four arrays nest AePPhsE, AePProC, AePProEUdf and
    ''' AePProOffset entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePProETypeDetails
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

''' <summary>
''' The body of the findWorkOrderDocumentDTOByDocument operation. It carries a
''' WorkOrderDocumentDTOType element, then a list of sortOrder elements, and puts facade on the
''' element as an XML attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findWorkOrderDocumentDTOByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private workOrderDocumentDTOField As WorkOrderDocumentDTOType
    
    ''' <summary>
    ''' A Nothing list omits the list wrapper element, while an empty array writes an empty wrapper.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so facade stays out of the XML until a caller sets facadeSpecified to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Gives facade the value FacadeType.WORKMGT, but facadeSpecified is left False. The facade
    ''' attribute is only written if a caller also sets facadeSpecified to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Order 0 makes the DTO the first child element, ahead of the sort list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property workOrderDocumentDTO() As WorkOrderDocumentDTOType
        Get
            Return Me.workOrderDocumentDTOField
        End Get
        Set
            Me.workOrderDocumentDTOField = value
            Me.RaisePropertyChanged("workOrderDocumentDTO")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray with Order 1 writes a wrapper named list after the DTO, holding one sortOrder
    ''' element per SortObjectType. Nothing entries are skipped because IsNullable is False.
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
    
    ''' <summary>
    ''' facade is serialized as an XML attribute on the request element rather than as a child
    ''' element. For that reason it needs no Order, and its enum value is written as attribute text.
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
    ''' XmlSerializer treats a Boolean named facadeSpecified as the presence flag for facade. When
    ''' it is False the attribute is not written. When reading, the serializer sets it True if the
    ''' attribute is present. XmlIgnore keeps the flag itself out of the XML.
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
''' The attribute block of an AePProE record, with 52 AttributeType members. No member carries Order
''' or a renaming attribute, so each is written as an element named after its property, in
''' declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields follow the same order as the properties below. Keeping the two in step makes
    ''' the element order easy to check against the service's schema.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private entDateField As AttributeType
    
    Private projectField As AttributeType
    
    Private categoryField As AttributeType
    
    Private requestorField As AttributeType
    
    Private contactField As AttributeType
    
    Private contactPhField As AttributeType
    
    Private budgetField As AttributeType
    
    Private reqDateField As AttributeType
    
    Private desiredDateField As AttributeType
    
    Private aprCodeField As AttributeType
    
    Private printFlagField As AttributeType
    
    Private contactMcField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private docNoField As AttributeType
    
    Private referenceNoField As AttributeType
    
    Private entClerkField As AttributeType
    
    Private shopField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private authorizationNoField As AttributeType
    
    Private authorizationDateField As AttributeType
    
    Private parentProposalField As AttributeType
    
    Private problemCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private ocCodeField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private processedYnField As AttributeType
    
    Private cashFlow1Field As AttributeType
    
    Private cashFlow2Field As AttributeType
    
    Private cashFlow3Field As AttributeType
    
    Private cashFlow4Field As AttributeType
    
    Private cashFlow5Field As AttributeType
    
    Private fcaExtentField As AttributeType
    
    Private fcaPriorityField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private programFyField As AttributeType
    
    Private longitudeField As AttributeType
    
    Private latitudeField As AttributeType
    
    Private altitudeField As AttributeType
    
    Private enforceDistYnField As AttributeType
    
    Private recordIdField As AttributeType
    
    Private woPriCodeField As AttributeType
    
    Private reactorTranxNumField As AttributeType
    
    Private deficiencyIdField As AttributeType
    
    ''' <summary>
    ''' This is the first element written inside the attributes block. A Nothing value leaves it
    ''' out, and the remaining elements keep their relative order.
    ''' </summary>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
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
    
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared as AttributeType rather than a date type, so this class neither parses nor formats
    ''' the value.
    ''' </summary>
    Public Property entDate() As AttributeType
        Get
            Return Me.entDateField
        End Get
        Set
            Me.entDateField = value
            Me.RaisePropertyChanged("entDate")
        End Set
    End Property
    
    Public Property project() As AttributeType
        Get
            Return Me.projectField
        End Get
        Set
            Me.projectField = value
            Me.RaisePropertyChanged("project")
        End Set
    End Property
    
    Public Property category() As AttributeType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
            Me.RaisePropertyChanged("category")
        End Set
    End Property
    
    Public Property requestor() As AttributeType
        Get
            Return Me.requestorField
        End Get
        Set
            Me.requestorField = value
            Me.RaisePropertyChanged("requestor")
        End Set
    End Property
    
    Public Property contact() As AttributeType
        Get
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
            Me.RaisePropertyChanged("contact")
        End Set
    End Property
    
    Public Property contactPh() As AttributeType
        Get
            Return Me.contactPhField
        End Get
        Set
            Me.contactPhField = value
            Me.RaisePropertyChanged("contactPh")
        End Set
    End Property
    
    ''' <summary>
    ''' budget is held as AttributeType, not a number. This class performs no arithmetic or range
    ''' check on it.
    ''' </summary>
    Public Property budget() As AttributeType
        Get
            Return Me.budgetField
        End Get
        Set
            Me.budgetField = value
            Me.RaisePropertyChanged("budget")
        End Set
    End Property
    
    Public Property reqDate() As AttributeType
        Get
            Return Me.reqDateField
        End Get
        Set
            Me.reqDateField = value
            Me.RaisePropertyChanged("reqDate")
        End Set
    End Property
    
    Public Property desiredDate() As AttributeType
        Get
            Return Me.desiredDateField
        End Get
        Set
            Me.desiredDateField = value
            Me.RaisePropertyChanged("desiredDate")
        End Set
    End Property
    
    Public Property aprCode() As AttributeType
        Get
            Return Me.aprCodeField
        End Get
        Set
            Me.aprCodeField = value
            Me.RaisePropertyChanged("aprCode")
        End Set
    End Property
    
    Public Property printFlag() As AttributeType
        Get
            Return Me.printFlagField
        End Get
        Set
            Me.printFlagField = value
            Me.RaisePropertyChanged("printFlag")
        End Set
    End Property
    
    Public Property contactMc() As AttributeType
        Get
            Return Me.contactMcField
        End Get
        Set
            Me.contactMcField = value
            Me.RaisePropertyChanged("contactMc")
        End Set
    End Property
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Property docNo() As AttributeType
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = value
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
    Public Property referenceNo() As AttributeType
        Get
            Return Me.referenceNoField
        End Get
        Set
            Me.referenceNoField = value
            Me.RaisePropertyChanged("referenceNo")
        End Set
    End Property
    
    Public Property entClerk() As AttributeType
        Get
            Return Me.entClerkField
        End Get
        Set
            Me.entClerkField = value
            Me.RaisePropertyChanged("entClerk")
        End Set
    End Property
    
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property authorizationNo() As AttributeType
        Get
            Return Me.authorizationNoField
        End Get
        Set
            Me.authorizationNoField = value
            Me.RaisePropertyChanged("authorizationNo")
        End Set
    End Property
    
    Public Property authorizationDate() As AttributeType
        Get
            Return Me.authorizationDateField
        End Get
        Set
            Me.authorizationDateField = value
            Me.RaisePropertyChanged("authorizationDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds its own AttributeType value. Nothing in this class links it to another
    ''' AePProETypeAttributes instance.
    ''' </summary>
    Public Property parentProposal() As AttributeType
        Get
            Return Me.parentProposalField
        End Get
        Set
            Me.parentProposalField = value
            Me.RaisePropertyChanged("parentProposal")
        End Set
    End Property
    
    Public Property problemCode() As AttributeType
        Get
            Return Me.problemCodeField
        End Get
        Set
            Me.problemCodeField = value
            Me.RaisePropertyChanged("problemCode")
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
    
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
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
    
    Public Property processedYn() As AttributeType
        Get
            Return Me.processedYnField
        End Get
        Set
            Me.processedYnField = value
            Me.RaisePropertyChanged("processedYn")
        End Set
    End Property
    
    ''' <summary>
    ''' cashFlow1 through cashFlow5 are five separate elements, not an array. Each is set and
    ''' notified on its own and is written in numeric order because of declaration order.
    ''' </summary>
    Public Property cashFlow1() As AttributeType
        Get
            Return Me.cashFlow1Field
        End Get
        Set
            Me.cashFlow1Field = value
            Me.RaisePropertyChanged("cashFlow1")
        End Set
    End Property
    
    Public Property cashFlow2() As AttributeType
        Get
            Return Me.cashFlow2Field
        End Get
        Set
            Me.cashFlow2Field = value
            Me.RaisePropertyChanged("cashFlow2")
        End Set
    End Property
    
    Public Property cashFlow3() As AttributeType
        Get
            Return Me.cashFlow3Field
        End Get
        Set
            Me.cashFlow3Field = value
            Me.RaisePropertyChanged("cashFlow3")
        End Set
    End Property
    
    Public Property cashFlow4() As AttributeType
        Get
            Return Me.cashFlow4Field
        End Get
        Set
            Me.cashFlow4Field = value
            Me.RaisePropertyChanged("cashFlow4")
        End Set
    End Property
    
    Public Property cashFlow5() As AttributeType
        Get
            Return Me.cashFlow5Field
        End Get
        Set
            Me.cashFlow5Field = value
            Me.RaisePropertyChanged("cashFlow5")
        End Set
    End Property
    
    Public Property fcaExtent() As AttributeType
        Get
            Return Me.fcaExtentField
        End Get
        Set
            Me.fcaExtentField = value
            Me.RaisePropertyChanged("fcaExtent")
        End Set
    End Property
    
    Public Property fcaPriority() As AttributeType
        Get
            Return Me.fcaPriorityField
        End Get
        Set
            Me.fcaPriorityField = value
            Me.RaisePropertyChanged("fcaPriority")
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
    
    Public Property programFy() As AttributeType
        Get
            Return Me.programFyField
        End Get
        Set
            Me.programFyField = value
            Me.RaisePropertyChanged("programFy")
        End Set
    End Property
    
    ''' <summary>
    ''' longitude, latitude and altitude are written in that order. As AttributeType values, no
    ''' coordinate range is enforced here.
    ''' </summary>
    Public Property longitude() As AttributeType
        Get
            Return Me.longitudeField
        End Get
        Set
            Me.longitudeField = value
            Me.RaisePropertyChanged("longitude")
        End Set
    End Property
    
    Public Property latitude() As AttributeType
        Get
            Return Me.latitudeField
        End Get
        Set
            Me.latitudeField = value
            Me.RaisePropertyChanged("latitude")
        End Set
    End Property
    
    Public Property altitude() As AttributeType
        Get
            Return Me.altitudeField
        End Get
        Set
            Me.altitudeField = value
            Me.RaisePropertyChanged("altitude")
        End Set
    End Property
    
    Public Property enforceDistYn() As AttributeType
        Get
            Return Me.enforceDistYnField
        End Get
        Set
            Me.enforceDistYnField = value
            Me.RaisePropertyChanged("enforceDistYn")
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
    
    Public Property woPriCode() As AttributeType
        Get
            Return Me.woPriCodeField
        End Get
        Set
            Me.woPriCodeField = value
            Me.RaisePropertyChanged("woPriCode")
        End Set
    End Property
    
    Public Property reactorTranxNum() As AttributeType
        Get
            Return Me.reactorTranxNumField
        End Get
        Set
            Me.reactorTranxNumField = value
            Me.RaisePropertyChanged("reactorTranxNum")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last of the 52 members, so its element closes the attributes block.
    ''' </summary>
    Public Property deficiencyId() As AttributeType
        Get
            Return Me.deficiencyIdField
        End Get
        Set
            Me.deficiencyIdField = value
            Me.RaisePropertyChanged("deficiencyId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same helper as in the other classes: it raises the event with Me and the given name, without
    ''' comparing values.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The child arrays of an AePProE record. Each one is written as a wrapper named after its
''' property, with item elements named by XmlArrayItem.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The array fields start as Nothing, so a freshly created instance serializes with no list
    ''' wrappers at all.
    ''' </summary>
    Private aePPhsEListField() As AePPhsEType
    
    Private aePProCListField() As AePProCType
    
    Private aePProEUdfListField() As AePProEUdfType
    
    Private aePProOffsetListField() As AePProOffsetType
    
    ''' <summary>
    ''' Each AePPhsEType entry is written as an aePPhsE element. Because IsNullable is False,
    ''' Nothing entries are dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePPhsE", IsNullable:=false)>  _
    Public Property aePPhsEList() As AePPhsEType()
        Get
            Return Me.aePPhsEListField
        End Get
        Set
            Me.aePPhsEListField = value
            Me.RaisePropertyChanged("aePPhsEList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aePProC", IsNullable:=false)>  _
    Public Property aePProCList() As AePProCType()
        Get
            Return Me.aePProCListField
        End Get
        Set
            ' Assigning a new array raises the notification, but editing entries of the stored
            ' array does not.
            Me.aePProCListField = value
            Me.RaisePropertyChanged("aePProCList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aePProEUdf", IsNullable:=false)>  _
    Public Property aePProEUdfList() As AePProEUdfType()
        Get
            Return Me.aePProEUdfListField
        End Get
        Set
            Me.aePProEUdfListField = value
            Me.RaisePropertyChanged("aePProEUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' This list comes last, after the UDF list, because declaration order applies when no Order is
    ''' given.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePProOffset", IsNullable:=false)>  _
    Public Property aePProOffsetList() As AePProOffsetType()
        Get
            Return Me.aePProOffsetListField
        End Get
        Set
            Me.aePProOffsetListField = value
            Me.RaisePropertyChanged("aePProOffsetList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A wrapper whose only child is the components element. It is the type of
''' findWorkOrderDocumentDTOByDocument.workOrderDocumentDTO.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class WorkOrderDocumentDTOType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private componentsField As WorkOrderDocumentDTOTypeComponents
    
    ''' <summary>
    ''' Order 0 is set even though this is the only element. Keeping it means a later element added
    ''' here must also carry an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property components() As WorkOrderDocumentDTOTypeComponents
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

''' <summary>
''' Holds at most one each of AePProE, AePPhsE and AePProS. Nothing here prevents setting all three
''' at once; any left as Nothing is omitted from the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class WorkOrderDocumentDTOTypeComponents
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePProEField As AePProEType
    
    Private aePPhsEField As AePPhsEType
    
    Private aePProSField As AePProSType
    
    ''' <summary>
    ''' There is no Order here, so aePProE is written first, following declaration order.
    ''' </summary>
    Public Property aePProE() As AePProEType
        Get
            Return Me.aePProEField
        End Get
        Set
            Me.aePProEField = value
            Me.RaisePropertyChanged("aePProE")
        End Set
    End Property
    
    Public Property aePPhsE() As AePPhsEType
        Get
            Return Me.aePPhsEField
        End Get
        Set
            Me.aePPhsEField = value
            Me.RaisePropertyChanged("aePPhsE")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the third component element. Like the other two, it is written only when not
    ''' Nothing.
    ''' </summary>
    Public Property aePProS() As AePProSType
        Get
            Return Me.aePProSField
        End Get
        Set
            Me.aePProSField = value
            Me.RaisePropertyChanged("aePProS")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A WCF message contract. IsWrapped:=false places the body member directly in the message body,
''' with no extra wrapper element named after this class. EditorBrowsable Advanced can hide the type
''' from default IntelliSense lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeCpConsultInvRequest
    
    ''' <summary>
    ''' A public field rather than a property, so assigning it raises no notification.
    ''' MessageBodyMember puts it in the service's namespace as body part 0, the only part in this
    ''' contract.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCpConsultInv As OnlineForms.MiviRa.updateAeCpConsultInv
    
    ''' <summary>
    ''' The parameterless constructor leaves updateAeCpConsultInv as Nothing until a caller assigns
    ''' the field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' A convenience constructor that fills the single body member in one step.
    ''' </summary>
    Public Sub New(ByVal updateAeCpConsultInv As OnlineForms.MiviRa.updateAeCpConsultInv)
        MyBase.New
        ' Me is required because the parameter has the same name as the field. Without it, the
        ' assignment would set the parameter to itself.
        Me.updateAeCpConsultInv = updateAeCpConsultInv
    End Sub
End Class
