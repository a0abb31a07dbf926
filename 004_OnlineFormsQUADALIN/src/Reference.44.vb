' Plain data classes that the .NET XmlSerializer maps to and from XML in one fixed namespace.
' AeCApiDType is a named record with two ordered child elements: an anonymous attributes block of
' AttributeType values and an anonymous details block. The details block holds two arrays, one of
' AeCApiDUdfType and one of AeCApoESubDetType. AeCApiDUdfType repeats the same
' attributes-then-details shape. Every property setter stores the value first and then raises
' PropertyChanged with the property's name, so bound listeners always read the new value.
Option Strict On
Option Explicit On



''' <summary>
''' The XmlType attribute gives this class a named schema type in the service namespace.
''' Serializable permits runtime serialization, and DebuggerStepThrough makes the debugger step over
''' these trivial accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for the attributes element. It starts as Nothing, and the serializer leaves
    ''' out a null reference-typed element unless IsNullable is set, which it is not here.
    ''' </summary>
    Private attributesField As AeCApiDTypeAttributes
    
    Private detailsField As AeCApiDTypeDetails
    
    ''' <summary>
    ''' Once any element of a type carries an Order, all of its elements must. The serializer writes
    ''' attributes (0) before details (1) and expects that same order when reading, so renumbering
    ''' changes the wire format.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The event is raised even when the new value equals the old one, because the setter
            ' does no comparison. Listeners therefore cannot treat a notification as proof of a
            ' change.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setting a property
    ''' with no subscribers is harmless.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The name is passed as a string literal from each setter. Renaming a property without
    ''' updating its literal makes listeners receive a name that no longer matches any property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType:=true maps this class to an inline schema type with no name of its own. Its XML
''' element name comes from the property that holds it, here the attributes property of AeCApiDType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field in this class is an AttributeType. None of the properties has an XmlElement
    ''' attribute, so each serialized element name is exactly the property name as written,
    ''' including its casing.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private itemField As AttributeType
    
    Private itemQtyField As AttributeType
    
    Private itemUnitCostField As AttributeType
    
    Private itemInvAmtField As AttributeType
    
    Private itemTaxAmtField As AttributeType
    
    Private invoiceLineField As AttributeType
    
    Private receivedQtyField As AttributeType
    
    Private invoiceQtyPriorField As AttributeType
    
    Private invoiceQtyAcceptField As AttributeType
    
    Private acceptRejectField As AttributeType
    
    Private poLineField As AttributeType
    
    Private invoiceUnitPriceField As AttributeType
    
    Private subledgerTypeField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private longDescField As AttributeType
    
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private invoiceMarkupAmtField As AttributeType
    
    Private invoiceTax1AmtField As AttributeType
    
    Private invoiceTax2AmtField As AttributeType
    
    Private invoiceTaxRebateAmtField As AttributeType
    
    Private invoiceShipAmtField As AttributeType
    
    Private invoiceDiscountAmtField As AttributeType
    
    Private overrideTermsYnField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private miscelChargeField As AttributeType
    
    Private voidYnField As AttributeType
    
    Private origLineSeqField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private extRefcodeField As AttributeType
    
    ''' <summary>
    ''' Each property below has the same form: the getter returns its backing field, and the setter
    ''' assigns it and then raises PropertyChanged with the matching name. A new property must keep
    ''' that pair in step.
    ''' </summary>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    Public Property item() As AttributeType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("item")
        End Set
    End Property
    
    Public Property itemQty() As AttributeType
        Get
            Return Me.itemQtyField
        End Get
        Set
            Me.itemQtyField = value
            Me.RaisePropertyChanged("itemQty")
        End Set
    End Property
    
    Public Property itemUnitCost() As AttributeType
        Get
            Return Me.itemUnitCostField
        End Get
        Set
            Me.itemUnitCostField = value
            Me.RaisePropertyChanged("itemUnitCost")
        End Set
    End Property
    
    Public Property itemInvAmt() As AttributeType
        Get
            Return Me.itemInvAmtField
        End Get
        Set
            Me.itemInvAmtField = value
            Me.RaisePropertyChanged("itemInvAmt")
        End Set
    End Property
    
    Public Property itemTaxAmt() As AttributeType
        Get
            Return Me.itemTaxAmtField
        End Get
        Set
            Me.itemTaxAmtField = value
            Me.RaisePropertyChanged("itemTaxAmt")
        End Set
    End Property
    
    ''' <summary>
    ''' invoiceLine, poLine and lineSeq are three separate fields, and setting one never fills the
    ''' others. Each must be assigned on its own before serializing.
    ''' </summary>
    Public Property invoiceLine() As AttributeType
        Get
            Return Me.invoiceLineField
        End Get
        Set
            Me.invoiceLineField = value
            Me.RaisePropertyChanged("invoiceLine")
        End Set
    End Property
    
    Public Property receivedQty() As AttributeType
        Get
            Return Me.receivedQtyField
        End Get
        Set
            Me.receivedQtyField = value
            Me.RaisePropertyChanged("receivedQty")
        End Set
    End Property
    
    Public Property invoiceQtyPrior() As AttributeType
        Get
            Return Me.invoiceQtyPriorField
        End Get
        Set
            Me.invoiceQtyPriorField = value
            Me.RaisePropertyChanged("invoiceQtyPrior")
        End Set
    End Property
    
    ''' <summary>
    ''' invoiceQtyAccept and invoiceQtyPrior are stored independently of itemQty and receivedQty.
    ''' The class computes nothing from them, so any relation between the quantities is up to the
    ''' caller.
    ''' </summary>
    Public Property invoiceQtyAccept() As AttributeType
        Get
            Return Me.invoiceQtyAcceptField
        End Get
        Set
            Me.invoiceQtyAcceptField = value
            Me.RaisePropertyChanged("invoiceQtyAccept")
        End Set
    End Property
    
    Public Property acceptReject() As AttributeType
        Get
            Return Me.acceptRejectField
        End Get
        Set
            Me.acceptRejectField = value
            Me.RaisePropertyChanged("acceptReject")
        End Set
    End Property
    
    Public Property poLine() As AttributeType
        Get
            Return Me.poLineField
        End Get
        Set
            Me.poLineField = value
            Me.RaisePropertyChanged("poLine")
        End Set
    End Property
    
    Public Property invoiceUnitPrice() As AttributeType
        Get
            Return Me.invoiceUnitPriceField
        End Get
        Set
            Me.invoiceUnitPriceField = value
            Me.RaisePropertyChanged("invoiceUnitPrice")
        End Set
    End Property
    
    Public Property subledgerType() As AttributeType
        Get
            Return Me.subledgerTypeField
        End Get
        Set
            Me.subledgerTypeField = value
            Me.RaisePropertyChanged("subledgerType")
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
    
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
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
    ''' tax1Amt and invoiceTax1Amt are distinct fields, and the same holds for the tax2, rebate,
    ''' ship, discount and markup pairs below. Assigning one member of a pair leaves its partner
    ''' unchanged and possibly null in the output.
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
    
    Public Property taxRebateAmt() As AttributeType
        Get
            Return Me.taxRebateAmtField
        End Get
        Set
            Me.taxRebateAmtField = value
            Me.RaisePropertyChanged("taxRebateAmt")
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
    
    Public Property invoiceMarkupAmt() As AttributeType
        Get
            Return Me.invoiceMarkupAmtField
        End Get
        Set
            Me.invoiceMarkupAmtField = value
            Me.RaisePropertyChanged("invoiceMarkupAmt")
        End Set
    End Property
    
    Public Property invoiceTax1Amt() As AttributeType
        Get
            Return Me.invoiceTax1AmtField
        End Get
        Set
            Me.invoiceTax1AmtField = value
            Me.RaisePropertyChanged("invoiceTax1Amt")
        End Set
    End Property
    
    Public Property invoiceTax2Amt() As AttributeType
        Get
            Return Me.invoiceTax2AmtField
        End Get
        Set
            Me.invoiceTax2AmtField = value
            Me.RaisePropertyChanged("invoiceTax2Amt")
        End Set
    End Property
    
    Public Property invoiceTaxRebateAmt() As AttributeType
        Get
            Return Me.invoiceTaxRebateAmtField
        End Get
        Set
            Me.invoiceTaxRebateAmtField = value
            Me.RaisePropertyChanged("invoiceTaxRebateAmt")
        End Set
    End Property
    
    Public Property invoiceShipAmt() As AttributeType
        Get
            Return Me.invoiceShipAmtField
        End Get
        Set
            Me.invoiceShipAmtField = value
            Me.RaisePropertyChanged("invoiceShipAmt")
        End Set
    End Property
    
    Public Property invoiceDiscountAmt() As AttributeType
        Get
            Return Me.invoiceDiscountAmtField
        End Get
        Set
            Me.invoiceDiscountAmtField = value
            Me.RaisePropertyChanged("invoiceDiscountAmt")
        End Set
    End Property
    
    ''' <summary>
    ''' Despite the Yn suffix, this property is an AttributeType like the rest, not a Boolean, so
    ''' whatever flag value it carries travels in that type's form.
    ''' </summary>
    Public Property overrideTermsYn() As AttributeType
        Get
            Return Me.overrideTermsYnField
        End Get
        Set
            Me.overrideTermsYnField = value
            Me.RaisePropertyChanged("overrideTermsYn")
        End Set
    End Property
    
    ''' <summary>
    ''' The XML element written for this property is named description, taken straight from the
    ''' property name.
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
    
    Public Property miscelCharge() As AttributeType
        Get
            Return Me.miscelChargeField
        End Get
        Set
            Me.miscelChargeField = value
            Me.RaisePropertyChanged("miscelCharge")
        End Set
    End Property
    
    ''' <summary>
    ''' voidYn is another AttributeType-typed flag. Nothing in this class reacts to its value.
    ''' </summary>
    Public Property voidYn() As AttributeType
        Get
            Return Me.voidYnField
        End Get
        Set
            Me.voidYnField = value
            Me.RaisePropertyChanged("voidYn")
        End Set
    End Property
    
    Public Property origLineSeq() As AttributeType
        Get
            Return Me.origLineSeqField
        End Get
        Set
            Me.origLineSeqField = value
            Me.RaisePropertyChanged("origLineSeq")
        End Set
    End Property
    
    ''' <summary>
    ''' adjTranxNo and origLineSeq sit beside tranxNo and lineSeq with no link between them in code,
    ''' and setting one pair does not touch the other.
    ''' </summary>
    Public Property adjTranxNo() As AttributeType
        Get
            Return Me.adjTranxNoField
        End Get
        Set
            Me.adjTranxNoField = value
            Me.RaisePropertyChanged("adjTranxNo")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last AttributeType property of the block. Properties added after it become the
    ''' last child elements of attributes.
    ''' </summary>
    Public Property extRefcode() As AttributeType
        Get
            Return Me.extRefcodeField
        End Get
        Set
            Me.extRefcodeField = value
            Me.RaisePropertyChanged("extRefcode")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is also an anonymous inline type. Its element name comes from the details property of
''' AeCApiDType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Array fields without an XmlArray attribute serialize as a wrapper element named after the
    ''' property, with one child per entry. A null array writes no wrapper, while an empty array
    ''' writes an empty wrapper.
    ''' </summary>
    Private aeCApiDUdfListField() As AeCApiDUdfType
    
    Private aeCApoESubDetListField() As AeCApoESubDetType
    
    ''' <summary>
    ''' Each array entry is written as an element named aeCApiDUdf. IsNullable:=false means a
    ''' Nothing entry is skipped rather than written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiDUdf", IsNullable:=false)>  _
    Public Property aeCApiDUdfList() As AeCApiDUdfType()
        Get
            Return Me.aeCApiDUdfListField
        End Get
        Set
            ' Only replacing the whole array raises the event. Changing an entry inside the
            ' existing array in place raises nothing from this class.
            Me.aeCApiDUdfListField = value
            Me.RaisePropertyChanged("aeCApiDUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Entries of this array are written as aeCApoESubDet elements, and Nothing entries are skipped
    ''' in the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDet", IsNullable:=false)>  _
    Public Property aeCApoESubDetList() As AeCApoESubDetType()
        Get
            Return Me.aeCApoESubDetListField
        End Get
        Set
            Me.aeCApoESubDetListField = value
            Me.RaisePropertyChanged("aeCApoESubDetList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This named schema type has the same two-part shape as AeCApiDType. Its attributes and details
''' classes are separate types, so the two records are not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCApiDUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCApiDUdfTypeAttributes
    
    Private detailsField As AeCApiDUdfTypeDetails
    
    ''' <summary>
    ''' The same rule as above applies: attributes is written before details, and changing either
    ''' Order number changes the required sequence in both directions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiDUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiDUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' As in the other setters, the field is assigned before the event is raised, so a
            ' handler reading details sees the new object.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each class defines its own copy of this helper and event rather than sharing a base class. A
    ''' change to the notification pattern must be repeated in every class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
