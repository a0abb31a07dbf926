' Builds the XML request message for inserting one record. insertAeCpExtE is the root and wraps
' one AeCpExtEType, which pairs an attributes block of separately named fields with a details
' block of three repeating lists. Each user-defined field entry in those lists repeats the same
' attributes-then-details shape. A caller builds the tree from the leaves up, assigns it to the
' root, and passes the root to XmlSerializer, which walks the public properties to write elements.
' Each class keeps its own backing fields and its own PropertyChanged event, and no state is
' shared between instances.
Option Strict On
Option Explicit On



'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class insertAeCpExtE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Root element of the insert request. Every setter in these types raises PropertyChanged
    ''' with the property name as a literal string. Renaming a property means updating that
    ''' string too, or bound listeners stop seeing changes.
    ''' </summary>
    Private aeCpExtEField As AeCpExtEType
    
    ''' <summary>
    ''' Holds the facade value written as an attribute on the root element; the constructor seeds it
    ''' with CP, so it is never left at the enum's zero value unless a caller assigns that.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' A Boolean field starts False. XmlSerializer pairs it with facade through the property name
    ''' facadeSpecified, so renaming that property breaks the pairing and facade would then always
    ''' be written.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' XmlSerializer needs this parameterless constructor to build the root when reading XML. If
    ''' the incoming element has no facade attribute, facade stays CP and facadeSpecified stays
    ''' False. If the attribute is present, the serializer assigns facade and sets facadeSpecified
    ''' True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' facade starts as CP, but facadeSpecified starts False. XmlSerializer writes the
        ' facade attribute only while facadeSpecified is True, so unless the flag is set the
        ' CP default is never sent.
        Me.facadeField = FacadeType.CP
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpExtE() As AeCpExtEType
        Get
            ' Returns the stored reference, not a copy. Editing the returned object's properties
            ' changes what this root will serialize, but only the child raises PropertyChanged,
            ' not the root.
            Return Me.aeCpExtEField
        End Get
        Set
            Me.aeCpExtEField = value
            ' The event fires after the field is updated, so a handler that reads aeCpExtE sees
            ' the new value. No equality check is made, so assigning the same object again still
            ' raises the event.
            Me.RaisePropertyChanged("aeCpExtE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Reads back CP, or whatever was assigned, even while facadeSpecified is False, so
            ' this value alone does not show whether the attribute will be sent.
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not set facadeSpecified. Both must be set for the value to
            ' appear in the XML.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. XmlSerializer reads it only to
            ' decide whether facade is written.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting the flag False after facade was set hides the attribute without losing the
            ' stored value. For example, facade CP with the flag True gives facade="CP" on the
            ' root element; switching the flag to False drops the attribute, and switching it back
            ' restores it.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attached here are held by this object through the event's delegate list, so a
    ''' subscriber stays reachable for as long as the root does unless it removes its handler.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent with no handlers attached does nothing, so the setters work without any
        ' listener.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpExtEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The explicit Order values fix the element sequence as attributes, then details. Once any
    ''' member of a type carries an Order, XmlSerializer requires one on every serialized
    ''' member, so a new member needs one too.
    ''' </summary>
    Private attributesField As AeCpExtETypeAttributes
    
    ''' <summary>
    ''' Written second because of Order:=1, whatever the field declaration order. Left as Nothing,
    ''' the details element is omitted and only attributes is sent.
    ''' </summary>
    Private detailsField As AeCpExtETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpExtETypeAttributes
        Get
            ' Returns Nothing until a caller assigns an attributes block. In that state
            ' XmlSerializer writes no attributes element for this record.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Raised with the literal "attributes". Listeners on this object are told about the
            ' swap, but not about later edits inside the attributes block, which raises its own
            ' events.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpExtETypeDetails
        Get
            ' Returns the stored details object itself. Changing its lists through this reference
            ' alters the outgoing XML without any event on this record.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Raised after assignment, with no check that the new details differ from the old.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class in this message declares its own event. A listener on the root or on this record
    ''' is not told when a nested object changes and has to subscribe to each nested instance it
    ''' cares about.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Protected, so a derived class can raise the event for its own added properties. A new
        ' PropertyChangedEventArgs is created on every call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeCpExtETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' None of these members carries an Order, so the elements follow the property declaration
    ''' order as reflection reports it. Moving a declaration changes the XML sequence the
    ''' service receives. A property left as Nothing is omitted from the output rather than sent
    ''' as an empty or nil element.
    ''' </summary>
    Private transNoField As AttributeType
    
    ''' <summary>
    ''' Every field here is typed AttributeType, including dates, amounts and codes. This class
    ''' therefore does no date or number formatting or parsing; what goes out is whatever the caller
    ''' put into each AttributeType instance.
    ''' </summary>
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' transDate, paymentDate, invDate and editDate are independent fields. Nothing here checks one
    ''' against another or requires any of them to be set.
    ''' </summary>
    Private transDateField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private componentField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private chargeTypeField As AttributeType
    
    Private subledgerTypeField As AttributeType
    
    Private statusCodeField As AttributeType
    
    ''' <summary>
    ''' quantity, amount, unitCost and baseAmount are stored separately with no link between them.
    ''' Setting quantity 2 and unitCost 5 does not fill in amount 10; the caller must set amount
    ''' itself.
    ''' </summary>
    Private quantityField As AttributeType
    
    Private amountField As AttributeType
    
    Private baseAmountField As AttributeType
    
    Private invNoField As AttributeType
    
    Private cashNoField As AttributeType
    
    Private batchNoField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private paymentDateField As AttributeType
    
    Private invDateField As AttributeType
    
    Private partField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private invUomField As AttributeType
    
    Private poCodeField As AttributeType
    
    Private longDescField As AttributeType
    
    Private issueNoField As AttributeType
    
    Private issueItemField As AttributeType
    
    Private rateCodeField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private recordIdField As AttributeType
    
    Private unitCostField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private currCodeField As AttributeType
    
    ''' <summary>
    ''' The tax, rebate, discount, shipping and markup amounts are each optional elements. Any left
    ''' as Nothing is simply absent from the XML, not sent as zero.
    ''' </summary>
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            ' With no XmlElement attribute, the property name is the element name, so this is
            ' written as a transNo element in the type's namespace. Renaming the property changes
            ' the element name the service sees.
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            ' Raised with the literal "transNo" after the field is replaced, including when the
            ' same instance is assigned again.
            Me.RaisePropertyChanged("transNo")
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
    Public Property transDate() As AttributeType
        Get
            Return Me.transDateField
        End Get
        Set
            Me.transDateField = value
            Me.RaisePropertyChanged("transDate")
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
    Public Property chargeType() As AttributeType
        Get
            Return Me.chargeTypeField
        End Get
        Set
            Me.chargeTypeField = value
            Me.RaisePropertyChanged("chargeType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subledgerType() As AttributeType
        Get
            Return Me.subledgerTypeField
        End Get
        Set
            Me.subledgerTypeField = value
            Me.RaisePropertyChanged("subledgerType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property quantity() As AttributeType
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
            Me.RaisePropertyChanged("quantity")
        End Set
    End Property
    
    '''<remarks/>
    Public Property amount() As AttributeType
        Get
            Return Me.amountField
        End Get
        Set
            ' No validation runs on assignment. Any AttributeType, or Nothing, is accepted, and
            ' Nothing simply removes the element from the next serialization.
            Me.amountField = value
            Me.RaisePropertyChanged("amount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property baseAmount() As AttributeType
        Get
            Return Me.baseAmountField
        End Get
        Set
            Me.baseAmountField = value
            Me.RaisePropertyChanged("baseAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invNo() As AttributeType
        Get
            Return Me.invNoField
        End Get
        Set
            Me.invNoField = value
            Me.RaisePropertyChanged("invNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property cashNo() As AttributeType
        Get
            Return Me.cashNoField
        End Get
        Set
            Me.cashNoField = value
            Me.RaisePropertyChanged("cashNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property batchNo() As AttributeType
        Get
            Return Me.batchNoField
        End Get
        Set
            Me.batchNoField = value
            Me.RaisePropertyChanged("batchNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property paymentDate() As AttributeType
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = value
            Me.RaisePropertyChanged("paymentDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invDate() As AttributeType
        Get
            Return Me.invDateField
        End Get
        Set
            Me.invDateField = value
            Me.RaisePropertyChanged("invDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property part() As AttributeType
        Get
            Return Me.partField
        End Get
        Set
            Me.partField = value
            Me.RaisePropertyChanged("part")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invUom() As AttributeType
        Get
            Return Me.invUomField
        End Get
        Set
            Me.invUomField = value
            Me.RaisePropertyChanged("invUom")
        End Set
    End Property
    
    '''<remarks/>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            ' Stored and serialized independently of contractor and addressCode. No rule here
            ' requires them to be set together.
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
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
    Public Property issueNo() As AttributeType
        Get
            Return Me.issueNoField
        End Get
        Set
            Me.issueNoField = value
            Me.RaisePropertyChanged("issueNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property issueItem() As AttributeType
        Get
            Return Me.issueItemField
        End Get
        Set
            Me.issueItemField = value
            Me.RaisePropertyChanged("issueItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property rateCode() As AttributeType
        Get
            Return Me.rateCodeField
        End Get
        Set
            Me.rateCodeField = value
            Me.RaisePropertyChanged("rateCode")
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
    Public Property recordId() As AttributeType
        Get
            Return Me.recordIdField
        End Get
        Set
            ' Like the other properties in this block, this accepts Nothing. Reading it back
            ' before assignment also returns Nothing, so callers must check before using the
            ' value.
            Me.recordIdField = value
            Me.RaisePropertyChanged("recordId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property unitCost() As AttributeType
        Get
            Return Me.unitCostField
        End Get
        Set
            Me.unitCostField = value
            Me.RaisePropertyChanged("unitCost")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractTermCode() As AttributeType
        Get
            Return Me.contractTermCodeField
        End Get
        Set
            Me.contractTermCodeField = value
            Me.RaisePropertyChanged("contractTermCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currCode() As AttributeType
        Get
            Return Me.currCodeField
        End Get
        Set
            Me.currCodeField = value
            Me.RaisePropertyChanged("currCode")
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
            ' The last property in declaration order, and so normally the last element written in
            ' the attributes block, since no Order value is given here.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' A listener subscribed here hears only about replacements of whole fields in this block, not
    ''' about changes inside an individual AttributeType.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A handler that throws propagates out of the property setter that triggered it. The field
        ' has already been updated by then, so the new value stays in place.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeCpExtETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each list serializes as a wrapper element holding repeated items named by its
    ''' XmlArrayItem. A list left as Nothing drops the wrapper entirely, while an empty array
    ''' writes an empty wrapper, so the XML differs between the two. With IsNullable set to
    ''' False, a Nothing entry inside an array is skipped rather than written as a nil item.
    ''' </summary>
    Private aeCpExtEUdfListField() As AeCpExtEUdfType
    
    ''' <summary>
    ''' Fund entries are written inside their own wrapper element, as repeated items named
    ''' aeCpExtFund. A Nothing array leaves the wrapper out.
    ''' </summary>
    Private aeCpExtFundListField() As AeCpExtFundType
    
    ''' <summary>
    ''' Account entries follow the same wrapper-and-item pattern, with items named aeCpExtAcct.
    ''' </summary>
    Private aeCpExtAcctListField() As AeCpExtAcctType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpExtEUdf", IsNullable:=false)>  _
    Public Property aeCpExtEUdfList() As AeCpExtEUdfType()
        Get
            ' Returns the live array, not a copy. Writing an element through this reference
            ' changes what XmlSerializer sends.
            Return Me.aeCpExtEUdfListField
        End Get
        Set
            ' Only replacing the whole array raises PropertyChanged. Changing an element of
            ' the array in place raises nothing.
            Me.aeCpExtEUdfListField = value
            Me.RaisePropertyChanged("aeCpExtEUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpExtFund", IsNullable:=false)>  _
    Public Property aeCpExtFundList() As AeCpExtFundType()
        Get
            ' Arrays have a fixed length, so adding a fund means building a longer array and
            ' assigning it here. For example, to go from two entries to three, create a
            ' three-element array holding the old two plus the new one, then set the property;
            ' that assignment raises the event.
            Return Me.aeCpExtFundListField
        End Get
        Set
            Me.aeCpExtFundListField = value
            Me.RaisePropertyChanged("aeCpExtFundList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpExtAcct", IsNullable:=false)>  _
    Public Property aeCpExtAcctList() As AeCpExtAcctType()
        Get
            ' Returns Nothing until assigned. Code that loops over this list has to check for
            ' Nothing first, since only an assigned empty array can be iterated safely.
            Return Me.aeCpExtAcctListField
        End Get
        Set
            Me.aeCpExtAcctListField = value
            ' Raised after the array reference is replaced. The event carries no count or old
            ' value, so a listener must read the property again to see the new entries.
            Me.RaisePropertyChanged("aeCpExtAcctList")
        End Set
    End Property
    
    ''' <summary>
    ''' Only the three list replacements above raise this event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Runs synchronously on the caller's thread. All handlers finish before the setter
        ' returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpExtEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A user-defined field entry has the same two-part layout as the parent record: attributes
    ''' first, then details, in that fixed order.
    ''' </summary>
    Private attributesField As AeCpExtEUdfTypeAttributes
    
    ''' <summary>
    ''' Written after attributes because of Order:=1. Left as Nothing, this user-defined field entry
    ''' carries only its attributes element.
    ''' </summary>
    Private detailsField As AeCpExtEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpExtEUdfTypeAttributes
        Get
            ' Returns Nothing until a caller assigns it. Each UDF entry owns its own attributes
            ' object and needs one assigned for that element to appear.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Raised only on this entry. Neither the details block holding the array nor the root
            ' hears about it.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpExtEUdfTypeDetails
        Get
            ' Returns the stored reference, so edits made through it go straight into the next
            ' serialization without any event on this entry.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Assignment is not checked against attributes. A details block can be set while
            ' attributes is still Nothing, and only details is then written.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each UDF entry has its own event. A listener watching the whole list must subscribe to every
    ''' entry, including entries in any array assigned later.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same pattern as the other classes: one new event argument per call, and nothing happens
        ' when no handler is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
