' Plain data holders for a purchase-order style XML payload: each class maps one XML element to
' typed properties so XmlSerializer can read and write it. Classes nest by reference: a type class
' has an attributes object and a details object, and details objects carry arrays of further type
' classes. Every property setter stores the new value and then raises PropertyChanged with the
' property's own name, so bound listeners see each change. Option Strict Off lets this file use
' implicit narrowing conversions and late binding without compile errors.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' Flat record of line-level values, each held as an AttributeType reference. AnonymousType:=true
''' maps the class to an inline schema type rather than a named one. None of the properties has an
''' XmlElement attribute, so each serializes as a child element named exactly after its property,
''' for example poCode becomes a poCode element. DebuggerStepThrough makes the debugger step over
''' these accessors, and DesignerCategory("code") opens the file in code view rather than a
''' designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for poCode; it stays Nothing until assigned, and XmlSerializer omits a null
    ''' element of this kind rather than writing an empty one.
    ''' </summary>
    Private poCodeField As AttributeType
    
    Private poItemField As AttributeType
    
    Private seqField As AttributeType
    
    Private warehouseField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private prCodeField As AttributeType
    
    Private prItemField As AttributeType
    
    ''' <summary>
    ''' Quantities here are AttributeType like every other field, not numeric, so this class does no
    ''' arithmetic, parsing or range checking on them.
    ''' </summary>
    Private itemQtyField As AttributeType
    
    ''' <summary>
    ''' distQty is kept separately from itemQty and invoicedQty; nothing in this class ties the
    ''' three together or checks one against another.
    ''' </summary>
    Private distQtyField As AttributeType
    
    Private invoicedQtyField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    Private locIdField As AttributeType
    
    ''' <summary>
    ''' tax1, tax2 and tax3 are three separate slots with no relationship enforced between them
    ''' here.
    ''' </summary>
    Private tax1Field As AttributeType
    
    Private tax2Field As AttributeType
    
    Private tax3Field As AttributeType
    
    Private preTaxAmountField As AttributeType
    
    ''' <summary>
    ''' subTotalTax12 and subTotalTax123 are stored values, not computed from tax1 to tax3 or
    ''' preTaxAmount. A caller that changes a tax field must also set these subtotals itself, or the
    ''' serialized output will carry stale totals.
    ''' </summary>
    Private subTotalTax12Field As AttributeType
    
    Private subTotalTax123Field As AttributeType
    
    Private tax5Field As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are plain stored values; nothing here stamps them automatically when
    ''' another property changes.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private binLocationField As AttributeType
    
    ''' <summary>
    ''' The amount fields tax1Amt, tax2Amt, taxRebateAmt, shipAmt, markupAmt and discountAmt are
    ''' independent, and no total across them is kept in this class.
    ''' </summary>
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    ''' <summary>
    ''' componentId and component are two separate elements; setting one does not update the other.
    ''' </summary>
    Private componentIdField As AttributeType
    
    Private componentField As AttributeType
    
    '''<remarks/>
    Public Property poCode() As AttributeType
        Get
            ' Returns the stored reference itself, so a caller that changes members of the
            ' returned object changes this record without raising PropertyChanged.
            Return Me.poCodeField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads poCode
            ' back during the event sees the new value; swapping these two lines would hand
            ' handlers the old value.
            Me.poCodeField = value
            ' There is no comparison with the old value, so assigning the same instance again
            ' still raises the event. The string must match the property name exactly, or
            ' listeners that filter by name will miss the change after a rename.
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property poItem() As AttributeType
        Get
            Return Me.poItemField
        End Get
        Set
            Me.poItemField = value
            Me.RaisePropertyChanged("poItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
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
    Public Property prCode() As AttributeType
        Get
            Return Me.prCodeField
        End Get
        Set
            Me.prCodeField = value
            Me.RaisePropertyChanged("prCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property prItem() As AttributeType
        Get
            Return Me.prItemField
        End Get
        Set
            Me.prItemField = value
            Me.RaisePropertyChanged("prItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property itemQty() As AttributeType
        Get
            ' Like every getter here, it returns the field unchanged, giving Nothing if itemQty
            ' was never set or was absent from the parsed XML.
            Return Me.itemQtyField
        End Get
        Set
            Me.itemQtyField = value
            Me.RaisePropertyChanged("itemQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property distQty() As AttributeType
        Get
            Return Me.distQtyField
        End Get
        Set
            Me.distQtyField = value
            Me.RaisePropertyChanged("distQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoicedQty() As AttributeType
        Get
            Return Me.invoicedQtyField
        End Get
        Set
            Me.invoicedQtyField = value
            Me.RaisePropertyChanged("invoicedQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax1() As AttributeType
        Get
            Return Me.tax1Field
        End Get
        Set
            Me.tax1Field = value
            Me.RaisePropertyChanged("tax1")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax2() As AttributeType
        Get
            Return Me.tax2Field
        End Get
        Set
            Me.tax2Field = value
            Me.RaisePropertyChanged("tax2")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax3() As AttributeType
        Get
            Return Me.tax3Field
        End Get
        Set
            Me.tax3Field = value
            Me.RaisePropertyChanged("tax3")
        End Set
    End Property
    
    '''<remarks/>
    Public Property preTaxAmount() As AttributeType
        Get
            Return Me.preTaxAmountField
        End Get
        Set
            Me.preTaxAmountField = value
            Me.RaisePropertyChanged("preTaxAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subTotalTax12() As AttributeType
        Get
            Return Me.subTotalTax12Field
        End Get
        Set
            ' Assigning a subtotal raises only its own notification; no dependent property is
            ' re-raised.
            Me.subTotalTax12Field = value
            Me.RaisePropertyChanged("subTotalTax12")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subTotalTax123() As AttributeType
        Get
            Return Me.subTotalTax123Field
        End Get
        Set
            Me.subTotalTax123Field = value
            Me.RaisePropertyChanged("subTotalTax123")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax5() As AttributeType
        Get
            Return Me.tax5Field
        End Get
        Set
            Me.tax5Field = value
            Me.RaisePropertyChanged("tax5")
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
    Public Property discountAmt() As AttributeType
        Get
            Return Me.discountAmtField
        End Get
        Set
            Me.discountAmtField = value
            Me.RaisePropertyChanged("discountAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property binLocation() As AttributeType
        Get
            Return Me.binLocationField
        End Get
        Set
            Me.binLocationField = value
            Me.RaisePropertyChanged("binLocation")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax1Amt() As AttributeType
        Get
            Return Me.tax1AmtField
        End Get
        Set
            Me.tax1AmtField = value
            Me.RaisePropertyChanged("tax1Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax2Amt() As AttributeType
        Get
            Return Me.tax2AmtField
        End Get
        Set
            Me.tax2AmtField = value
            Me.RaisePropertyChanged("tax2Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property taxRebateAmt() As AttributeType
        Get
            Return Me.taxRebateAmtField
        End Get
        Set
            Me.taxRebateAmtField = value
            Me.RaisePropertyChanged("taxRebateAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shipAmt() As AttributeType
        Get
            Return Me.shipAmtField
        End Get
        Set
            Me.shipAmtField = value
            Me.RaisePropertyChanged("shipAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markupAmt() As AttributeType
        Get
            Return Me.markupAmtField
        End Get
        Set
            Me.markupAmtField = value
            Me.RaisePropertyChanged("markupAmt")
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
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    '''<remarks/>
    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property component() As AttributeType
        Get
            Return Me.componentField
        End Get
        Set
            Me.componentField = value
            ' Last property of the record; the same store-then-notify order applies to it as to
            ' every other property.
            Me.RaisePropertyChanged("component")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged so data-binding code can subscribe; only the setters in
    ''' this class raise it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared helper that every setter calls. It is Protected so a derived class can raise the same
    ''' event for its own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent with no subscribers does nothing, so no null check is
        ' needed. A new EventArgs is created on every call, and handlers run synchronously on the
        ' setter's thread before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the account entries as a plain array. With XmlArrayItem("aeIPoePAcct"), the property
    ''' serializes as a wrapper element named aeIPoePAcctList containing one aeIPoePAcct element per
    ''' item. IsNullable:=false means null entries are skipped rather than written with xsi:nil.
    ''' </summary>
    Private aeIPoePAcctListField() As AeIPoePAcctType
    
    ''' <summary>
    ''' Same wrapper-and-item layout as the account list, with aeIPoePFund as the item element name.
    ''' An empty array gives an empty wrapper element, while Nothing gives no wrapper element at
    ''' all.
    ''' </summary>
    Private aeIPoePFundListField() As AeIPoePFundType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePAcct", IsNullable:=false)>  _
    Public Property aeIPoePAcctList() As AeIPoePAcctType()
        Get
            ' Returns the live array, so replacing an element in place, as in list(0) = x, changes
            ' this object without raising PropertyChanged; only assigning a whole new array
            ' notifies.
            Return Me.aeIPoePAcctListField
        End Get
        Set
            ' Stores the caller's array reference as-is, so later edits to that array by the
            ' caller are visible here.
            Me.aeIPoePAcctListField = value
            Me.RaisePropertyChanged("aeIPoePAcctList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePFund", IsNullable:=false)>  _
    Public Property aeIPoePFundList() As AeIPoePFundType()
        Get
            ' Same reference-returning behaviour as aeIPoePAcctList: changes to elements are
            ' silent.
            Return Me.aeIPoePFundListField
        End Get
        Set
            Me.aeIPoePFundListField = value
            ' Raised only when the whole array reference is replaced, never for per-item edits.
            Me.RaisePropertyChanged("aeIPoePFundList")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners on this object are told only about the two list properties being replaced, not
    ''' about changes inside the items they contain.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this details object, so a handler that watches both lists must check
        ' PropertyName to tell them apart.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Pairs an attributes block with a details block. This class uses a named schema type, not an
    ''' anonymous one, because it is the item type referenced by aeIPoePFundList.
    ''' </summary>
    Private attributesField As AeIPoePFundTypeAttributes
    
    ''' <summary>
    ''' Both children are Nothing until set, and the serializer skips whichever one is null.
    ''' </summary>
    Private detailsField As AeIPoePFundTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoePFundTypeAttributes
        Get
            ' XmlElement Order:=0 on this property and Order:=1 on details make the serializer
            ' write attributes before details and expect them in that order when reading. Once any
            ' member of a class carries Order, every serialized member of that class must carry
            ' one, so a newly added property here needs an Order value too.
            Return Me.attributesField
        End Get
        Set
            ' Replacing the attributes object raises a notification here; edits made inside the
            ' old or new attributes object raise only on that object.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoePFundTypeDetails
        Get
            ' Returns the details object by reference, so changes made through it are not reported
            ' on this parent.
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
Public Class AeIPoePFundTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Fields keyed to a fund line, each one an AttributeType element named after its property.
    ''' </summary>
    Private poCodeField As AttributeType
    
    Private poItemField As AttributeType
    
    Private seqField As AttributeType
    
    ''' <summary>
    ''' fundingSource is stored as-is; no lookup or check against any other record happens here.
    ''' </summary>
    Private fundingSourceField As AttributeType
    
    Private encumbranceAmtField As AttributeType
    
    ''' <summary>
    ''' seq, sequence, refSequence and seqNo are four distinct elements. They are not aliases, so
    ''' each must be set on its own, and renaming any of them changes the XML element name.
    ''' </summary>
    Private sequenceField As AttributeType
    
    Private refSequenceField As AttributeType
    
    ''' <summary>
    ''' seqNo is the fourth sequence-like value; none of the four is derived from another.
    ''' </summary>
    Private seqNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property poItem() As AttributeType
        Get
            Return Me.poItemField
        End Get
        Set
            Me.poItemField = value
            Me.RaisePropertyChanged("poItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingSource() As AttributeType
        Get
            Return Me.fundingSourceField
        End Get
        Set
            Me.fundingSourceField = value
            Me.RaisePropertyChanged("fundingSource")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encumbranceAmt() As AttributeType
        Get
            Return Me.encumbranceAmtField
        End Get
        Set
            ' Store-then-notify, as in every setter in this file; the amount is not parsed or
            ' validated.
            Me.encumbranceAmtField = value
            Me.RaisePropertyChanged("encumbranceAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
        End Set
    End Property
    
    '''<remarks/>
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            ' The event name string is hard-coded and must stay in step with the property name.
            Me.RaisePropertyChanged("seqNo")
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
            ' Last property of the fund attributes; no timestamp or clerk value is filled in
            ' automatically.
            Me.RaisePropertyChanged("editClerk")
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
Public Class AeIPoePFundTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This details class declares no properties, so it serializes as an empty element and its
    ''' helper below is not called from within the class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Kept so that derived classes can raise notifications, matching the other classes in the
        ' file.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeEAcctType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Named schema type for an account entry, pairing attributes with details under the same
    ''' Order-based element sequence used by the fund type.
    ''' </summary>
    Private attributesField As AeIPoeEAcctTypeAttributes
    
    ''' <summary>
    ''' Details for an account entry; the referenced class declares no properties of its own.
    ''' </summary>
    Private detailsField As AeIPoeEAcctTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoeEAcctTypeAttributes
        Get
            ' Order:=0 means attributes must come before details in the XML; input with the two
            ' reversed does not match this ordering.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoeEAcctTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The same no-equality-check notification rule applies: assigning the current instance
            ' again still fires.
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
Public Class AeIPoeEAcctTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Account-level values. The layout resembles the fund attributes but uses fundingCode and
    ''' subCode instead of poItem, seq, fundingSource and sequence.
    ''' </summary>
    Private poCodeField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' encumbranceAmt here is separate from the field of the same name in the fund attributes; the
    ''' two are not linked.
    ''' </summary>
    Private encumbranceAmtField As AttributeType
    
    ''' <summary>
    ''' refSequence and seqNo are each serialized as their own element, with no derivation between
    ''' them.
    ''' </summary>
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            ' Changing subCode does not touch fundingCode; consistency between the two is up to
            ' the caller.
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encumbranceAmt() As AttributeType
        Get
            Return Me.encumbranceAmtField
        End Get
        Set
            Me.encumbranceAmtField = value
            Me.RaisePropertyChanged("encumbranceAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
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
            ' Final account attribute; every setter follows the same store-then-notify order.
            Me.RaisePropertyChanged("editClerk")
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
Public Class AeIPoeEAcctTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Carries no serializable members, so this details object appears in the XML as an empty
    ''' element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Only reachable from a derived class, since this class has no setter of its own that
        ' calls it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeEFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Named schema type for an E-series fund entry, with the same attributes-then-details layout
    ''' as the other type classes.
    ''' </summary>
    Private attributesField As AeIPoeEFundTypeAttributes
    
    ''' <summary>
    ''' Child details object; Nothing means the element is left out of the output entirely.
    ''' </summary>
    Private detailsField As AeIPoeEFundTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoeEFundTypeAttributes
        Get
            ' Order:=0 puts the attributes element first; details at Order:=1 follows it.
            Return Me.attributesField
        End Get
        Set
            ' Notifies on replacement of the attributes object only; edits inside it are not
            ' reported here.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoeEFundTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assign before notify, so handlers reading details get the new reference.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Subscribers hear about only the two child properties of this object being replaced.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised synchronously, so an exception thrown by a handler propagates out of the property
        ' setter that triggered it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
