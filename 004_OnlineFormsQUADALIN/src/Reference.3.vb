' Holds the data of a web-service message in classes that XML serialization can read and write.
' AeIExtETypeAttributes carries one record's values as AttributeType properties, and
' AeIExtETypeDetails carries an array of AeIExtEUdfType entries. Each AeIExtEUdfType pairs an
' AeIExtEUdfTypeAttributes block (transNo, sixty numbered custom slots, editDate, editClerk) with
' an AeIExtEUdfTypeDetails block that has no data members. templateAeIExtERequest wraps a
' templateAeIExtE value as the body of a service message. Every property setter stores the value
' and then raises PropertyChanged with the property's name, so listeners see each assignment,
' including those made while XML is read into a new object.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AeIExtETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These private backing fields store the values for the public properties below; XmlSerializer
    ''' ignores private fields, so each value reaches XML only through its property. Each field
    ''' holds its type's default value until its setter runs. The class is marked AnonymousType, so
    ''' its schema type has no name of its own and is described inline inside the element that
    ''' contains it.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private subledgerTypeField As AttributeType
    
    Private reqNoField As AttributeType
    
    Private invNoField As AttributeType
    
    Private cashNoField As AttributeType
    
    Private batchNoField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private craftCodeField As AttributeType
    
    ''' <summary>
    ''' amount and baseAmount are held as AttributeType like every other member, as are tax1Amt,
    ''' tax2Amt, taxRebateAmt, discountAmt, shipAmt and markupAmt further down. This class therefore
    ''' does no arithmetic, rounding, currency or range check, and a zero, negative or absent amount
    ''' passes through unchanged.
    ''' </summary>
    Private amountField As AttributeType
    
    Private baseAmountField As AttributeType
    
    Private shopPersonField As AttributeType
    
    ''' <summary>
    ''' paymentDate, invDate, transDate, postDate and editDate are AttributeType rather than
    ''' DateTime. No date parsing, time-zone handling or ordering check (for example, postDate
    ''' before transDate) happens in this class.
    ''' </summary>
    Private paymentDateField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private invDateField As AttributeType
    
    Private partField As AttributeType
    
    Private itmQtyField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private invUomField As AttributeType
    
    Private transDateField As AttributeType
    
    Private postDateField As AttributeType
    
    ''' <summary>
    ''' postedYn is stored as AttributeType as well. Nothing here restricts which values it may hold
    ''' or ties it to postDate.
    ''' </summary>
    Private postedYnField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private shopField As AttributeType
    
    Private poCodeField As AttributeType
    
    ''' <summary>
    ''' None of the properties below carries an Order value, so XmlSerializer writes their elements
    ''' in the order the properties are declared. Moving a property therefore changes the element
    ''' order in the XML this class produces.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            ' Getters return the stored value with no validation and no default substitution.
            ' Reading a property never raises PropertyChanged; only setters do.
            Return Me.transNoField
        End Get
        Set
            ' Each setter assigns the field first and raises PropertyChanged second, so a handler
            ' that reads transNo back already sees the new value. Swapping the two lines would
            ' hand listeners the old value.
            Me.transNoField = value
            ' The name travels as a string literal, so renaming the property without changing this
            ' text would announce a name no listener expects. No equality check comes first, so
            ' assigning the same value again still raises the event.
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subledgerType() As AttributeType
        Get
            Return Me.subledgerTypeField
        End Get
        Set
            Me.subledgerTypeField = value
            ' As with transNo, the event argument must spell subledgerType exactly as the property
            ' does, including case, because the event carries the name only as a plain string.
            Me.RaisePropertyChanged("subledgerType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reqNo() As AttributeType
        Get
            Return Me.reqNoField
        End Get
        Set
            Me.reqNoField = value
            Me.RaisePropertyChanged("reqNo")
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
            ' Setters validate nothing: any AttributeType value, including the type's default, is
            ' accepted for cashNo and announced to listeners.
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
    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property amount() As AttributeType
        Get
            Return Me.amountField
        End Get
        Set
            ' Only assignment through this setter raises the event for amount. This class does not
            ' observe the value it stores, so it announces nothing that happens to that value
            ' afterwards.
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
            ' part is stored and announced like every other member. Its element name in XML is
            ' exactly part, taken from the property name because no element attribute renames it.
            Me.RaisePropertyChanged("part")
        End Set
    End Property
    
    '''<remarks/>
    Public Property itmQty() As AttributeType
        Get
            Return Me.itmQtyField
        End Get
        Set
            ' itmQty, like the amount members, is not numeric here. A zero or negative quantity is
            ' not rejected by this class.
            Me.itmQtyField = value
            Me.RaisePropertyChanged("itmQty")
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
    Public Property transDate() As AttributeType
        Get
            Return Me.transDateField
        End Get
        Set
            Me.transDateField = value
            ' transDate is announced under its own name only; a change to it raises no event for
            ' postDate or any other related member.
            Me.RaisePropertyChanged("transDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property postDate() As AttributeType
        Get
            Return Me.postDateField
        End Get
        Set
            Me.postDateField = value
            Me.RaisePropertyChanged("postDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property postedYn() As AttributeType
        Get
            Return Me.postedYnField
        End Get
        Set
            Me.postedYnField = value
            Me.RaisePropertyChanged("postedYn")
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
            ' currCode is stored independently of the amount members. This class does not apply it
            ' to them or check that the amounts agree with it.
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
            ' editDate and editClerk also appear in AeIExtEUdfTypeAttributes. Each copy serializes
            ' inside its own parent element, so the shared names do not collide, and nothing in
            ' this code keeps the two copies in step.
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
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            ' Setting shop does not touch shopPerson or any other member. Every setter affects
            ' exactly one field and raises exactly one event.
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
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
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            ' linkTranxNum is the last declared property, so its element comes last when this
            ' object is written. Like transNo, it is a plain stored value with no link to any
            ' other object enforced here.
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    ''' <summary>
    ''' PropertyChanged is the INotifyPropertyChanged event that every setter in this class feeds.
    ''' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters behave the
    ''' same on objects nobody observes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This Protected helper is called by every setter with that property's name. It fires the
    ''' event synchronously on the calling thread, so all handlers run before the setter returns.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built on each call, with Me as the sender. A handler
        ' shared by many instances can use the sender to tell which object changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AeIExtETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds the array behind aeIExtEUdfList; this class is also an AnonymousType.
    ''' Nothing and an empty array differ in XML: XmlSerializer omits the aeIExtEUdfList element for
    ''' Nothing but writes an empty wrapper element for a zero-length array.
    ''' </summary>
    Private aeIExtEUdfListField() As AeIExtEUdfType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIExtEUdf", IsNullable:=false)>  _
    Public Property aeIExtEUdfList() As AeIExtEUdfType()
        Get
            ' The getter returns the array object itself, since arrays are reference types. Code
            ' that replaces an element of it changes what will be serialized without raising any
            ' PropertyChanged.
            Return Me.aeIExtEUdfListField
        End Get
        Set
            ' Assigning a new array replaces the whole list and raises one event for
            ' aeIExtEUdfList. There is no add or remove per item, so growing the list means
            ' building a longer array and setting it here. Because the item attribute sets
            ' IsNullable to false, a Nothing slot inside the array is skipped rather than written
            ' as a nil element.
            Me.aeIExtEUdfListField = value
            Me.RaisePropertyChanged("aeIExtEUdfList")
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeIExtEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike its neighbours, AeIExtEUdfType is not an AnonymousType, so it is a named schema type
    ''' that the array items above can refer to. Its two members carry Order 0 and 1, so attributes
    ''' is always written before details. XmlSerializer requires an Order on every element member
    ''' once any member has one, so a new member here needs its own Order value.
    ''' </summary>
    Private attributesField As AeIExtEUdfTypeAttributes
    
    ''' <summary>
    ''' details refers to AeIExtEUdfTypeDetails, which has no data members. Setting it to an
    ''' instance writes an empty details element, while leaving it Nothing leaves the element out.
    ''' </summary>
    Private detailsField As AeIExtEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIExtEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' This event tells listeners on this object only that attributes was replaced. Changes
            ' inside the AeIExtEUdfTypeAttributes instance are raised by that instance's own
            ' PropertyChanged, not by this one.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIExtEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Replacing details is announced the same way. Since AeIExtEUdfTypeDetails holds no
            ' data, this is the only change to it that any listener can ever observe.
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AeIExtEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This transNo is a separate field from the one on AeIExtETypeAttributes. The classes neither
    ''' link nor copy it, so any match between a record and its AeIExtEUdfType entries has to be set
    ''' by the caller.
    ''' </summary>
    Private transNoField As AttributeType
    
    ''' <summary>
    ''' custom001 through custom060 are sixty numbered slots, all AttributeType. Their element names
    ''' are exactly the property names, zero-padded to three digits, so incoming XML must use
    ''' custom001, not custom1, or the value is not bound to this slot.
    ''' </summary>
    Private custom001Field As AttributeType
    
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
    
    Private custom060Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' Each slot passes its own name to RaisePropertyChanged. The text must stay in step
            ' with the property, because a slot that announced a neighbour's name would mislead
            ' listeners while serialization still used the property's real name.
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            ' The slots share no storage and have no fallback. Reading custom009 never consults
            ' custom008 or custom010, and a slot that was never set keeps its default.
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            ' This code checks nothing about which slot holds which kind of value. custom026
            ' accepts any AttributeType value, just as every other slot does.
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            ' Setting a slot raises exactly one event named for that slot; no summary or all-slots
            ' notification is raised for the sixty together.
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' The properties are declared in numeric order, which is the order their elements are
            ' written. So custom060 is the last numbered element, and editDate and editClerk
            ' follow it in the XML.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' This editDate belongs to the user-defined-field block only. Assigning it does not
            ' update the editDate of the AeIExtETypeAttributes record in the same message.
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
    ''' All sixty-three properties of this class (transNo, the sixty custom slots, editDate and
    ''' editClerk) raise this event, each with its own name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same helper as in the other classes: the sender is Me and a new argument object is
        ' created on each call, so handlers see which instance and which property changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AeIExtEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeIExtEUdfTypeDetails declares PropertyChanged, but it has no property that raises it, so
    ''' handlers attached here are never called by this class's own members. As an AnonymousType
    ''' with no members, it serializes as an empty element.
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
Partial Public Class templateAeIExtERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeIExtE As templateAeIExtE
    
    '''<remarks/>
    Public Sub New()
        ' MessageContract with IsWrapped set to false places the templateAeIExtE member directly
        ' in the message body, with no wrapper element named after the request; its namespace and
        ' position come from its MessageBodyMember attribute. This constructor creates a request
        ' whose public field keeps its default value until a caller assigns it.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal templateAeIExtE As templateAeIExtE)
        MyBase.New
        ' Me. is needed because the parameter has the same name as the field; without it the
        ' assignment would set the parameter to itself and leave the field unset. No Nothing check
        ' is made, so passing Nothing gives the same result as the parameterless constructor.
        Me.templateAeIExtE = templateAeIExtE
    End Sub
End Class
