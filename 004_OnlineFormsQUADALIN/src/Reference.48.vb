' Holds data that XmlSerializer reads and writes as nested XML: AeCpPayAppDType pairs an
' attributes object, a flat set of AttributeType values, with a details object that carries arrays
' of AeCpPayAppDAcctType and AeCpPayAppDFundType entries. Those entries repeat the same
' attributes-then-details shape, and the AeCpPayAppFundType classes at the top follow it as well.
' Every property setter stores its value and then raises PropertyChanged with the property's own
' name, so the objects can be observed or bound directly. No class validates, computes or
' cross-checks anything; they keep only what a caller or the serializer assigns. Option Strict Off
' allows implicit narrowing conversions and late binding in this file, while Option Explicit On
' still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppFundTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field backs the property of the same name and stays Nothing until assigned. No
    ''' XmlElement name is given, so the property name becomes the element name, and renaming a
    ''' property changes the XML the serializer reads and writes.
    ''' </summary>
    Private payAppNoField As AttributeType
    
    ''' <summary>
    ''' With default XmlElement settings, XmlSerializer leaves out the element for a field that is
    ''' Nothing instead of writing an empty or nil element, so readers must treat a missing element
    ''' as Nothing.
    ''' </summary>
    Private fundingSourceField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private expenseAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property payAppNo() As AttributeType
        Get
            ' The getter returns the stored reference itself. Edits to that object's own members
            ' never pass through this setter, so they raise no event on this class.
            Return Me.payAppNoField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads payAppNo
            ' back from the sender already sees the new value.
            Me.payAppNoField = value
            ' The event is raised even when the same reference is assigned again. Listeners
            ' therefore cannot assume that a notification means the value is different.
            Me.RaisePropertyChanged("payAppNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingSource() As AttributeType
        Get
            Return Me.fundingSourceField
        End Get
        Set
            Me.fundingSourceField = value
            ' The string literal must match the property name exactly. Listeners that filter on
            ' PropertyName compare against it, so renaming the property without this string leaves
            ' them waiting for a name that never arrives.
            Me.RaisePropertyChanged("fundingSource")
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
            ' Example: x.seqNo = v stores v in seqNoField, then builds PropertyChangedEventArgs
            ' whose PropertyName is "seqNo" and passes it to each subscribed handler in turn.
            Me.RaisePropertyChanged("seqNo")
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
            ' editDate and editClerk are plain holders here; nothing in this class sets them when
            ' other properties change.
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
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged. Handlers run synchronously on the thread that ran the
    ''' setter, and an exception thrown by a handler escapes from the setter after the field has
    ''' already been changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise notifications for its own properties through the
    ''' same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached. A freshly built instance, including
        ' one being filled by XmlSerializer, can call its setters without a null check.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppFundTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeCpPayAppFundTypeDetails has no data members, so it serializes as an empty element. Nothing
    ''' in the class calls RaisePropertyChanged, which leaves the event for derived classes.
    ''' </summary>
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
Public Class AeCpPayAppDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the Attributes and Details classes, which use AnonymousType:=true and map to types
    ''' declared inline in their parent element, this class maps to a named XML type.
    ''' </summary>
    Private attributesField As AeCpPayAppDTypeAttributes
    
    ''' <summary>
    ''' Order:=0 and Order:=1 make attributes come before details in the XML, both when writing and
    ''' when reading. XmlSerializer requires that once one member of a type has an Order, every
    ''' serialized member of that type has one, so a new property here needs an Order too.
    ''' </summary>
    Private detailsField As AeCpPayAppDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPayAppDTypeAttributes
        Get
            ' Nothing until assigned. A caller building a record must create the attributes object
            ' before setting its values through this getter.
            Return Me.attributesField
        End Get
        Set
            ' Replacing the attributes object raises "attributes" here. Edits inside the child
            ' raise only the child's own event, so a listener on this object sees whole-object
            ' swaps only.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPayAppDTypeDetails
        Get
            ' The details object holds the nested account and fund arrays; when it is Nothing, the
            ' serializer writes no details element at all.
            Return Me.detailsField
        End Get
        Set
            ' Assigning a new details object drops the old arrays from this record at once, and
            ' only the single "details" notification is raised.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Notifications raised here name only attributes or details, never the members of those
        ' child objects.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The amount, flag and identifier values are all AttributeType rather than numeric or Boolean
    ''' types. This class keeps no relation between the invoice values and the accepted values, and
    ''' it does no arithmetic on any of them.
    ''' </summary>
    Private payAppNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' voidYn is stored like any other value; setting it does not clear, lock or otherwise change
    ''' the other properties.
    ''' </summary>
    Private voidYnField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private componentField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private contractLineItemField As AttributeType
    
    Private invoiceSubtotalField As AttributeType
    
    ''' <summary>
    ''' The invoice retainage and accepted retainage values are independent fields; changing one
    ''' never updates the other.
    ''' </summary>
    Private invoiceRetainageField As AttributeType
    
    Private acceptedSubtotalField As AttributeType
    
    Private acceptedRetainageField As AttributeType
    
    Private longDescField As AttributeType
    
    Private invoiceRetainedField As AttributeType
    
    Private acceptedRetainedField As AttributeType
    
    ''' <summary>
    ''' The tax, discount, shipping and markup values each have their own field, with no derived
    ''' total kept in this class.
    ''' </summary>
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    ''' <summary>
    ''' overrideTermsYn is only stored. No property in this class reads it to decide which of the
    ''' other amounts apply.
    ''' </summary>
    Private overrideTermsYnField As AttributeType
    
    Private invoiceDiscountAmtField As AttributeType
    
    Private invoiceTax1AmtField As AttributeType
    
    Private invoiceTax2AmtField As AttributeType
    
    Private invoiceTaxRebateAmtField As AttributeType
    
    Private invoiceMarkupAmtField As AttributeType
    
    ''' <summary>
    ''' baseAmount is stored independently. It is not computed from the subtotal, tax or discount
    ''' fields when they change.
    ''' </summary>
    Private baseAmountField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property payAppNo() As AttributeType
        Get
            Return Me.payAppNoField
        End Get
        Set
            ' The same store-then-notify order as every other setter in the file. A handler that
            ' throws leaves payAppNoField already changed.
            Me.payAppNoField = value
            Me.RaisePropertyChanged("payAppNo")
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
            ' Notifies with "voidYn" only. Listeners that depend on several values must subscribe
            ' to each property name they care about.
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
    Public Property invoiceSubtotal() As AttributeType
        Get
            Return Me.invoiceSubtotalField
        End Get
        Set
            Me.invoiceSubtotalField = value
            ' Changing the invoice subtotal raises just "invoiceSubtotal"; no notification is
            ' raised for any related amount, because none is recalculated.
            Me.RaisePropertyChanged("invoiceSubtotal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceRetainage() As AttributeType
        Get
            Return Me.invoiceRetainageField
        End Get
        Set
            Me.invoiceRetainageField = value
            Me.RaisePropertyChanged("invoiceRetainage")
        End Set
    End Property
    
    '''<remarks/>
    Public Property acceptedSubtotal() As AttributeType
        Get
            Return Me.acceptedSubtotalField
        End Get
        Set
            Me.acceptedSubtotalField = value
            Me.RaisePropertyChanged("acceptedSubtotal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property acceptedRetainage() As AttributeType
        Get
            Return Me.acceptedRetainageField
        End Get
        Set
            Me.acceptedRetainageField = value
            Me.RaisePropertyChanged("acceptedRetainage")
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
    Public Property invoiceRetained() As AttributeType
        Get
            Return Me.invoiceRetainedField
        End Get
        Set
            Me.invoiceRetainedField = value
            Me.RaisePropertyChanged("invoiceRetained")
        End Set
    End Property
    
    '''<remarks/>
    Public Property acceptedRetained() As AttributeType
        Get
            Return Me.acceptedRetainedField
        End Get
        Set
            Me.acceptedRetainedField = value
            Me.RaisePropertyChanged("acceptedRetained")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax1Amt() As AttributeType
        Get
            Return Me.tax1AmtField
        End Get
        Set
            Me.tax1AmtField = value
            ' The literal names tax1Amt. Copying one of these setters to add a property without
            ' changing the string would report the wrong property to listeners.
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
            ' overrideTermsYn notifies like any data property, even though its name suggests it
            ' affects other values.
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
            ' No derived value is refreshed here, so listeners that display totals must recompute
            ' them themselves.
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
            ' editClerk is set only by whoever assigns it. Neither this setter nor any other in
            ' the class stamps it, nor editDate, automatically.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This event is separate from the one on the owning AeCpPayAppDType, so subscribing to the
        ' parent does not report changes to these values.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing differs from an empty array when serialized: XmlSerializer leaves out the list
    ''' element for Nothing but writes an empty wrapper for a zero-length array. Code that loops
    ''' over either list should test for Nothing first.
    ''' </summary>
    Private aeCpPayAppDAcctListField() As AeCpPayAppDAcctType
    
    ''' <summary>
    ''' Fund entries sit in their own array beside the account entries. The two lists are not linked
    ''' by index or key in this class.
    ''' </summary>
    Private aeCpPayAppDFundListField() As AeCpPayAppDFundType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPayAppDAcct", IsNullable:=false)>  _
    Public Property aeCpPayAppDAcctList() As AeCpPayAppDAcctType()
        Get
            ' XmlArrayItem names each entry element aeCpPayAppDAcct inside a wrapper named after
            ' the property. Because IsNullable is False, Nothing entries are skipped: an array of
            ' three with the middle entry Nothing is written as two elements and read back as a
            ' two-element array.
            Return Me.aeCpPayAppDAcctListField
        End Get
        Set
            ' Only replacing the whole array raises the event. The getter hands out the same array
            ' object, so assigning into one of its elements changes the stored data silently.
            Me.aeCpPayAppDAcctListField = value
            Me.RaisePropertyChanged("aeCpPayAppDAcctList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPayAppDFund", IsNullable:=false)>  _
    Public Property aeCpPayAppDFundList() As AeCpPayAppDFundType()
        Get
            ' Entries are written as aeCpPayAppDFund elements. Nothing entries are dropped under
            ' the same IsNullable False rule as the account list.
            Return Me.aeCpPayAppDFundListField
        End Get
        Set
            Me.aeCpPayAppDFundListField = value
            ' Appending needs a new, larger array assigned through this setter, because .NET
            ' arrays cannot grow in place; that assignment is also what raises the notification.
            Me.RaisePropertyChanged("aeCpPayAppDFundList")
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
Public Class AeCpPayAppDAcctType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same attributes-then-details shape as AeCpPayAppDType, with the same Order rules, so the
    ''' serializer expects attributes first.
    ''' </summary>
    Private attributesField As AeCpPayAppDAcctTypeAttributes
    
    Private detailsField As AeCpPayAppDAcctTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPayAppDAcctTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Swapping the attributes object notifies listeners of this account entry only. The
            ' owning details object and its array raise nothing.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPayAppDAcctTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' details is typed as AeCpPayAppDAcctTypeDetails, which has no data members, so
            ' assigning it mainly controls whether an empty details element is written.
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
Public Class AeCpPayAppDAcctTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' payAppNo and lineItem repeat names found on the line-item attributes, but no code copies
    ''' them from the parent. A caller that needs them to match must set them explicitly.
    ''' </summary>
    Private payAppNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' sequence, refSequence and seqNo are three separate stored values; none is generated,
    ''' incremented or checked for duplicates here.
    ''' </summary>
    Private sequenceField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private expenseAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property payAppNo() As AttributeType
        Get
            Return Me.payAppNoField
        End Get
        Set
            Me.payAppNoField = value
            Me.RaisePropertyChanged("payAppNo")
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
            ' fundingCode and subCode are held as AttributeType with no lookup or format check
            ' when they are set.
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
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expenseAmt() As AttributeType
        Get
            Return Me.expenseAmtField
        End Get
        Set
            ' expenseAmt is not summed into any total on the parent record; each account entry
            ' keeps its own value only.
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
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Each account entry raises its own event. A listener that wants to track a whole list must
    ''' subscribe to every element, and again whenever the array is replaced.
    ''' </summary>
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
Public Class AeCpPayAppDAcctTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeCpPayAppDAcctTypeDetails has no data members and serializes as an empty element. Its event
    ''' is raised only if a derived class calls RaisePropertyChanged.
    ''' </summary>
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
Public Class AeCpPayAppDFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Fund entries use the same attributes-then-details pair as account entries, with their own
    ''' attribute and detail types.
    ''' </summary>
    Private attributesField As AeCpPayAppDFundTypeAttributes
    
    Private detailsField As AeCpPayAppDFundTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPayAppDFundTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Only this entry's listeners hear "attributes"; the details object that holds the
            ' fund array is not notified.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPayAppDFundTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' The details element keeps Order:=1, so on reading, a details element that appears
            ' before attributes breaks the expected sequence.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised synchronously on the setter's thread, like every other notification in the file.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
