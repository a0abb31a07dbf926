' Holds, for XML exchange with a web service, the values of one record and of its user-defined
' field sets. Every value is an AttributeType property except the links between containers.
' AeCApiConDTypeDetails carries an array of AeCApiConDUdfType, and each of those pairs an
' AeCApiConDUdfTypeAttributes (tranxNo, lineSeq, sixty custom slots and edit stamps) with an
' AeCApiConDUdfTypeDetails that declares no members. Every class follows one pattern: a private
' field per value, and a public property whose setter stores the value and then calls
' RaisePropertyChanged with the property's name on that class's own PropertyChanged event. No
' state is shared between classes or instances. Option Strict and Option Explicit forbid implicit
' narrowing conversions, late binding and undeclared variables in this file.
Option Strict On
Option Explicit On


''' <summary>
''' All properties here are public read/write, which the XmlSerializer needs to both write and
''' read them. A read-only property would be skipped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Reference fields start as Nothing. A property still Nothing at serialization time is
    ''' left out of the XML rather than sent empty. An element missing from received XML leaves
    ''' its property Nothing.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    ''' <summary>
    ''' Renaming a private field such as this one leaves the XML unchanged, because the
    ''' XmlSerializer reads and writes only public members. Each field is reached solely through its
    ''' matching property, so the property name is what ties a value to its element.
    ''' </summary>
    Private lineSeqField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    ''' <summary>
    ''' Monetary values such as this one are held as AttributeType, not as a numeric type. Nothing
    ''' in this class adds, rounds, compares or range-checks them, so any arithmetic on invoice
    ''' amounts has to happen before they are assigned.
    ''' </summary>
    Private itemInvAmtField As AttributeType
    
    Private itemTaxAmtField As AttributeType
    
    Private taxCodeField As AttributeType
    
    Private supplDataCodeField As AttributeType
    
    Private authorizationNoField As AttributeType
    
    ''' <summary>
    ''' This date is an AttributeType like every other member, not a DateTime. This class applies no
    ''' date parsing, formatting or time zone handling before the value is written.
    ''' </summary>
    Private authorizationDateField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private origItemInvAmtField As AttributeType
    
    Private preTaxAmountField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private loginField As AttributeType
    
    Private negAdjAmtField As AttributeType
    
    Private origItemNoField As AttributeType
    
    Private longDescField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private invoiceDiscountField As AttributeType
    
    Private negAdjDiscField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    ''' <summary>
    ''' tax1Amt, tax2Amt and taxRebateAmt sit beside invoiceTax1Amt, invoiceTax2Amt and
    ''' invoiceTaxRebateAmt as separate fields. Setting one never updates its counterpart or any
    ''' total, so a caller must fill each value it wants sent.
    ''' </summary>
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private invoiceTax1AmtField As AttributeType
    
    Private invoiceTax2AmtField As AttributeType
    
    Private invoiceTaxRebateAmtField As AttributeType
    
    Private invoiceMarkupAmtField As AttributeType
    
    ''' <summary>
    ''' Flags ending in Yn are AttributeType too, not Boolean. This class does not check that they
    ''' hold a yes or no value, and it treats an unset flag like any other unset member.
    ''' </summary>
    Private overrideTermsYnField As AttributeType
    
    Private voidYnField As AttributeType
    
    ''' <summary>
    ''' This is the last field declared. The class carries no Order attributes, so the serializer's
    ''' element sequence follows member declaration as reflected, and a member added below
    ''' extRefcode would land after it in the XML.
    ''' </summary>
    Private extRefcodeField As AttributeType
    
    ''' <summary>
    ''' With no XmlElementAttribute name, each property name is used as-is for its element name
    ''' in the service namespace, including case. Renaming a property changes the XML the
    ''' service sees. It also stops received values from binding to the property.
    ''' </summary>
    Public Property tranxNo() As AttributeType
        Get
            ' Getters only read the field. They raise no event, so when the serializer reads every
            ' property while writing, no notifications are produced.
            Return Me.tranxNoField
        End Get
        Set
            ' The field is stored before the event is raised, so handlers that read the
            ' property see the new value. The setter does not compare old and new values.
            ' Assigning the same instance, or Nothing, still raises the event.
            Me.tranxNoField = value
            ' The string must match the property name exactly. Listeners such as data bindings
            ' look up the property by this text, so a mismatch leaves them showing stale
            ' values.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    ''' <summary>
    ''' tranxNo and lineSeq are plain properties with no key behaviour. Nothing here requires them
    ''' to be set, unique or in sequence before the object is serialized.
    ''' </summary>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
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
    
    ''' <summary>
    ''' itemInvAmt and origItemInvAmt are stored independently. Changing this one leaves
    ''' origItemInvAmt as it was, and each setter raises only its own name.
    ''' </summary>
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
    
    Public Property taxCode() As AttributeType
        Get
            Return Me.taxCodeField
        End Get
        Set
            Me.taxCodeField = value
            Me.RaisePropertyChanged("taxCode")
        End Set
    End Property
    
    Public Property supplDataCode() As AttributeType
        Get
            Return Me.supplDataCodeField
        End Get
        Set
            Me.supplDataCodeField = value
            Me.RaisePropertyChanged("supplDataCode")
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
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Property origItemInvAmt() As AttributeType
        Get
            Return Me.origItemInvAmtField
        End Get
        Set
            Me.origItemInvAmtField = value
            Me.RaisePropertyChanged("origItemInvAmt")
        End Set
    End Property
    
    ''' <summary>
    ''' preTaxAmount is stored exactly as assigned. No tax member is subtracted from or added to
    ''' another member to derive it, so it can disagree with the tax amounts unless the caller keeps
    ''' them consistent.
    ''' </summary>
    Public Property preTaxAmount() As AttributeType
        Get
            Return Me.preTaxAmountField
        End Get
        Set
            Me.preTaxAmountField = value
            Me.RaisePropertyChanged("preTaxAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk here are separate from the properties with the same names on
    ''' AeCApiConDUdfTypeAttributes. Setting one set leaves the other untouched, and no code in this
    ''' file copies stamps between them.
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
    
    Public Property login() As AttributeType
        Get
            Return Me.loginField
        End Get
        Set
            Me.loginField = value
            Me.RaisePropertyChanged("login")
        End Set
    End Property
    
    ''' <summary>
    ''' negAdjAmt is kept apart from the other amounts. This class applies no sign to it and never
    ''' combines it with itemInvAmt or origItemInvAmt.
    ''' </summary>
    Public Property negAdjAmt() As AttributeType
        Get
            Return Me.negAdjAmtField
        End Get
        Set
            Me.negAdjAmtField = value
            Me.RaisePropertyChanged("negAdjAmt")
        End Set
    End Property
    
    Public Property origItemNo() As AttributeType
        Get
            Return Me.origItemNoField
        End Get
        Set
            Me.origItemNoField = value
            Me.RaisePropertyChanged("origItemNo")
        End Set
    End Property
    
    ''' <summary>
    ''' description and longDesc are independent members. This class applies no length limit or
    ''' truncation to either, and filling one does not fill the other.
    ''' </summary>
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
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
    
    ''' <summary>
    ''' discountAmt, invoiceDiscount and negAdjDisc are three separate values. None of them is
    ''' derived from the others here, and assigning one raises only its own notification.
    ''' </summary>
    Public Property invoiceDiscount() As AttributeType
        Get
            Return Me.invoiceDiscountField
        End Get
        Set
            Me.invoiceDiscountField = value
            Me.RaisePropertyChanged("invoiceDiscount")
        End Set
    End Property
    
    Public Property negAdjDisc() As AttributeType
        Get
            Return Me.negAdjDiscField
        End Get
        Set
            Me.negAdjDiscField = value
            Me.RaisePropertyChanged("negAdjDisc")
        End Set
    End Property
    
    ''' <summary>
    ''' adjTranxNo is stored apart from tranxNo. This class does not check that the two differ, or
    ''' that either one is set.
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
    
    ''' <summary>
    ''' invoiceMarkupAmt and markupAmt are separate members, with no link kept between the per-item
    ''' value and the invoice-level value.
    ''' </summary>
    Public Property invoiceMarkupAmt() As AttributeType
        Get
            Return Me.invoiceMarkupAmtField
        End Get
        Set
            Me.invoiceMarkupAmtField = value
            Me.RaisePropertyChanged("invoiceMarkupAmt")
        End Set
    End Property
    
    Public Property overrideTermsYn() As AttributeType
        Get
            Return Me.overrideTermsYnField
        End Get
        Set
            Me.overrideTermsYnField = value
            Me.RaisePropertyChanged("overrideTermsYn")
        End Set
    End Property
    
    Public Property voidYn() As AttributeType
        Get
            ' Reading voidYn has no effect on the other members. A record whose flag is set here
            ' is still serialized with all of its other values.
            Return Me.voidYnField
        End Get
        Set
            Me.voidYnField = value
            Me.RaisePropertyChanged("voidYn")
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
    
    ''' <summary>
    ''' Deserialization fills properties through these setters, so handlers attached before the
    ''' object is populated get one notification per element read.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a subclass can raise the notification for its own members. The event itself
    ''' can only be raised from inside this class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached. When handlers are attached,
        ' they run synchronously on the thread doing the assignment, in subscription order. An
        ' exception from a handler comes out of the property setter, after the field has
        ' already changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper whose only content is the list of user-defined field sets.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the user-defined field sets for one record. The array is stored by reference, not
    ''' copied. Changing its entries raises no notification; only assigning a new array does.
    ''' </summary>
    Private aeCApiConDUdfListField() As AeCApiConDUdfType
    
    ''' <summary>
    ''' Each array entry is written as an aeCApiConDUdf element inside an aeCApiConDUdfList
    ''' wrapper. IsNullable:=false means a Nothing entry in the array is left out rather than
    ''' written as a nil element, so the count sent can be smaller than the array length. A
    ''' Nothing array omits the wrapper altogether. A zero-length array writes an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConDUdf", IsNullable:=false)>  _
    Public Property aeCApiConDUdfList() As AeCApiConDUdfType()
        Get
            ' Returns the stored array itself. For example, an array of three entries whose middle
            ' entry is Nothing writes two aeCApiConDUdf elements. Reading that XML back yields a
            ' two-entry array, so entry indexes can shift across a round trip.
            Return Me.aeCApiConDUdfListField
        End Get
        Set
            ' Replacing the array raises the notification. Changing or replacing entries
            ' inside it does not.
            Me.aeCApiConDUdfListField = value
            ' Notification name matches the property, not the aeCApiConDUdf item element name.
            Me.RaisePropertyChanged("aeCApiConDUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' The event belongs to this container only. Handlers here hear when the array is replaced, but
    ''' never about changes inside an AeCApiConDUdfType entry. Those changes are raised on each
    ''' entry's own event, which must be subscribed to entry by entry.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each class declares its own copy of this method and its event instead of sharing a base
    ''' class. A change to the notification pattern therefore has to be repeated in every class of
    ''' the file.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Me is passed as the sender, so a handler attached to many instances can tell which
        ' object changed from its sender argument.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One user-defined field set: an attributes element followed by a details element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCApiConDUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Either child may be Nothing. Under the null rule above, a Nothing child is left out of
    ''' its aeCApiConDUdf element.
    ''' </summary>
    Private attributesField As AeCApiConDUdfTypeAttributes
    
    ''' <summary>
    ''' Nothing here creates a default child. A new AeCApiConDUdfType therefore writes an
    ''' aeCApiConDUdf element with no children until attributes or details is assigned.
    ''' </summary>
    Private detailsField As AeCApiConDUdfTypeDetails
    
    ''' <summary>
    ''' Once any member of this class carries an Order value, the XmlSerializer requires every
    ''' serialized member here to carry one, or it throws when it builds the serializer. Any
    ''' property added to this class needs an explicit Order too. Order 0 writes the attributes
    ''' element before details (1), and received XML is expected in that same sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiConDUdfTypeAttributes
        Get
            ' The getter hands back the same attributes instance that was stored. Changing its
            ' custom slots raises that child's own event, not this parent's attributes
            ' notification.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Setting attributes to Nothing raises the event too, and the child is then
            ' omitted when serialized.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Details must follow attributes inside each aeCApiConDUdf element. Keep this index larger
    ''' than the one on attributes. Swapping them changes the element order the service
    ''' receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiConDUdfTypeDetails
        Get
            ' details is an AeCApiConDUdfTypeDetails, which declares no members. A received
            ' details element therefore always yields an instance with no data, whatever the
            ' element contained.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Same rule for details. A Nothing value drops the element, while an empty
            ' instance writes an empty element.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers on this event can tell the two children apart only by PropertyName, which is either
    ''' attributes or details.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The name is passed through unchecked. A misspelled literal in a setter still compiles
        ' and raises normally, but listeners keyed on the real property name will not react to it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Values of one user-defined field set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class carries tranxNo and lineSeq under the same element names as the header
    ''' attributes class. Both sets are sent as written; nothing here keeps them equal.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    ''' <summary>
    ''' tranxNo and lineSeq are declared before the custom slots. With members serialized in
    ''' declared order, they open each attributes element ahead of custom001.
    ''' </summary>
    Private lineSeqField As AttributeType
    
    ''' <summary>
    ''' Sixty numbered slots, custom001 through custom060. The three-digit zero-padded suffix is
    ''' part of each element name, so custom1 would not match custom001.
    ''' </summary>
    Private custom001Field As AttributeType
    
    ''' <summary>
    ''' Each slot is its own field, with no array or indexer behind it. Code that fills slots by
    ''' number must name each property or look it up by name. For example, slot 7 is found as
    ''' "custom" &amp; 7.ToString("000"), which gives custom007.
    ''' </summary>
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    ''' <summary>
    ''' Because there are exactly sixty slots, a loop over slot numbers must stop at 60. Looking up
    ''' custom061 by name through reflection returns Nothing for the property.
    ''' </summary>
    Private custom060Field As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk come after the sixty custom slots. Without Order values, element
    ''' sequence follows member order as reflected, so moving these declarations can change the
    ''' XML order.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property tranxNo() As AttributeType
        Get
            ' Returns this class's own tranxNo. It does not fall back to a value on any other
            ' object when unset.
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            ' Same name-matching rule as every setter. The literal must track any rename of
            ' this property.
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
    
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' The notification string keeps the padded number. Listeners must use custom001,
            ' not custom1.
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning one slot leaves every other slot as it was. The setters never clear, shift or
    ''' renumber neighbouring slots.
    ''' </summary>
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    ''' <summary>
    ''' Each slot raises only its own name. A handler that must react to any custom slot has to
    ''' match all sixty names, from custom001 through custom060.
    ''' </summary>
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    ''' <summary>
    ''' This class attaches no meaning to a slot number. custom030 is handled exactly like custom001
    ''' or custom060, so any per-slot meaning has to come from the caller.
    ''' </summary>
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting a slot through reflection, with SetValue on the PropertyInfo for its name, still
    ''' runs this setter, so the notification fires even when slots are filled by name.
    ''' </summary>
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    ''' <summary>
    ''' Slot values are not checked against each other. Two slots may hold equal values, and no rule
    ''' here prevents it.
    ''' </summary>
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' Last custom slot. There is no custom061, and a received custom061 element would
            ' be ignored.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    ''' <summary>
    ''' No code here stamps editDate when a custom slot changes. The caller must set it explicitly,
    ''' like any other member.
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
    
    ''' <summary>
    ''' editClerk is likewise set only by direct assignment, and it is written after editDate when
    ''' members serialize in declared order.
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
    ''' Every assignment raises one notification. Filling all sixty custom slots plus tranxNo,
    ''' lineSeq, editDate and editClerk therefore raises 2 + 60 + 2 = 64 notifications on this
    ''' event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The method is Protected, so code outside this class and its subclasses cannot raise a
    ''' notification for a slot without assigning the slot.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details element of a user-defined field set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Still implements the notification interface like its siblings. With no properties, no
    ''' notification is raised from within this class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Available to subclasses that add members. This class itself never calls it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This class declares no properties, so received content inside a details element has
        ' nothing to bind to. The XmlSerializer skips such content, and reports it through its
        ' UnknownElement event only when a handler is attached there.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
