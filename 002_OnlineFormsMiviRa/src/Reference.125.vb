''' <summary>
''' Defines XML-serializable data classes and message contracts for calls to an XML web service, all
''' in one shared XML namespace. Each entity has the same shape. An outer class holds an ordered
''' attributes element followed by a details element. An anonymous attributes class holds
''' AttributeType values. An anonymous details class holds arrays of child entities, so AeIDisbEType
''' nests AeIDisbDType lines through AeIDisbETypeDetails. Request wrappers such as
''' findAeIWhsEByDocument carry one entity plus a facade XML attribute, which is written only when
''' facadeSpecified is True. The ...Request classes place one wrapper directly as the message body.
''' Every setter stores the value and then raises PropertyChanged with the property's name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIDisbEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Header values, serialized as the first child element; when Nothing, the attributes element
    ''' is left out of the XML rather than written empty.
    ''' </summary>
    Private attributesField As AeIDisbETypeAttributes
    
    ''' <summary>
    ''' Line container, omitted from the XML when Nothing, so a header with no lines can be sent
    ''' with details left unset.
    ''' </summary>
    Private detailsField As AeIDisbETypeDetails
    
    ''' <summary>
    ''' Order:=0 places attributes before details. Once one serialized member of a class carries
    ''' Order, XmlSerializer requires every other element member to carry one too. A new element
    ''' property added here therefore needs its own Order value, or building the serializer fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIDisbETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The field is assigned before the event is raised, so a handler that reads attributes
            ' inside PropertyChanged sees the new object. There is no equality check, so assigning
            ' the same reference again still raises the event.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 makes details follow attributes in the emitted XML; swapping the two numbers swaps
    ''' the element order the service receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIDisbETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared per class, because each class derives directly from Object. A handler attached to a
    ''' header does not hear changes made inside its attributes or details objects, since those
    ''' raise their own events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each setter passes its own property name as a literal string, so renaming a property without
    ''' updating that string leaves listeners watching the old name. It is Protected so a derived
    ''' class can raise the same event for members it adds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always this instance, and the args carry only the name, not old or new
        ' values, so a listener must read the property back to get the value. With no subscribers,
        ' RaiseEvent does nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType:=true maps this class to an inline, unnamed schema type under the attributes
''' element, so it is reachable only through AeIDisbEType.attributes. Its properties carry no Order,
''' so their element sequence follows the order the serializer reflects members in, which in
''' practice is declaration order. Appending new members at the end keeps existing output unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIDisbETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field here is an AttributeType and starts as Nothing. An unset field is not written,
    ''' so a caller fills only the values it wants to send.
    ''' </summary>
    Private docNoField As AttributeType
    
    Private createdByField As AttributeType
    
    Private dateCreatedField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    ''' <summary>
    ''' Without an XmlElementAttribute, the element name is the property name itself, docNo, so
    ''' renaming the property renames the XML element.
    ''' </summary>
    Public Property docNo() As AttributeType
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = value
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
    Public Property createdBy() As AttributeType
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("createdBy")
        End Set
    End Property
    
    Public Property dateCreated() As AttributeType
        Get
            Return Me.dateCreatedField
        End Get
        Set
            Me.dateCreatedField = value
            Me.RaisePropertyChanged("dateCreated")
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
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    ''' <summary>
    ''' Last serialized member of the header attributes; it is written after longDesc when set.
    ''' </summary>
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous container for the header's lines. Its only content is the aeIDisbDList array, so the
''' element carries no values of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIDisbETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A plain array, not a growable list. To add a line, a caller builds a new array (for example
    ''' growing 2 items to 3 with ReDim Preserve on a local copy) and assigns it through the
    ''' property. Changing an element in place raises no PropertyChanged.
    ''' </summary>
    Private aeIDisbDListField() As AeIDisbDType
    
    ''' <summary>
    ''' The array is written as a wrapper element named aeIDisbDList, holding one aeIDisbD element
    ''' per entry. IsNullable:=false skips Nothing entries instead of writing nil elements, so an
    ''' array of 3 with a Nothing in the middle yields 2 aeIDisbD elements. A Nothing array omits
    ''' the wrapper entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIDisbD", IsNullable:=false)>  _
    Public Property aeIDisbDList() As AeIDisbDType()
        Get
            Return Me.aeIDisbDListField
        End Get
        Set
            Me.aeIDisbDListField = value
            Me.RaisePropertyChanged("aeIDisbDList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named, non-anonymous type for one line. It mirrors the header's shape: an attributes element at
''' Order 0, then a details element at Order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIDisbDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Line-level values; when Nothing, the line is sent with no attributes element.
    ''' </summary>
    Private attributesField As AeIDisbDTypeAttributes
    
    Private detailsField As AeIDisbDTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIDisbDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' The details type for a line declares no serializable members. A non-null value is written as
    ''' an empty details element and Nothing omits it, so no data travels through this property
    ''' either way.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIDisbDTypeDetails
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
''' Anonymous type holding each per-line value as a separate AttributeType element. None is typed as
''' a number or date here, so quantities, amounts and dates pass through as whatever AttributeType
''' holds, and any parsing or range checking happens outside this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIDisbDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Per-line docNo. Nothing in this class ties it to the header's docNo, so keeping the two
    ''' consistent is up to the code that fills both.
    ''' </summary>
    Private docNoField As AttributeType
    
    Private itemNoField As AttributeType
    
    Private reversedQtyField As AttributeType
    
    Private revItemNoField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private warehouseField As AttributeType
    
    Private binLocationField As AttributeType
    
    Private sourceDocTypeField As AttributeType
    
    Private sourceDocNumField As AttributeType
    
    Private sourceDocItemField As AttributeType
    
    Private sourceDocSubSeqField As AttributeType
    
    Private vendPartField As AttributeType
    
    Private vendQtyField As AttributeType
    
    Private unitCostField As AttributeType
    
    Private poCodeField As AttributeType
    
    Private poItemField As AttributeType
    
    Private poSubDetailLineField As AttributeType
    
    Private partField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private longDescField As AttributeType
    
    Private extRefcodeField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private tax1RebateAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private invoiceQtyField As AttributeType
    
    Private invoiceTranxNoField As AttributeType
    
    Private invoiceLineSeqField As AttributeType
    
    Private invoiceSeqField As AttributeType
    
    Private invoiceUnitCostField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private componentField As AttributeType
    
    Private entryDateField As AttributeType
    
    Public Property docNo() As AttributeType
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = value
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
    Public Property itemNo() As AttributeType
        Get
            Return Me.itemNoField
        End Get
        Set
            Me.itemNoField = value
            Me.RaisePropertyChanged("itemNo")
        End Set
    End Property
    
    Public Property reversedQty() As AttributeType
        Get
            Return Me.reversedQtyField
        End Get
        Set
            Me.reversedQtyField = value
            Me.RaisePropertyChanged("reversedQty")
        End Set
    End Property
    
    Public Property revItemNo() As AttributeType
        Get
            Return Me.revItemNoField
        End Get
        Set
            Me.revItemNoField = value
            Me.RaisePropertyChanged("revItemNo")
        End Set
    End Property
    
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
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
    
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    Public Property binLocation() As AttributeType
        Get
            Return Me.binLocationField
        End Get
        Set
            Me.binLocationField = value
            Me.RaisePropertyChanged("binLocation")
        End Set
    End Property
    
    ''' <summary>
    ''' sourceDocType, sourceDocNum, sourceDocItem and sourceDocSubSeq are four separate elements.
    ''' This class neither combines them nor checks that they are set together.
    ''' </summary>
    Public Property sourceDocType() As AttributeType
        Get
            Return Me.sourceDocTypeField
        End Get
        Set
            Me.sourceDocTypeField = value
            Me.RaisePropertyChanged("sourceDocType")
        End Set
    End Property
    
    Public Property sourceDocNum() As AttributeType
        Get
            Return Me.sourceDocNumField
        End Get
        Set
            Me.sourceDocNumField = value
            Me.RaisePropertyChanged("sourceDocNum")
        End Set
    End Property
    
    Public Property sourceDocItem() As AttributeType
        Get
            Return Me.sourceDocItemField
        End Get
        Set
            Me.sourceDocItemField = value
            Me.RaisePropertyChanged("sourceDocItem")
        End Set
    End Property
    
    Public Property sourceDocSubSeq() As AttributeType
        Get
            Return Me.sourceDocSubSeqField
        End Get
        Set
            Me.sourceDocSubSeqField = value
            Me.RaisePropertyChanged("sourceDocSubSeq")
        End Set
    End Property
    
    Public Property vendPart() As AttributeType
        Get
            Return Me.vendPartField
        End Get
        Set
            Me.vendPartField = value
            Me.RaisePropertyChanged("vendPart")
        End Set
    End Property
    
    Public Property vendQty() As AttributeType
        Get
            Return Me.vendQtyField
        End Get
        Set
            Me.vendQtyField = value
            Me.RaisePropertyChanged("vendQty")
        End Set
    End Property
    
    ''' <summary>
    ''' unitCost and invoiceUnitCost are independent elements, as are vendQty and invoiceQty. The
    ''' class derives nothing between them and only stores what is assigned.
    ''' </summary>
    Public Property unitCost() As AttributeType
        Get
            Return Me.unitCostField
        End Get
        Set
            Me.unitCostField = value
            Me.RaisePropertyChanged("unitCost")
        End Set
    End Property
    
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    Public Property poItem() As AttributeType
        Get
            Return Me.poItemField
        End Get
        Set
            Me.poItemField = value
            Me.RaisePropertyChanged("poItem")
        End Set
    End Property
    
    Public Property poSubDetailLine() As AttributeType
        Get
            Return Me.poSubDetailLineField
        End Get
        Set
            Me.poSubDetailLineField = value
            Me.RaisePropertyChanged("poSubDetailLine")
        End Set
    End Property
    
    Public Property part() As AttributeType
        Get
            Return Me.partField
        End Get
        Set
            Me.partField = value
            Me.RaisePropertyChanged("part")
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
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    Public Property extRefcode() As AttributeType
        Get
            Return Me.extRefcodeField
        End Get
        Set
            Me.extRefcodeField = value
            Me.RaisePropertyChanged("extRefcode")
        End Set
    End Property
    
    Public Property adjTranxNo() As AttributeType
        Get
            Return Me.adjTranxNoField
        End Get
        Set
            Me.adjTranxNoField = value
            Me.RaisePropertyChanged("adjTranxNo")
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
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    ''' <summary>
    ''' The amount fields from tax1Amt through discountAmt are independent, and no total is derived
    ''' here. An unset amount is omitted from the XML rather than sent as zero.
    ''' </summary>
    Public Property tax1Amt() As AttributeType
        Get
            Return Me.tax1AmtField
        End Get
        Set
            Me.tax1AmtField = value
            Me.RaisePropertyChanged("tax1Amt")
        End Set
    End Property
    
    Public Property tax2Amt() As AttributeType
        Get
            Return Me.tax2AmtField
        End Get
        Set
            Me.tax2AmtField = value
            Me.RaisePropertyChanged("tax2Amt")
        End Set
    End Property
    
    Public Property tax1RebateAmt() As AttributeType
        Get
            Return Me.tax1RebateAmtField
        End Get
        Set
            Me.tax1RebateAmtField = value
            Me.RaisePropertyChanged("tax1RebateAmt")
        End Set
    End Property
    
    Public Property shipAmt() As AttributeType
        Get
            Return Me.shipAmtField
        End Get
        Set
            Me.shipAmtField = value
            Me.RaisePropertyChanged("shipAmt")
        End Set
    End Property
    
    Public Property markupAmt() As AttributeType
        Get
            Return Me.markupAmtField
        End Get
        Set
            Me.markupAmtField = value
            Me.RaisePropertyChanged("markupAmt")
        End Set
    End Property
    
    Public Property discountAmt() As AttributeType
        Get
            Return Me.discountAmtField
        End Get
        Set
            Me.discountAmtField = value
            Me.RaisePropertyChanged("discountAmt")
        End Set
    End Property
    
    Public Property invoiceQty() As AttributeType
        Get
            Return Me.invoiceQtyField
        End Get
        Set
            Me.invoiceQtyField = value
            Me.RaisePropertyChanged("invoiceQty")
        End Set
    End Property
    
    Public Property invoiceTranxNo() As AttributeType
        Get
            Return Me.invoiceTranxNoField
        End Get
        Set
            Me.invoiceTranxNoField = value
            Me.RaisePropertyChanged("invoiceTranxNo")
        End Set
    End Property
    
    Public Property invoiceLineSeq() As AttributeType
        Get
            Return Me.invoiceLineSeqField
        End Get
        Set
            Me.invoiceLineSeqField = value
            Me.RaisePropertyChanged("invoiceLineSeq")
        End Set
    End Property
    
    Public Property invoiceSeq() As AttributeType
        Get
            Return Me.invoiceSeqField
        End Get
        Set
            Me.invoiceSeqField = value
            Me.RaisePropertyChanged("invoiceSeq")
        End Set
    End Property
    
    Public Property invoiceUnitCost() As AttributeType
        Get
            Return Me.invoiceUnitCostField
        End Get
        Set
            Me.invoiceUnitCostField = value
            Me.RaisePropertyChanged("invoiceUnitCost")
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
    
    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    Public Property component() As AttributeType
        Get
            Return Me.componentField
        End Get
        Set
            Me.componentField = value
            Me.RaisePropertyChanged("component")
        End Set
    End Property
    
    ''' <summary>
    ''' Final element of the line attributes; new fields appended after it leave the existing
    ''' element order intact.
    ''' </summary>
    Public Property entryDate() As AttributeType
        Get
            Return Me.entryDateField
        End Get
        Set
            Me.entryDateField = value
            Me.RaisePropertyChanged("entryDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Each line's attributes object has its own PropertyChanged, so a change here is not reported
    ''' through the containing AeIDisbDType or the header.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous type with no data members, so it serializes to an element with no content. No member
''' of this class calls RaisePropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIDisbDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named type for another entity with the same attributes-then-details layout; it is the payload
''' carried by findAeIWhsEByDocument.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIWhsEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeIWhsETypeAttributes
    
    Private detailsField As AeIWhsETypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIWhsETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIWhsETypeDetails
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
''' Request wrapper for a find-by-document call. aeIWhsE is the entity whose values are sent, list
''' holds the sort entries, and facade is an XML attribute on the wrapper element. The constructor
''' presets facade to INVENTORY, but that value is written only when facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIWhsEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Entity sent as the first child element; Nothing omits it.
    ''' </summary>
    Private aeIWhsEField As AeIWhsEType
    
    ''' <summary>
    ''' Sort entries, serialized after aeIWhsE; the content of each entry is defined by
    ''' SortObjectType.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Set in the constructor. During deserialization the serializer runs that constructor first,
    ''' so a message with no facade attribute leaves the value at INVENTORY.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Decides whether facade is emitted. It starts False, so a freshly built request carries no
    ''' facade attribute even though facadeField already holds INVENTORY.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Public parameterless constructor, which XmlSerializer needs and calls before assigning any
    ''' deserialized values.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Worked example: New findAeIWhsEByDocument() gives facade = INVENTORY and facadeSpecified
        ' = False, so serializing yields no facade attribute. Setting facadeSpecified = True then
        ' writes facade with the XML name of INVENTORY. Reading a message that lacks the attribute
        ' leaves facade at INVENTORY and facadeSpecified at False.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIWhsE() As AeIWhsEType
        Get
            Return Me.aeIWhsEField
        End Get
        Set
            Me.aeIWhsEField = value
            Me.RaisePropertyChanged("aeIWhsE")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray with Order:=1 puts the wrapper element, named list after the property, second in
    ''' the sequence. Each entry becomes a sortOrder element, and Nothing entries are dropped
    ''' because IsNullable is false.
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
    ''' XmlAttributeAttribute writes facade as an attribute of the request element rather than as a
    ''' child, so it takes no Order and does not affect the element sequence.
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
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with facade by name
    ''' (facade plus Specified), so renaming either one breaks the pairing, and facade would then
    ''' always be written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting facade does not turn this flag on. A caller who assigns facade must also set
            ' this to True for the value to be sent, and each assignment raises its own
            ' notification.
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
''' Update request wrapper holding one AeHEmpEType entity plus the same optional facade attribute,
''' here defaulting to HR instead of INVENTORY.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeHEmpE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Entity to update, written as the only child element; Nothing leaves the request element with
    ''' no children.
    ''' </summary>
    Private aeHEmpEField As AeHEmpEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default facade for this request is HR. As in the other wrappers, it reaches the XML
        ' only after facadeSpecified is set to True.
        Me.facadeField = FacadeType.HR
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeHEmpE() As AeHEmpEType
        Get
            Return Me.aeHEmpEField
        End Get
        Set
            Me.aeHEmpEField = value
            Me.RaisePropertyChanged("aeHEmpE")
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
    ''' Starts False. After deserialization it is True only when the incoming element carried a
    ''' facade attribute, which lets a caller tell an explicit HR apart from the constructor
    ''' default.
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
''' Message contract for the update call on AeIAqrR. IsWrapped:=false means WCF adds no wrapper
''' element of its own: the updateAeIAqrR object serializes directly as the body element, so that
''' element serves as the operation wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeIAqrRRequest
    
    ''' <summary>
    ''' The single body part. MessageBodyMember puts the body element in the service's shared
    ''' namespace, and Order 0 places it first. The field name doubles as the body element name, so
    ''' renaming the field changes the message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeIAqrR As updateAeIAqrR
    
    ''' <summary>
    ''' Parameterless constructor used when WCF builds the message while deserializing; it leaves
    ''' the body field Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores only a reference to the given wrapper, so later changes to that wrapper object are
    ''' seen through this request.
    ''' </summary>
    Public Sub New(ByVal updateAeIAqrR As updateAeIAqrR)
        MyBase.New
        Me.updateAeIAqrR = updateAeIAqrR
    End Sub
End Class

''' <summary>
''' Update wrapper for an AeIAqrRType entity, defaulting facade to INVENTORY; it is the body carried
''' by updateAeIAqrRRequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeIAqrR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Entity to update; the first and only child element.
    ''' </summary>
    Private aeIAqrRField As AeIAqrRType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Same INVENTORY default as findAeIWhsEByDocument, and the same rule applies:
        ' facadeSpecified must be True for the value to be sent.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIAqrR() As AeIAqrRType
        Get
            Return Me.aeIAqrRField
        End Get
        Set
            Me.aeIAqrRField = value
            Me.RaisePropertyChanged("aeIAqrR")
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
''' Anonymous attributes type for the AeBZoneCode entity, with six AttributeType members written in
''' declaration order when set and omitted while Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private zoneTypeField As AttributeType
    
    Private zoneCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' active is an AttributeType like the others, not a Boolean, so how it is represented is
    ''' decided by AttributeType, not by this class.
    ''' </summary>
    Private activeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' An explicit empty constructor, equivalent to the one VB would supply, giving the serializer
    ''' its public parameterless constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Property zoneType() As AttributeType
        Get
            Return Me.zoneTypeField
        End Get
        Set
            Me.zoneTypeField = value
            Me.RaisePropertyChanged("zoneType")
        End Set
    End Property
    
    Public Property zoneCode() As AttributeType
        Get
            Return Me.zoneCodeField
        End Get
        Set
            Me.zoneCodeField = value
            Me.RaisePropertyChanged("zoneCode")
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details for the AeBZoneCode entity, holding two independent child arrays. Neither array property
''' has an Order, so their sequence is the reflection order of the members, in practice the P list
''' before the C list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Nothing array omits its wrapper element, so either list may be sent alone or both left
    ''' out.
    ''' </summary>
    Private aeBZoneCodePListField() As AeBZoneCodePType
    
    Private aeBZoneCodeCListField() As AeBZoneCodeCType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Written as an aeBZoneCodePList wrapper with one aeBZoneCodeP element per entry; Nothing
    ''' entries are skipped because IsNullable is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBZoneCodeP", IsNullable:=false)>  _
    Public Property aeBZoneCodePList() As AeBZoneCodePType()
        Get
            Return Me.aeBZoneCodePListField
        End Get
        Set
            Me.aeBZoneCodePListField = value
            Me.RaisePropertyChanged("aeBZoneCodePList")
        End Set
    End Property
    
    ''' <summary>
    ''' The item name aeBZoneCodeC sets these entries apart from the P list, so a reader maps each
    ''' element back to the correct array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBZoneCodeC", IsNullable:=false)>  _
    Public Property aeBZoneCodeCList() As AeBZoneCodeCType()
        Get
            Return Me.aeBZoneCodeCListField
        End Get
        Set
            Me.aeBZoneCodeCListField = value
            Me.RaisePropertyChanged("aeBZoneCodeCList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named type for a P-level child of AeBZoneCode, again split into an attributes element at Order 0
''' and a details element at Order 1. Without AnonymousType, it gets a top-level schema type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodePType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeBZoneCodePTypeAttributes
    
    Private detailsField As AeBZoneCodePTypeDetails
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBZoneCodePTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBZoneCodePTypeDetails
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
''' Unwrapped message contract for the find-by-document call on AeBZoneCode. Its attributes are
''' listed in a different order from updateAeIAqrRRequest, which has no effect on behaviour.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeBZoneCodeByDocumentRequest
    
    ''' <summary>
    ''' Sole body member: the findAeBZoneCodeByDocument object becomes the body element in the
    ''' shared namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeBZoneCodeByDocument As findAeBZoneCodeByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's wrapper reference and does nothing further with it, so the wrapper
    ''' should be fully filled before the request is sent.
    ''' </summary>
    Public Sub New(ByVal findAeBZoneCodeByDocument As findAeBZoneCodeByDocument)
        MyBase.New
        Me.findAeBZoneCodeByDocument = findAeBZoneCodeByDocument
    End Sub
End Class
