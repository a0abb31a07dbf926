
''' <summary>
''' Data classes that XmlSerializer maps to and from XML elements in one fixed namespace, plus a
''' message contract that carries an insert request. A top-level record pairs an attributes object,
''' which holds one AttributeType per column, with a details object. The details object holds two
''' arrays of nested records, and each nested record is again split into attributes and a details
''' object with no data members. Every property setter stores the value and then raises
''' PropertyChanged with the property's name. A child raises only its own event, and no parent
''' forwards it.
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
    ''' Nothing until it is set or read from XML; while Nothing, the attributes element is left out
    ''' of serialized output.
    ''' </summary>
    Private attributesField As AeCpConsultInvDTypeAttributes
    
    ''' <summary>
    ''' The details child holds the two nested record arrays, so this field is the only path from a
    ''' record to its nested lines.
    ''' </summary>
    Private detailsField As AeCpConsultInvDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvDTypeAttributes
        Get
            ' Returns the stored reference itself, so changes made through it alter this record
            ' without raising this record's PropertyChanged.
            Return Me.attributesField
        End Get
        Set
            ' Order:=0 here and Order:=1 on details make XmlSerializer write attributes before
            ' details. Once Order is set on one member, XmlSerializer requires it on every
            ' serialized member of the class, so a new property added here needs an Order too or
            ' the type is rejected.
            Me.attributesField = value
            ' Raised after the assignment, so a handler that reads attributes sees the new value.
            ' There is no equality check, so assigning the same object again still raises the
            ' event.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpConsultInvDTypeDetails
        Get
            ' Like attributes, this can return Nothing when the incoming XML had no details
            ' element, so callers must check before reaching the arrays.
            Return Me.detailsField
        End Get
        Set
            ' Replacing details swaps both nested arrays at once. Handlers attached to the old
            ' details object stay on that object and hear nothing about the new one.
            Me.detailsField = value
            ' Listeners receive "details" as PropertyName; changes inside the details object are
            ' raised only by that object.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Satisfies INotifyPropertyChanged. With no subscribers the backing delegate is Nothing, and
    ''' RaiseEvent then does nothing, so setters are usable without any listener.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can raise notifications through the same event. The name is
    ''' forwarded unchanged, so it must match a property name exactly for binding listeners to
    ''' react.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Builds new event arguments on each call, with this object as sender. Handlers run
        ' synchronously on the calling thread before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType:=true gives this class no named schema type of its own; it appears only as the
''' content of a record's attributes element. It holds 27 AttributeType values, one per property,
''' and derives nothing from them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field here starts as Nothing. None of the properties carries an XmlElementAttribute,
    ''' so each serializes as an element named after the property, in declaration order. A Nothing
    ''' value writes no element at all.
    ''' </summary>
    Private transactionNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private voidYnField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private componentField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private contractLineItemField As AttributeType
    
    Private invoiceAmountField As AttributeType
    
    Private acceptedAmountField As AttributeType
    
    Private longDescField As AttributeType
    
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private overrideTermsYnField As AttributeType
    
    Private invoiceDiscountAmtField As AttributeType
    
    Private invoiceTax1AmtField As AttributeType
    
    Private invoiceTax2AmtField As AttributeType
    
    Private invoiceTaxRebateAmtField As AttributeType
    
    Private invoiceMarkupAmtField As AttributeType
    
    Private baseAmountField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property transactionNo() As AttributeType
        Get
            ' Like every getter in this class, this returns the stored reference with no copy or
            ' default. Any element missing from incoming XML reads back as Nothing.
            Return Me.transactionNoField
        End Get
        Set
            Me.transactionNoField = value
            ' Each setter raises with a string literal of its own name. Renaming a property
            ' without updating the literal leaves listeners waiting for a name that is never
            ' raised.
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
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            ' The same four-step shape (get, store, raise, end) repeats for all 27 properties, so
            ' a change to notification behaviour has to be made in every setter.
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
            ' No value is checked or converted on assignment; whatever AttributeType object the
            ' caller passes, Nothing included, is stored and announced.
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
            ' Amounts are held as AttributeType objects, not numbers, and nothing in this class
            ' compares or totals them.
            Return Me.invoiceAmountField
        End Get
        Set
            Me.invoiceAmountField = value
            ' For example, assigning invoiceAmount stores the object and raises PropertyChanged
            ' with PropertyName "invoiceAmount"; a listener filtering on "acceptedAmount" does not
            ' fire.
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
            ' Setting acceptedAmount never touches invoiceAmount or any other field; each property
            ' changes only its own field.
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
            ' The invoice-level amounts below are separate fields from the line-level ones above,
            ' and both sets are stored side by side without any link between them.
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
            ' baseAmount is stored as given; it is not computed from the other amounts in this
            ' class.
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
            ' editDate and editClerk are plain settable properties like the rest; nothing here
            ' fills them in automatically on change.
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
            ' The last property in declaration order, so editClerk is the final element written
            ' for this object.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event and there is no shared base class, so a listener must
    ''' attach separately to every object it watches.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The details content of a top-level record, holding two arrays of nested records. As an anonymous
''' type it has no schema type name of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing by default; while Nothing, the wrapper element for this list is left out of
    ''' serialized output.
    ''' </summary>
    Private aeCpConsultInvDAcctListField() As AeCpConsultInvDAcctType
    
    ''' <summary>
    ''' Independent of the other list: either array can be Nothing, empty or filled regardless of
    ''' the other.
    ''' </summary>
    Private aeCpConsultInvDFundListField() As AeCpConsultInvDFundType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvDAcct", IsNullable:=false)>  _
    Public Property aeCpConsultInvDAcctList() As AeCpConsultInvDAcctType()
        Get
            ' Returns the live array, so writing an entry through it, as in list(0) = x, changes
            ' this object without any notification.
            Return Me.aeCpConsultInvDAcctListField
        End Get
        Set
            ' The array reference is stored, not copied; the caller and this object share the same
            ' entries. XmlArrayItem names each entry aeCpConsultInvDAcct inside a wrapper element
            ' named after the property, and IsNullable:=false means no entry is marked xsi:nil.
            Me.aeCpConsultInvDAcctListField = value
            ' Only replacing the whole array raises the event; resizing is done by assigning a new
            ' array, which does raise it.
            Me.RaisePropertyChanged("aeCpConsultInvDAcctList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvDFund", IsNullable:=false)>  _
    Public Property aeCpConsultInvDFundList() As AeCpConsultInvDFundType()
        Get
            ' Same shape as the other list: the live array is returned and entries are named
            ' aeCpConsultInvDFund in XML.
            Return Me.aeCpConsultInvDFundListField
        End Get
        Set
            Me.aeCpConsultInvDFundListField = value
            ' An empty array and Nothing raise the same event; listeners cannot tell from the
            ' event which one was assigned.
            Me.RaisePropertyChanged("aeCpConsultInvDFundList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called only by the two setters above, each passing its own property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named XML type, used as the entry type of one list in the top-level details. It repeats the
''' top-level layout: attributes first, then details.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDAcctType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the column values of this nested record; Nothing until set or read.
    ''' </summary>
    Private attributesField As AeCpConsultInvDAcctTypeAttributes
    
    ''' <summary>
    ''' Points to a details object that has no data members, so it contributes only an empty
    ''' element.
    ''' </summary>
    Private detailsField As AeCpConsultInvDAcctTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvDAcctTypeAttributes
        Get
            ' Returns the stored attributes reference with no copy, as in the top-level record.
            Return Me.attributesField
        End Get
        Set
            ' Order:=0 and Order:=1 fix the element order to attributes then details, and the same
            ' rule applies: every serialized member of this class must carry an Order.
            Me.attributesField = value
            ' Raised after the store, so handlers see the new attributes object.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpConsultInvDAcctTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Stored by reference; replacing details raises "details" only on this nested record,
            ' not on the list or record that holds it.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' A listener attached only to the top-level record hears nothing when this nested record
    ''' changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The content of a nested record's attributes element: 10 AttributeType values. As an anonymous
''' type it has no schema type name of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDAcctTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All 10 fields start as Nothing, and a Nothing field writes no element.
    ''' </summary>
    Private transactionNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    ''' <summary>
    ''' fundingCode and subCode are two separate fields, stored and serialized independently.
    ''' </summary>
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' sequence, seqNo and refSequence are three separate fields; nothing here links or orders
    ''' them.
    ''' </summary>
    Private sequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private refSequenceField As AttributeType
    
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
            ' Each setter raises the event with its own property name right after storing the
            ' value.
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
            ' No range or uniqueness check is made; two nested records may hold the same sequence
            ' values.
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
            ' Returns the stored object; no amount is summed across the list in this class.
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
            ' The last element written for this object, since serialization follows declaration
            ' order.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Called only from this class's setters, each passing a literal that matches its property.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A details type with no data members: it serializes as an empty element. When reading, any child
''' elements are skipped by XmlSerializer and reported through its UnknownElement event instead of
''' being stored.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDAcctTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No property of this class ever raises this event; only a derived class calling
    ''' RaisePropertyChanged could.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named XML type, used as the entry type of the second list in the top-level details, with the
''' same attributes-then-details layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds this record's column values; Nothing until set or read from XML.
    ''' </summary>
    Private attributesField As AeCpConsultInvDFundTypeAttributes
    
    ''' <summary>
    ''' Points to an empty-bodied details object, so only its empty element is serialized.
    ''' </summary>
    Private detailsField As AeCpConsultInvDFundTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvDFundTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Stored by reference, with Order:=0 placing attributes first in the XML output.
            Me.attributesField = value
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
            ' Raised on this nested record only; the list and top-level record do not forward it.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The content of the second nested record's attributes element: 9 AttributeType values. It has the
''' same columns as the first nested kind, except that one fundingSource field stands where that
''' kind has fundingCode and subCode.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDFundTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field starts as Nothing and is omitted from output while Nothing.
    ''' </summary>
    Private transactionNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    ''' <summary>
    ''' fundingSource is the only column unique to this kind of nested record.
    ''' </summary>
    Private fundingSourceField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private refSequenceField As AttributeType
    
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
            ' Follows the same store-then-raise pattern as every other setter.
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
            ' Accepts any value, including one that repeats another record's seqNo.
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
            ' expenseAmt is stored as given; no total across records is kept.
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
            ' Last in declaration order, so it is written last.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' An empty details type, like the one for the other nested record: it writes an empty element and
''' ignores any child content on read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvDFundTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Present only to satisfy INotifyPropertyChanged; this class has no property whose setter
    ''' raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeCpConsultInvRequest
    
    ''' <summary>
    ''' The single body part of the message. IsWrapped:=false writes this member's element straight
    ''' into the message body with no wrapper element, and Namespace and Order:=0 give that element
    ''' its namespace and first position. As a public field it raises no change notification.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCpConsultInv As insertAeCpConsultInv
    
    '''<remarks/>
    Public Sub New()
        ' Used when a message is read; the body field stays Nothing until the serializer fills it.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeCpConsultInv As insertAeCpConsultInv)
        MyBase.New
        ' Stores the argument as given, Nothing included, with no check; sending with Nothing
        ' leaves the body without this element's content.
        Me.insertAeCpConsultInv = insertAeCpConsultInv
    End Sub
End Class
