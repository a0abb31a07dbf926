' Declares the XML-serializable data model for a pay application detail record and a message
' wrapper for its insert request. AeCpPayAppDType is the root record and pairs an attributes
' object with a details object. The details object holds two arrays, one of account entries and
' one of fund entries, and each entry has the same attributes-plus-details shape. Every property
' setter in the data classes stores the new value and then calls its class's RaisePropertyChanged,
' which notifies subscribers only when at least one is attached. insertAeCpPayAppRequest carries
' an insertAeCpPayApp payload as the unwrapped body of a service message.
Option Strict On
Option Explicit On


Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization



''' <summary>
''' Root record of the model. It is a named (non-anonymous) XML type, so other schema types can
''' refer to it. DebuggerStepThrough makes the debugger step over its accessors instead of into
''' them, so a breakpoint must be set inside to stop here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpPayAppDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned; the serializer leaves a Nothing reference out of the output
    ''' instead of writing an empty element.
    ''' </summary>
    Private attributesField As AeCpPayAppDTypeAttributes
    
    ''' <summary>
    ''' Pairs with attributesField; either can be set without the other, and nothing here requires
    ''' both to be present.
    ''' </summary>
    Private detailsField As AeCpPayAppDTypeDetails
    
    ''' <summary>
    ''' Order 0 together with Order 1 on details makes the serializer write attributes before
    ''' details. Any element later added to this class also needs an explicit Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPayAppDTypeAttributes
        Get
            ' Returns the stored reference itself, so a caller that changes the returned object's
            ' members changes this record's state without raising this class's PropertyChanged.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The event is raised only after the field is assigned, so a handler that reads the
            ' property sees the new value. No equality check is made, so assigning the same value
            ' again still raises the event.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Written second in the element sequence because of Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPayAppDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The name passed is a string literal, so renaming the property without also changing
            ' this string makes listeners receive a name that no longer exists.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden PropertyChangedEvent delegate field, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise notifications for its own members through the same
    ''' path.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local first, so a handler removed on another thread between
        ' the check and the call cannot leave the call with a null delegate.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the method does nothing, so setters
        ' behave as plain field stores.
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' A new PropertyChangedEventArgs is built on each call. Handlers run synchronously on
            ' the setter's thread, in subscription order.
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Anonymous type, so it appears inline as the content of the root record's attributes element and
''' has no named schema type of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpPayAppDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every column in this class is an AttributeType instance rather than a primitive, so amounts,
    ''' flags, dates and text all share one representation.
    ''' </summary>
    Private payAppNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private voidYnField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private componentField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private contractLineItemField As AttributeType
    
    Private invoiceSubtotalField As AttributeType
    
    Private invoiceRetainageField As AttributeType
    
    Private acceptedSubtotalField As AttributeType
    
    Private acceptedRetainageField As AttributeType
    
    Private longDescField As AttributeType
    
    Private invoiceRetainedField As AttributeType
    
    Private acceptedRetainedField As AttributeType
    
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
    
    ''' <summary>
    ''' payAppNo and lineItem also appear on the account and fund attribute classes, so a detail
    ''' line and its sub-entries carry the same pair of values side by side. Nothing here keeps
    ''' those copies equal.
    ''' </summary>
    Public Property payAppNo() As AttributeType
        Get
            Return Me.payAppNoField
        End Get
        Set
            Me.payAppNoField = value
            Me.RaisePropertyChanged("payAppNo")
        End Set
    End Property
    
    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            Me.RaisePropertyChanged("lineItem")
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
    ''' The Yn suffix marks a flag, but it is held as AttributeType like every other column and is
    ''' not converted to Boolean anywhere in this class.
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
    ''' contractNo and contractLineItem are stored independently of payAppNo and lineItem. No lookup
    ''' or consistency check between them happens in this class.
    ''' </summary>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    Public Property contractLineItem() As AttributeType
        Get
            Return Me.contractLineItemField
        End Get
        Set
            Me.contractLineItemField = value
            Me.RaisePropertyChanged("contractLineItem")
        End Set
    End Property
    
    ''' <summary>
    ''' Invoice and accepted amounts come in parallel pairs (subtotal, retainage, retained, tax and
    ''' markup). No code here derives one from another, so setting invoiceSubtotal leaves
    ''' acceptedSubtotal unchanged.
    ''' </summary>
    Public Property invoiceSubtotal() As AttributeType
        Get
            Return Me.invoiceSubtotalField
        End Get
        Set
            Me.invoiceSubtotalField = value
            Me.RaisePropertyChanged("invoiceSubtotal")
        End Set
    End Property
    
    Public Property invoiceRetainage() As AttributeType
        Get
            Return Me.invoiceRetainageField
        End Get
        Set
            Me.invoiceRetainageField = value
            Me.RaisePropertyChanged("invoiceRetainage")
        End Set
    End Property
    
    Public Property acceptedSubtotal() As AttributeType
        Get
            Return Me.acceptedSubtotalField
        End Get
        Set
            Me.acceptedSubtotalField = value
            Me.RaisePropertyChanged("acceptedSubtotal")
        End Set
    End Property
    
    Public Property acceptedRetainage() As AttributeType
        Get
            Return Me.acceptedRetainageField
        End Get
        Set
            Me.acceptedRetainageField = value
            Me.RaisePropertyChanged("acceptedRetainage")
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
    
    Public Property invoiceRetained() As AttributeType
        Get
            Return Me.invoiceRetainedField
        End Get
        Set
            Me.invoiceRetainedField = value
            Me.RaisePropertyChanged("invoiceRetained")
        End Set
    End Property
    
    Public Property acceptedRetained() As AttributeType
        Get
            Return Me.acceptedRetainedField
        End Get
        Set
            Me.acceptedRetainedField = value
            Me.RaisePropertyChanged("acceptedRetained")
        End Set
    End Property
    
    ''' <summary>
    ''' tax1Amt, tax2Amt and taxRebateAmt have invoice-side counterparts further down. Each is a
    ''' separate slot with no totals kept between them.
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
    
    ''' <summary>
    ''' A flag stored as AttributeType like voidYn. Its setter raises the same notification as the
    ''' amount setters and has no effect on the amount fields.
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
    
    Public Property invoiceDiscountAmt() As AttributeType
        Get
            Return Me.invoiceDiscountAmtField
        End Get
        Set
            Me.invoiceDiscountAmtField = value
            Me.RaisePropertyChanged("invoiceDiscountAmt")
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
    
    Public Property invoiceMarkupAmt() As AttributeType
        Get
            Return Me.invoiceMarkupAmtField
        End Get
        Set
            Me.invoiceMarkupAmtField = value
            Me.RaisePropertyChanged("invoiceMarkupAmt")
        End Set
    End Property
    
    ''' <summary>
    ''' baseAmount is not computed from the subtotal, tax or discount fields. It holds whatever
    ''' value the caller or the deserializer assigns.
    ''' </summary>
    Public Property baseAmount() As AttributeType
        Get
            Return Me.baseAmountField
        End Get
        Set
            Me.baseAmountField = value
            Me.RaisePropertyChanged("baseAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk repeat on every attributes class in the model. Each record level
    ''' keeps its own pair, with no propagation between levels.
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
    
    ''' <summary>
    ''' Same notification routine as the root record's. Each class carries its own copy because each
    ''' declares its own event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Holds the two child collections of a detail record. Each property maps to a wrapper element
''' whose children are the individual entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Nothing array makes the serializer omit the wrapper element entirely. An empty array
    ''' produces an empty wrapper element, so the two cases serialize differently.
    ''' </summary>
    Private aeCpPayAppDAcctListField() As AeCpPayAppDAcctType
    
    ''' <summary>
    ''' Independent of the account array. The two lists may have different lengths, and nothing here
    ''' pairs their entries by index.
    ''' </summary>
    Private aeCpPayAppDFundListField() As AeCpPayAppDFundType
    
    ''' <summary>
    ''' Each array entry is written as an aeCpPayAppDAcct child of the list element. IsNullable
    ''' false means a Nothing entry is not written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPayAppDAcct", IsNullable:=false)>  _
    Public Property aeCpPayAppDAcctList() As AeCpPayAppDAcctType()
        Get
            Return Me.aeCpPayAppDAcctListField
        End Get
        Set
            ' Only replacing the whole array raises the event. Changing an element in place (for
            ' example list(0) = x) bypasses this setter and raises nothing.
            Me.aeCpPayAppDAcctListField = value
            Me.RaisePropertyChanged("aeCpPayAppDAcctList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same mapping as the account list, with entries named aeCpPayAppDFund.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPayAppDFund", IsNullable:=false)>  _
    Public Property aeCpPayAppDFundList() As AeCpPayAppDFundType()
        Get
            Return Me.aeCpPayAppDFundListField
        End Get
        Set
            Me.aeCpPayAppDFundListField = value
            Me.RaisePropertyChanged("aeCpPayAppDFundList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Shape of one account entry in the details list. It mirrors the root record with its own
''' attributes and details pair written in Order 0 then 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpPayAppDAcctType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCpPayAppDAcctTypeAttributes
    
    Private detailsField As AeCpPayAppDAcctTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPayAppDAcctTypeAttributes
        Get
            ' As with the root record, the stored object is returned by reference, so its members
            ' can be changed without a notification on this entry.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPayAppDAcctTypeDetails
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Account entry columns, inline within the entry's attributes element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppDAcctTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private payAppNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    ''' <summary>
    ''' Account entries carry fundingCode and subCode, while fund entries carry fundingSource
    ''' instead. That column set is what distinguishes the two entry kinds.
    ''' </summary>
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' sequence, refSequence and seqNo are three separate slots. Nothing in this class assigns,
    ''' compares or orders them.
    ''' </summary>
    Private sequenceField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    ''' <summary>
    ''' Per-entry amount. No code here sums these amounts or compares the sum with the parent line's
    ''' amounts.
    ''' </summary>
    Private expenseAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property payAppNo() As AttributeType
        Get
            Return Me.payAppNoField
        End Get
        Set
            Me.payAppNoField = value
            Me.RaisePropertyChanged("payAppNo")
        End Set
    End Property
    
    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            Me.RaisePropertyChanged("lineItem")
        End Set
    End Property
    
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
    
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
        End Set
    End Property
    
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
        End Set
    End Property
    
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    Public Property expenseAmt() As AttributeType
        Get
            Return Me.expenseAmtField
        End Get
        Set
            Me.expenseAmtField = value
            Me.RaisePropertyChanged("expenseAmt")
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
    
    ''' <summary>
    ''' Raises the event for this attributes object only. Its change does not bubble up to the entry
    ''' or the parent record.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Declares no data members, so a non-Nothing instance serializes as an empty details element and a
''' Nothing one leaves the element out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpPayAppDAcctTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Shape of one fund entry. It follows the same attributes-then-details element order as the
''' account entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpPayAppDFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCpPayAppDFundTypeAttributes
    
    Private detailsField As AeCpPayAppDFundTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPayAppDFundTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPayAppDFundTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assigning Nothing here makes the serializer drop the details element for this entry.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Fund entry columns. They are the account columns with fundingSource in place of fundingCode and
''' subCode.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpPayAppDFundTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private payAppNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    ''' <summary>
    ''' The only column not shared with the account attributes class. Code that builds entries must
    ''' choose the class by which column it needs.
    ''' </summary>
    Private fundingSourceField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private expenseAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property payAppNo() As AttributeType
        Get
            Return Me.payAppNoField
        End Get
        Set
            Me.payAppNoField = value
            Me.RaisePropertyChanged("payAppNo")
        End Set
    End Property
    
    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            Me.RaisePropertyChanged("lineItem")
        End Set
    End Property
    
    Public Property fundingSource() As AttributeType
        Get
            Return Me.fundingSourceField
        End Get
        Set
            Me.fundingSourceField = value
            Me.RaisePropertyChanged("fundingSource")
        End Set
    End Property
    
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
        End Set
    End Property
    
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
        End Set
    End Property
    
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the fund side's amount for the entry. This class does not check it against the account
    ''' entries.
    ''' </summary>
    Public Property expenseAmt() As AttributeType
        Get
            Return Me.expenseAmtField
        End Get
        Set
            Me.expenseAmtField = value
            Me.RaisePropertyChanged("expenseAmt")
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Like the account details class, it has no data members, so it only ever produces an empty
''' element or none.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpPayAppDFundTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' IsWrapped false puts the single body member directly in the SOAP body, with no extra wrapper
''' element named after the request. EditorBrowsable Advanced hides the class from default code
''' completion lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeCpPayAppRequest
    
    ''' <summary>
    ''' A public field rather than a notifying property, so assignments here raise no change events.
    ''' Order 0 makes it the first body part, and it is the only one declared.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCpPayApp As insertAeCpPayApp
    
    ''' <summary>
    ''' A parameterless constructor lets the service runtime create the message before filling the
    ''' field. The field is left Nothing until then.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter shares its name with the field and its type, so Me. is what selects the field
    ''' for the assignment.
    ''' </summary>
    Public Sub New(ByVal insertAeCpPayApp As insertAeCpPayApp)
        MyBase.New
        Me.insertAeCpPayApp = insertAeCpPayApp
    End Sub
End Class
