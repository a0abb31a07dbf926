' Defines the objects that XmlSerializer writes to and reads from the XML body of one web-service
' call, plus the message contract that carries that body. A top-level record pairs an attributes
' object with a details object. Its details hold two arrays of child records, and each child
' record again pairs its own attributes and details objects. Every leaf value is an AttributeType.
' Every property setter stores the value and then raises PropertyChanged, and no class validates,
' copies or defaults what it is given, so whatever a caller assigns, including Nothing, is what
' gets serialized.
Option Strict On
Option Explicit On



''' <summary>
''' XmlTypeAttribute places this type's elements in the given XML namespace, and because
''' AnonymousType is not set it appears in the schema as a named type; the record serializes as two
''' ordered child elements, attributes then details.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing on a new instance; while it stays Nothing, XmlSerializer leaves the attributes
    ''' element out of the output instead of writing an empty one.
    ''' </summary>
    Private attributesField As AeCpConsultInvDTypeAttributes
    
    ''' <summary>
    ''' Holds the details child, which in turn carries the account and fund line arrays; also
    ''' Nothing until assigned.
    ''' </summary>
    Private detailsField As AeCpConsultInvDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvDTypeAttributes
        Get
            ' Hands back the stored reference itself, so edits made through it to the nested
            ' attributes object are reported only by that object's own PropertyChanged, not by
            ' this record's.
            Return Me.attributesField
        End Get
        Set
            ' The field is written before the event fires, so a handler that reads attributes back
            ' already sees the new value.
            Me.attributesField = value
            ' The string must match the property name exactly, because binding clients compare it
            ' against property names; the event fires on every assignment, even when the same
            ' reference is assigned again.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpConsultInvDTypeDetails
        Get
            ' Order:=1 keeps details after attributes in the XML. Once any serialized member of a
            ' type carries an explicit Order, XmlSerializer requires one on all of them, so a new
            ' property added here without Order would make building the serializer for this type
            ' fail.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Notifies under the name "details", mirroring the attributes setter.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Backs the INotifyPropertyChanged contract; handlers attached here receive this record as the
    ''' sender.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a subclass can announce changes to its own properties through the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no Nothing check is needed;
        ' otherwise handlers run synchronously before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AnonymousType:=true means this class is declared inline inside its parent's attributes
    ''' element rather than as a standalone named schema type. Each field below becomes one child
    ''' element named after its property, and no member here carries an Order.
    ''' </summary>
    Private transactionNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' Kept as an AttributeType like every other field; nothing in this class limits it to
    ''' particular values.
    ''' </summary>
    Private voidYnField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private componentField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private contractLineItemField As AttributeType
    
    ''' <summary>
    ''' Amounts are held as AttributeType rather than a numeric type, so this class does no
    ''' arithmetic or rounding and ties no amount to any other.
    ''' </summary>
    Private invoiceAmountField As AttributeType
    
    ''' <summary>
    ''' Stored independently of invoiceAmount; the class never compares the two or derives one from
    ''' the other.
    ''' </summary>
    Private acceptedAmountField As AttributeType
    
    Private longDescField As AttributeType
    
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    ''' <summary>
    ''' Like voidYn, a flag-style value that no code here checks or converts.
    ''' </summary>
    Private overrideTermsYnField As AttributeType
    
    Private invoiceDiscountAmtField As AttributeType
    
    ''' <summary>
    ''' Line-level and invoice-level variants of the tax, discount and markup figures are separate
    ''' fields, and neither is ever computed from the other here.
    ''' </summary>
    Private invoiceTax1AmtField As AttributeType
    
    Private invoiceTax2AmtField As AttributeType
    
    Private invoiceTaxRebateAmtField As AttributeType
    
    Private invoiceMarkupAmtField As AttributeType
    
    ''' <summary>
    ''' Nothing here derives this value from the other amounts; it is serialized only as assigned.
    ''' </summary>
    Private baseAmountField As AttributeType
    
    ''' <summary>
    ''' No date parsing or formatting happens in this class; the value goes out however the
    ''' AttributeType instance serializes itself.
    ''' </summary>
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' Last of the 27 fields; any of them left Nothing is simply absent from the serialized
    ''' attributes element.
    ''' </summary>
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property transactionNo() As AttributeType
        Get
            ' Returns the stored instance, so changing values inside it raises no PropertyChanged
            ' on this class.
            Return Me.transactionNoField
        End Get
        Set
            Me.transactionNoField = value
            ' Each setter in this class repeats the store-then-notify pattern with its own
            ' property name; renaming a property means updating the string too, or listeners keyed
            ' on the old name stop refreshing.
            Me.RaisePropertyChanged("transactionNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            ' Fires even if the same lineItem instance is assigned twice in a row, because the
            ' setter makes no comparison.
            Me.RaisePropertyChanged("lineItem")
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
    Public Property voidYn() As AttributeType
        Get
            Return Me.voidYnField
        End Get
        Set
            Me.voidYnField = value
            Me.RaisePropertyChanged("voidYn")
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
            Me.RaisePropertyChanged("component")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractLineItem() As AttributeType
        Get
            Return Me.contractLineItemField
        End Get
        Set
            Me.contractLineItemField = value
            Me.RaisePropertyChanged("contractLineItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceAmount() As AttributeType
        Get
            Return Me.invoiceAmountField
        End Get
        Set
            Me.invoiceAmountField = value
            ' A handler that recomputes totals from several amounts sees each amount change as a
            ' separate event, one per setter call.
            Me.RaisePropertyChanged("invoiceAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property acceptedAmount() As AttributeType
        Get
            Return Me.acceptedAmountField
        End Get
        Set
            Me.acceptedAmountField = value
            Me.RaisePropertyChanged("acceptedAmount")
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
    Public Property overrideTermsYn() As AttributeType
        Get
            Return Me.overrideTermsYnField
        End Get
        Set
            Me.overrideTermsYnField = value
            ' Same pattern as voidYn; listeners get the name "overrideTermsYn".
            Me.RaisePropertyChanged("overrideTermsYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceDiscountAmt() As AttributeType
        Get
            Return Me.invoiceDiscountAmtField
        End Get
        Set
            Me.invoiceDiscountAmtField = value
            Me.RaisePropertyChanged("invoiceDiscountAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTax1Amt() As AttributeType
        Get
            Return Me.invoiceTax1AmtField
        End Get
        Set
            Me.invoiceTax1AmtField = value
            Me.RaisePropertyChanged("invoiceTax1Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTax2Amt() As AttributeType
        Get
            Return Me.invoiceTax2AmtField
        End Get
        Set
            Me.invoiceTax2AmtField = value
            Me.RaisePropertyChanged("invoiceTax2Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTaxRebateAmt() As AttributeType
        Get
            Return Me.invoiceTaxRebateAmtField
        End Get
        Set
            Me.invoiceTaxRebateAmtField = value
            Me.RaisePropertyChanged("invoiceTaxRebateAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceMarkupAmt() As AttributeType
        Get
            Return Me.invoiceMarkupAmtField
        End Get
        Set
            Me.invoiceMarkupAmtField = value
            Me.RaisePropertyChanged("invoiceMarkupAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property baseAmount() As AttributeType
        Get
            Return Me.baseAmountField
        End Get
        Set
            Me.baseAmountField = value
            ' Passing a property name that does not exist would still raise the event, but a bound
            ' client would find nothing matching it to refresh.
            Me.RaisePropertyChanged("baseAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' Notifies after the edit date is stored; nothing in this class stamps it
            ' automatically.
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
            ' Last notifying setter of this class; like the others it accepts Nothing and reports
            ' it as a change.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Separate event from the parent record's, so a listener on the parent record does not hear
    ''' changes made inside this object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised synchronously, so an exception thrown by a handler propagates out of the property
        ' setter that triggered it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Array of account lines. Nothing omits the whole list element, while a zero-length array
    ''' writes an empty list element, so the two cases differ in the XML.
    ''' </summary>
    Private aeCpConsultInvDAcctListField() As AeCpConsultInvDAcctType
    
    ''' <summary>
    ''' Array of fund lines, serialized like the account array but with its own item element name.
    ''' </summary>
    Private aeCpConsultInvDFundListField() As AeCpConsultInvDFundType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvDAcct", IsNullable:=false)>  _
    Public Property aeCpConsultInvDAcctList() As AeCpConsultInvDAcctType()
        Get
            ' Returns the array itself, so writing into its slots changes this object's data
            ' without raising PropertyChanged; only assigning a whole new array notifies.
            Return Me.aeCpConsultInvDAcctListField
        End Get
        Set
            ' The array reference is stored as given, not copied, so the caller and this object
            ' share the same slots afterward.
            Me.aeCpConsultInvDAcctListField = value
            ' One notification per array assignment, however many elements the new array holds.
            Me.RaisePropertyChanged("aeCpConsultInvDAcctList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvDFund", IsNullable:=false)>  _
    Public Property aeCpConsultInvDFundList() As AeCpConsultInvDFundType()
        Get
            ' Each item is written as an aeCpConsultInvDFund element inside the list element;
            ' because IsNullable is false, an entry that is Nothing is left out rather than
            ' written as a nil element.
            Return Me.aeCpConsultInvDFundListField
        End Get
        Set
            ' Same sharing rule as the account array: the reference is kept, not cloned.
            Me.aeCpConsultInvDFundListField = value
            ' Raised once for the whole array, not per element.
            Me.RaisePropertyChanged("aeCpConsultInvDFundList")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here hear only the two array assignments, never changes inside the child
    ''' records.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sender is this details object, not the record that owns it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDAcctType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' An account line record pairs its attributes with a details object, in the same two-element
    ''' shape as the top-level record.
    ''' </summary>
    Private attributesField As AeCpConsultInvDAcctTypeAttributes
    
    ''' <summary>
    ''' Details of an account line; its class declares no fields, so this only controls whether an
    ''' empty details element is written.
    ''' </summary>
    Private detailsField As AeCpConsultInvDAcctTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvDAcctTypeAttributes
        Get
            ' Gives back the nested attributes instance, whose own setters notify separately.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Uses the same names, "attributes" and "details", as the top-level record, so a
            ' handler shared between both types cannot tell them apart by name alone.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpConsultInvDAcctTypeDetails
        Get
            ' Returns the empty details instance, or Nothing if none was assigned.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Notifies even though the assigned object carries no data of its own.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Synchronous raise, as in every other class here.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDAcctTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The account-line attributes repeat transactionNo and lineItem from the top-level attributes;
    ''' nothing in this class checks that they match the parent's values.
    ''' </summary>
    Private transactionNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    ''' <summary>
    ''' Held as AttributeType like the rest; no lookup or validation of the code occurs here.
    ''' </summary>
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' The sequence, seqNo and refSequence fields are three independent values; no code in this
    ''' class orders, numbers or links them.
    ''' </summary>
    Private sequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private refSequenceField As AttributeType
    
    ''' <summary>
    ''' This amount is not summed with, or checked against, any figure on the parent line here.
    ''' </summary>
    Private expenseAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property transactionNo() As AttributeType
        Get
            Return Me.transactionNoField
        End Get
        Set
            Me.transactionNoField = value
            ' Same store-then-notify order as every setter in the document, so a handler reads the
            ' new transactionNo.
            Me.RaisePropertyChanged("transactionNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            Me.RaisePropertyChanged("lineItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            ' Reports the name "fundingCode"; a typo in this string would leave bound clients
            ' stale without any error.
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
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            ' Raised on every assignment, with no comparison against the old sequence value.
            Me.RaisePropertyChanged("sequence")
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
    Public Property expenseAmt() As AttributeType
        Get
            Return Me.expenseAmtField
        End Get
        Set
            Me.expenseAmtField = value
            ' A totals handler listening here would need to recompute itself, because this class
            ' keeps no running sum.
            Me.RaisePropertyChanged("expenseAmt")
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
            ' Last setter of the account attributes; Nothing is accepted and reported like any
            ' other value.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised on this attributes object alone; neither the owning account line nor the parent
        ' details object forwards it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDAcctTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This details class has no fields or properties, so when non-Nothing it serializes as an
    ''' empty element; nothing in it ever calls RaisePropertyChanged, and the event exists only to
    ''' satisfy INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Unreached by any member of this class; a subclass could still call it because it is
        ' Protected.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A fund line record, built the same way as the account line record but with fund-specific
    ''' attributes.
    ''' </summary>
    Private attributesField As AeCpConsultInvDFundTypeAttributes
    
    ''' <summary>
    ''' Like the account details, this points to a class with no data members.
    ''' </summary>
    Private detailsField As AeCpConsultInvDFundTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvDFundTypeAttributes
        Get
            ' Returns the stored fund attributes without copying.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The element Order on this property and on details fixes the XML sequence regardless
            ' of the order in which a caller assigns them.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpConsultInvDFundTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Notifies after storing, as elsewhere.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sender is the fund line record.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDFundTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The fund-line attributes mirror the account-line ones except that fundingSource takes the
    ''' place of fundingCode and subCode, giving nine fields here against ten there.
    ''' </summary>
    Private transactionNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    ''' <summary>
    ''' Not cross-checked against any other field in this class.
    ''' </summary>
    Private fundingSourceField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private refSequenceField As AttributeType
    
    ''' <summary>
    ''' Not totalled or validated against the parent line by anything in this class.
    ''' </summary>
    Private expenseAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property transactionNo() As AttributeType
        Get
            Return Me.transactionNoField
        End Get
        Set
            Me.transactionNoField = value
            ' Listeners get "transactionNo" here as well as from the other attributes classes, so
            ' the sender, not the name, tells them which object changed.
            Me.RaisePropertyChanged("transactionNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            Me.RaisePropertyChanged("lineItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingSource() As AttributeType
        Get
            Return Me.fundingSourceField
        End Get
        Set
            Me.fundingSourceField = value
            ' Raised each time the value is assigned, even when it is the same instance.
            Me.RaisePropertyChanged("fundingSource")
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
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            ' Fires independently of the sequence and seqNo notifications.
            Me.RaisePropertyChanged("refSequence")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expenseAmt() As AttributeType
        Get
            Return Me.expenseAmtField
        End Get
        Set
            Me.expenseAmtField = value
            Me.RaisePropertyChanged("expenseAmt")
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
            ' Final setter of the fund attributes; it stores then notifies like all the others.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Synchronous, so handler exceptions surface in the caller's assignment.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDFundTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No data members, so this class serializes only as an empty details element, and the event
    ''' never fires from within it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the request; IsWrapped:=false means no extra wrapper element is added, so
''' the insertAeCpConsultInv element itself is the direct content of the message body.
''' EditorBrowsable Advanced hides it from IntelliSense when advanced members are filtered out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeCpConsultInvRequest
    
    ''' <summary>
    ''' A public field rather than a property, so assigning it raises no change notification; it is
    ''' written in the given XML namespace as the first and only body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCpConsultInv As insertAeCpConsultInv
    
    ''' <summary>
    ''' Leaves the body member Nothing; nothing here checks that it is set before use.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the body member in one step.
    ''' </summary>
    Public Sub New(ByVal insertAeCpConsultInv As insertAeCpConsultInv)
        MyBase.New
        ' Me. is required because the parameter shares the field's name; without it the statement
        ' would assign the parameter to itself and the field would stay Nothing.
        Me.insertAeCpConsultInv = insertAeCpConsultInv
    End Sub
End Class
