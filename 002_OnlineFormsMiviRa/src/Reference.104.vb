''' <summary>
''' Defines XmlSerializer data classes for elements in the fmax-web-services XML namespace. Each
''' record type, such as AeIExtEType, AeIExtEUdfType, AeBLocDUdfType and AeBLocDZoneCodeType, pairs
''' an attributes object with a details object, and writes them in a fixed element order. The
''' attributes classes are flat sets of AttributeType values, one per child element.
''' AeIExtETypeDetails adds a wrapped array of AeIExtEUdfType entries, so an AeIExtEType can nest
''' user-defined entries, each with its own attributes and details. Every setter stores its value
''' and then raises PropertyChanged with the property's name. This lets bound views follow edits
''' made by code or by deserialization, and no setter validates or converts anything.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeIExtEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for attributes. It stays Nothing until it is assigned or read from XML. While
    ''' it is Nothing, XmlSerializer writes no attributes element, because the element is not
    ''' declared nullable.
    ''' </summary>
    Private attributesField As AeIExtETypeAttributes
    
    ''' <summary>
    ''' Backing store for details, with the same Nothing rule as attributesField: no value means no
    ''' details element is written.
    ''' </summary>
    Private detailsField As AeIExtETypeDetails
    
    ''' <summary>
    ''' Order 0 makes attributes the first child element, ahead of details at Order 1. Once one
    ''' member of a type carries Order, XmlSerializer requires it on every serialized member of that
    ''' type. A property added here therefore needs its own Order, such as 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIExtETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads attributes
            ' already sees the new value.
            Me.attributesField = value
            ' There is no equality check. Assigning the same object again still raises
            ' PropertyChanged, and so does assigning Nothing.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIExtETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring this event satisfies INotifyPropertyChanged. Visual Basic keeps its handlers in
    ''' the hidden field PropertyChangedEvent, which RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The handler delegate is copied into a local first. If the last handler is removed on
        ' another thread between the test and the call, the local copy still holds a callable
        ' delegate and is not Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' When nothing has subscribed, the call is skipped, so a setter then costs only its field
        ' write.
        If (Not (propertyChanged) Is Nothing) Then
            ' Listeners match on the name string, not on the property itself. A renamed property
            ' must also change the string passed by its setter, or bound views will stop
            ' refreshing.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AeIExtETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' None of these fields carries an XmlElementAttribute, so each element name comes from its
    ''' property name. For example, the transNo property reads and writes a transNo element in the
    ''' service namespace.
    ''' </summary>
    Private transNoField As AttributeType
    
    ''' <summary>
    ''' Like every field in this class, subledgerType is held as an AttributeType object, not as a
    ''' primitive. Here it is only stored and handed back.
    ''' </summary>
    Private subledgerTypeField As AttributeType
    
    Private reqNoField As AttributeType
    
    Private invNoField As AttributeType
    
    Private cashNoField As AttributeType
    
    Private batchNoField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private craftCodeField As AttributeType
    
    ''' <summary>
    ''' Money values such as amount, baseAmount and the tax, discount, shipping and markup amounts
    ''' are also AttributeType. This class does no parsing, rounding or arithmetic on them.
    ''' </summary>
    Private amountField As AttributeType
    
    Private baseAmountField As AttributeType
    
    Private shopPersonField As AttributeType
    
    ''' <summary>
    ''' Date fields such as paymentDate, invDate, transDate, postDate and editDate are AttributeType
    ''' too. Their format is whatever AttributeType carries, because nothing here converts them to
    ''' DateTime.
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
    ''' postedYn is kept as an AttributeType like its neighbours. No value checking happens in this
    ''' class.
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
    ''' linkTranxNum is the last field. Any new field here would need a matching property whose
    ''' setter raises PropertyChanged with that property's exact name.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            ' The getter returns the stored reference. It returns Nothing when transNo was never
            ' set or was missing from the received XML.
            Return Me.transNoField
        End Get
        Set
            ' The setter stores the caller's reference as given. Later changes made inside that
            ' AttributeType object are shared with the caller and do not raise PropertyChanged
            ' here.
            Me.transNoField = value
            ' The string must stay equal to the property name, so that binding listeners that
            ' filter by name refresh transNo.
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
            ' amount follows the same pattern: store first, then notify, with no range or sign
            ' check on the value.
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
            ' The event name "part" matches the property name exactly, as the binding lookup
            ' requires.
            Me.RaisePropertyChanged("part")
        End Set
    End Property
    
    '''<remarks/>
    Public Property itmQty() As AttributeType
        Get
            Return Me.itmQtyField
        End Get
        Set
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
            ' Assigning Nothing to postedYn is accepted and still notifies listeners. The element
            ' is then omitted when the object is serialized.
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
            ' This is the final property of the class, and it uses the same store-then-notify
            ' order as every other setter.
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here receive one call per assignment to any of the properties above.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent itself does nothing when no handler is attached, so no null test is needed
        ' here.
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
    ''' Backing array for the user-defined entries. It is Nothing until assigned or deserialized,
    ''' and in that state no aeIExtEUdfList element is written at all.
    ''' </summary>
    Private aeIExtEUdfListField() As AeIExtEUdfType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIExtEUdf", IsNullable:=false)>  _
    Public Property aeIExtEUdfList() As AeIExtEUdfType()
        Get
            ' The getter returns the live array, so changes to its elements reach this object
            ' without raising PropertyChanged.
            Return Me.aeIExtEUdfListField
        End Get
        Set
            ' The caller's array is stored without copying. An empty array still serializes as an
            ' empty aeIExtEUdfList element. Two entries serialize as aeIExtEUdfList holding two
            ' aeIExtEUdf children.
            Me.aeIExtEUdfListField = value
            ' The event fires only when the whole array is replaced. It does not fire for edits to
            ' individual entries.
            Me.RaisePropertyChanged("aeIExtEUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners learn only that aeIExtEUdfList was reassigned.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This method raises the event for the sole property of this class.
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
    ''' Backing store for the attributes of one AeIExtEUdfType entry. While it is Nothing, that
    ''' entry's XML has no attributes element.
    ''' </summary>
    Private attributesField As AeIExtEUdfTypeAttributes
    
    ''' <summary>
    ''' Backing store for the entry's details element. It is also omitted from the XML while it is
    ''' Nothing.
    ''' </summary>
    Private detailsField As AeIExtEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIExtEUdfTypeAttributes
        Get
            ' The getter returns the AeIExtEUdfTypeAttributes reference, or Nothing if none was
            ' set or read.
            Return Me.attributesField
        End Get
        Set
            ' The value is stored before notification, so handlers observe the new attributes
            ' object.
            Me.attributesField = value
            ' The name passed matches the property, which keeps binding updates working.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIExtEUdfTypeDetails
        Get
            ' The getter returns the details object stored for this entry.
            Return Me.detailsField
        End Get
        Set
            ' The new details object replaces the old one. Listeners are told through the
            ' "details" name.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' This event reports changes to the entry's two properties, attributes and details.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The change is reported with Me as sender. Nothing happens when no handler is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType True maps this class to an inline element type with no named schema type. The
''' bracketed [Namespace] escapes the keyword and means the same as Namespace without brackets.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocContactsTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' As in the other attributes classes, every contact field is an AttributeType. Each maps to
    ''' the element named after its property, for example regionCode.
    ''' </summary>
    Private regionCodeField As AttributeType

    Private facIdField As AttributeType

    Private bldgField As AttributeType

    Private locationCodeField As AttributeType

    Private locIdField As AttributeType

    Private sequenceField As AttributeType

    ''' <summary>
    ''' contactName and the contact detail fields that follow are plain AttributeType references. No
    ''' format or length rule is applied to them here.
    ''' </summary>
    Private contactNameField As AttributeType

    Private contactTitleField As AttributeType

    Private caddress1Field As AttributeType

    Private caddress2Field As AttributeType

    Private ccityField As AttributeType

    Private cstateField As AttributeType

    Private czipCodeField As AttributeType

    Private cphoneField As AttributeType

    Private cfaxField As AttributeType

    Private cemerPhoneField As AttributeType

    Private cpagerField As AttributeType

    Private pagerIdField As AttributeType

    Private ccellPhoneField As AttributeType

    Private calphaPagerYnField As AttributeType

    Private cemailAddressField As AttributeType

    Private caddress3Field As AttributeType

    Private contactIdField As AttributeType

    Private activeField As AttributeType

    ''' <summary>
    ''' primaryYn and defaultYn are separate fields. This class keeps no rule linking them and does
    ''' not compare them across contacts.
    ''' </summary>
    Private primaryYnField As AttributeType

    Private defaultYnField As AttributeType

    Private contactTypeField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Public Property regionCode() As AttributeType
        Get
            ' The getter returns the stored regionCode, or Nothing when it is absent.
            Return Me.regionCodeField
        End Get
        Set(value As AttributeType)
            ' The explicitly named value parameter behaves like the implicit value used by the
            ' setters in the classes above.
            Me.regionCodeField = value
            ' Notification follows the store, and uses the same name-must-match rule.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property

    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set(value As AttributeType)
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property

    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set(value As AttributeType)
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property

    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set(value As AttributeType)
            Me.locationCodeField = value
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property

    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set(value As AttributeType)
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property

    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set(value As AttributeType)
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
        End Set
    End Property

    Public Property contactName() As AttributeType
        Get
            Return Me.contactNameField
        End Get
        Set(value As AttributeType)
            Me.contactNameField = value
            ' The setter stores the new contactName and then notifies listeners under the exact
            ' property name "contactName".
            Me.RaisePropertyChanged("contactName")
        End Set
    End Property

    Public Property contactTitle() As AttributeType
        Get
            Return Me.contactTitleField
        End Get
        Set(value As AttributeType)
            Me.contactTitleField = value
            Me.RaisePropertyChanged("contactTitle")
        End Set
    End Property

    Public Property caddress1() As AttributeType
        Get
            Return Me.caddress1Field
        End Get
        Set(value As AttributeType)
            Me.caddress1Field = value
            Me.RaisePropertyChanged("caddress1")
        End Set
    End Property

    Public Property caddress2() As AttributeType
        Get
            Return Me.caddress2Field
        End Get
        Set(value As AttributeType)
            Me.caddress2Field = value
            Me.RaisePropertyChanged("caddress2")
        End Set
    End Property

    Public Property ccity() As AttributeType
        Get
            Return Me.ccityField
        End Get
        Set(value As AttributeType)
            Me.ccityField = value
            Me.RaisePropertyChanged("ccity")
        End Set
    End Property

    Public Property cstate() As AttributeType
        Get
            Return Me.cstateField
        End Get
        Set(value As AttributeType)
            Me.cstateField = value
            Me.RaisePropertyChanged("cstate")
        End Set
    End Property

    Public Property czipCode() As AttributeType
        Get
            Return Me.czipCodeField
        End Get
        Set(value As AttributeType)
            Me.czipCodeField = value
            Me.RaisePropertyChanged("czipCode")
        End Set
    End Property

    Public Property cphone() As AttributeType
        Get
            Return Me.cphoneField
        End Get
        Set(value As AttributeType)
            Me.cphoneField = value
            Me.RaisePropertyChanged("cphone")
        End Set
    End Property

    Public Property cfax() As AttributeType
        Get
            Return Me.cfaxField
        End Get
        Set(value As AttributeType)
            Me.cfaxField = value
            Me.RaisePropertyChanged("cfax")
        End Set
    End Property

    Public Property cemerPhone() As AttributeType
        Get
            Return Me.cemerPhoneField
        End Get
        Set(value As AttributeType)
            Me.cemerPhoneField = value
            Me.RaisePropertyChanged("cemerPhone")
        End Set
    End Property

    Public Property cpager() As AttributeType
        Get
            Return Me.cpagerField
        End Get
        Set(value As AttributeType)
            Me.cpagerField = value
            Me.RaisePropertyChanged("cpager")
        End Set
    End Property

    Public Property pagerId() As AttributeType
        Get
            Return Me.pagerIdField
        End Get
        Set(value As AttributeType)
            Me.pagerIdField = value
            Me.RaisePropertyChanged("pagerId")
        End Set
    End Property

    Public Property ccellPhone() As AttributeType
        Get
            Return Me.ccellPhoneField
        End Get
        Set(value As AttributeType)
            Me.ccellPhoneField = value
            Me.RaisePropertyChanged("ccellPhone")
        End Set
    End Property

    Public Property calphaPagerYn() As AttributeType
        Get
            Return Me.calphaPagerYnField
        End Get
        Set(value As AttributeType)
            Me.calphaPagerYnField = value
            Me.RaisePropertyChanged("calphaPagerYn")
        End Set
    End Property

    Public Property cemailAddress() As AttributeType
        Get
            Return Me.cemailAddressField
        End Get
        Set(value As AttributeType)
            Me.cemailAddressField = value
            Me.RaisePropertyChanged("cemailAddress")
        End Set
    End Property

    Public Property caddress3() As AttributeType
        Get
            Return Me.caddress3Field
        End Get
        Set(value As AttributeType)
            Me.caddress3Field = value
            Me.RaisePropertyChanged("caddress3")
        End Set
    End Property

    Public Property contactId() As AttributeType
        Get
            Return Me.contactIdField
        End Get
        Set(value As AttributeType)
            Me.contactIdField = value
            ' contactId is assigned without any check for uniqueness or emptiness.
            Me.RaisePropertyChanged("contactId")
        End Set
    End Property

    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set(value As AttributeType)
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property

    Public Property primaryYn() As AttributeType
        Get
            Return Me.primaryYnField
        End Get
        Set(value As AttributeType)
            Me.primaryYnField = value
            Me.RaisePropertyChanged("primaryYn")
        End Set
    End Property

    Public Property defaultYn() As AttributeType
        Get
            Return Me.defaultYnField
        End Get
        Set(value As AttributeType)
            Me.defaultYnField = value
            Me.RaisePropertyChanged("defaultYn")
        End Set
    End Property

    Public Property contactType() As AttributeType
        Get
            Return Me.contactTypeField
        End Get
        Set(value As AttributeType)
            Me.contactTypeField = value
            Me.RaisePropertyChanged("contactType")
        End Set
    End Property

    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set(value As AttributeType)
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property

    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set(value As AttributeType)
            Me.editClerkField = value
            ' editClerk is the last property of this class. Its setter follows the same
            ' store-then-notify order.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property

    ''' <summary>
    ''' Listeners receive a property name for each assignment to any contact field.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        ' No handler means no call, because RaiseEvent skips a missing delegate.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class declares no data members, so XmlSerializer writes and reads it as an element with no
''' child content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocContactsTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' The event is present so that the class satisfies INotifyPropertyChanged like its siblings.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        ' The same raise pattern is kept here as in the sibling classes, with no property in this
        ' class passing it a name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This type is declared with a type name in the service namespace, not as an anonymous type, so it
''' can be referenced by type elsewhere in the schema.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocDUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing store for the attributes element. It is omitted from output while it is Nothing.
    ''' </summary>
    Private attributesField As AeBLocDUdfTypeAttributes

    ''' <summary>
    ''' Backing store for the details element, with the same omission rule when it is Nothing.
    ''' </summary>
    Private detailsField As AeBLocDUdfTypeDetails

    ''' <summary>
    ''' Order 0 and Order 1 fix attributes before details, the same layout as AeIExtEType. Any
    ''' member added to this type also needs an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property attributes() As AeBLocDUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(value As AeBLocDUdfTypeAttributes)
            ' The value is stored first, so handlers read the new attributes object.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property details() As AeBLocDUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(value As AeBLocDUdfTypeDetails)
            ' Assigning Nothing is allowed. It still notifies listeners and removes details from
            ' the next serialization.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    ''' <summary>
    ''' This event carries the names "attributes" and "details" only.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        ' RaiseEvent passes Me as sender, and the call is skipped when nothing is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This type has the same two-part layout as AeBLocDUdfType, but its attributes and details types
''' are specific to zone codes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocDZoneCodeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing store for the zone code attributes. Nothing means no attributes element is written.
    ''' </summary>
    Private attributesField As AeBLocDZoneCodeTypeAttributes

    Private detailsField As AeBLocDZoneCodeTypeDetails

    ''' <summary>
    ''' Order 0 places attributes before details, which has Order 1. The serializer expects the
    ''' elements in that order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property attributes() As AeBLocDZoneCodeTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(value As AeBLocDZoneCodeTypeAttributes)
            ' The reference is stored without copying. Edits inside the object do not raise an
            ' event here.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property details() As AeBLocDZoneCodeTypeDetails
        Get
            ' The getter returns the stored details, or Nothing if it was never set or was missing
            ' from the XML.
            Return Me.detailsField
        End Get
        Set(value As AeBLocDZoneCodeTypeDetails)
            Me.detailsField = value
            ' Listeners are told through the exact property name "details".
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        ' This raises the change for either property of the zone code type, with no effect when no
        ' handler is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
