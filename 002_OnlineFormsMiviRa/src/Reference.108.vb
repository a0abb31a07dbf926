'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeJPrjCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the thirty-one fields below holds one AttributeType value and backs the public
    ''' property of the same name. No property in this class sets an XmlElement Order, so each maps
    ''' to a child element named after the property. A property left Nothing is left out of the XML
    ''' rather than written as an empty element.
    ''' </summary>
    Private projectField As AttributeType
    
    Private seqField As AttributeType
    
    Private precedenceField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private subPercentField As AttributeType
    
    Private subAmountField As AttributeType
    
    Private fixedActualField As AttributeType
    
    Private chargedAmountField As AttributeType
    
    ''' <summary>
    ''' af1 through af12 are a run of twelve fields that are handled the same way. Nothing here
    ''' loops over them, so adding one to the run needs its own field, its own property and its own
    ''' event name string.
    ''' </summary>
    Private af1Field As AttributeType
    
    Private af2Field As AttributeType
    
    Private af3Field As AttributeType
    
    Private af4Field As AttributeType
    
    Private af5Field As AttributeType
    
    Private af6Field As AttributeType
    
    Private af7Field As AttributeType
    
    Private af8Field As AttributeType
    
    Private af9Field As AttributeType
    
    Private af10Field As AttributeType
    
    Private af11Field As AttributeType
    
    Private af12Field As AttributeType
    
    ''' <summary>
    ''' expireDate and startDate are kept as two separate AttributeType values. The class does not
    ''' compare them or check their order, so any value pair is stored as given.
    ''' </summary>
    Private expireDateField As AttributeType
    
    Private startDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private encumberedAmtField As AttributeType
    
    Private billedAmtField As AttributeType
    
    Private creditAmountField As AttributeType
    
    Private encCreditAmountField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are also declared on AeKacRequestETypeAttributes and
    ''' AeArtifactLinkTypeAttributes. Each class keeps its own pair, so setting one here raises
    ''' PropertyChanged only on this instance.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property project() As AttributeType
        Get
            ' The getter returns the stored value directly. Changes made inside the returned value
            ' do not pass through the setter, so they raise no PropertyChanged for project.
            Return Me.projectField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads project
            ' back from the sender already sees the new value.
            Me.projectField = value
            ' The event fires on every assignment, with no comparison to the old value. Assigning
            ' the same value twice raises two notifications. Listeners match on this literal
            ' string, so it must equal the property name exactly.
            Me.RaisePropertyChanged("project")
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
    Public Property precedence() As AttributeType
        Get
            Return Me.precedenceField
        End Get
        Set
            Me.precedenceField = value
            Me.RaisePropertyChanged("precedence")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            Me.RaisePropertyChanged("subLedger")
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
    Public Property subPercent() As AttributeType
        Get
            ' subPercent is stored as an AttributeType like the other members. The setter applies
            ' no range or format check, so any value, including Nothing, is kept exactly as
            ' passed.
            Return Me.subPercentField
        End Get
        Set
            Me.subPercentField = value
            Me.RaisePropertyChanged("subPercent")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subAmount() As AttributeType
        Get
            Return Me.subAmountField
        End Get
        Set
            Me.subAmountField = value
            Me.RaisePropertyChanged("subAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fixedActual() As AttributeType
        Get
            Return Me.fixedActualField
        End Get
        Set
            Me.fixedActualField = value
            Me.RaisePropertyChanged("fixedActual")
        End Set
    End Property
    
    '''<remarks/>
    Public Property chargedAmount() As AttributeType
        Get
            Return Me.chargedAmountField
        End Get
        Set
            Me.chargedAmountField = value
            Me.RaisePropertyChanged("chargedAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af1() As AttributeType
        Get
            Return Me.af1Field
        End Get
        Set
            ' Handlers receive "af1" as PropertyName. If the property is renamed but this literal
            ' is not, listeners keep watching the old name and miss the change.
            Me.af1Field = value
            Me.RaisePropertyChanged("af1")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af2() As AttributeType
        Get
            Return Me.af2Field
        End Get
        Set
            Me.af2Field = value
            Me.RaisePropertyChanged("af2")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af3() As AttributeType
        Get
            Return Me.af3Field
        End Get
        Set
            Me.af3Field = value
            Me.RaisePropertyChanged("af3")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af4() As AttributeType
        Get
            Return Me.af4Field
        End Get
        Set
            Me.af4Field = value
            Me.RaisePropertyChanged("af4")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af5() As AttributeType
        Get
            Return Me.af5Field
        End Get
        Set
            Me.af5Field = value
            Me.RaisePropertyChanged("af5")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af6() As AttributeType
        Get
            Return Me.af6Field
        End Get
        Set
            Me.af6Field = value
            Me.RaisePropertyChanged("af6")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af7() As AttributeType
        Get
            Return Me.af7Field
        End Get
        Set
            Me.af7Field = value
            Me.RaisePropertyChanged("af7")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af8() As AttributeType
        Get
            Return Me.af8Field
        End Get
        Set
            Me.af8Field = value
            Me.RaisePropertyChanged("af8")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af9() As AttributeType
        Get
            Return Me.af9Field
        End Get
        Set
            Me.af9Field = value
            Me.RaisePropertyChanged("af9")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af10() As AttributeType
        Get
            Return Me.af10Field
        End Get
        Set
            Me.af10Field = value
            Me.RaisePropertyChanged("af10")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af11() As AttributeType
        Get
            Return Me.af11Field
        End Get
        Set
            Me.af11Field = value
            Me.RaisePropertyChanged("af11")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af12() As AttributeType
        Get
            Return Me.af12Field
        End Get
        Set
            Me.af12Field = value
            Me.RaisePropertyChanged("af12")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            Me.expireDateField = value
            ' Each setter passes a hand-written name rather than a computed one. The literal in
            ' every setter has to be kept in step with its property by hand.
            Me.RaisePropertyChanged("expireDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encumberedAmt() As AttributeType
        Get
            Return Me.encumberedAmtField
        End Get
        Set
            Me.encumberedAmtField = value
            Me.RaisePropertyChanged("encumberedAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property billedAmt() As AttributeType
        Get
            Return Me.billedAmtField
        End Get
        Set
            Me.billedAmtField = value
            Me.RaisePropertyChanged("billedAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property creditAmount() As AttributeType
        Get
            Return Me.creditAmountField
        End Get
        Set
            Me.creditAmountField = value
            Me.RaisePropertyChanged("creditAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encCreditAmount() As AttributeType
        Get
            Return Me.encCreditAmountField
        End Get
        Set
            Me.encCreditAmountField = value
            Me.RaisePropertyChanged("encCreditAmount")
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
            ' editClerk follows the same store-then-notify order as every other setter in this
            ' class, so the last property behaves no differently from the first.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the one INotifyPropertyChanged event for the class. Every setter above fires it
    ''' through RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The method is Protected, so a derived class can also raise the event for its own properties
    ''' by passing their names.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no null check is needed. Each
        ' call creates a new PropertyChangedEventArgs. Handlers run synchronously before the
        ' calling setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeJPrjCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeJPrjCTypeDetails declares no data members, only this event and its raiser. The members
    ''' declared here therefore put no content into its XML element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The raiser has the same shape as in the other classes, so a property added here can notify
    ''' in the same way.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeJPrjEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds the lookup key. Order 0 on its property makes it the first child element of
    ''' the find request.
    ''' </summary>
    Private aeJPrjEKeyField As AeJPrjEKeyType
    
    ''' <summary>
    ''' facade is written as an XML attribute on the request element, not as a child element.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' The flag starts False. The serializer writes the facade attribute only when facadeSpecified
    ''' is True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The serializer uses this parameterless constructor when it reads a message. The WORKMGT
    ''' default is therefore in place on deserialized objects until a facade attribute in the XML
    ''' overwrites it.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Setting facade here does not change facadeSpecified. A fresh instance sent as is holds
        ' WORKMGT in memory, but the XML carries no facade attribute until a caller sets
        ' facadeSpecified to True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeJPrjEKey() As AeJPrjEKeyType
        Get
            Return Me.aeJPrjEKeyField
        End Get
        Set
            ' The key object is stored by reference. Changing the key's own project afterwards
            ' raises PropertyChanged on the key, not on this request.
            Me.aeJPrjEKeyField = value
            Me.RaisePropertyChanged("aeJPrjEKey")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Because facade maps to an attribute, it takes no Order, and it does not affect where
            ' the element children are placed.
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade leaves facadeSpecified as it was, so changing the value alone does
            ' not make the attribute appear in the output.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. Through the XSpecified naming rule, the
            ' serializer reads the flag to decide whether to emit facade, and sets it True when a
            ' facade attribute is present on input.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Example: with facade = WORKMGT and facadeSpecified = False, no attribute is written.
            ' After facadeSpecified is set to True, the attribute is written with the WORKMGT
            ' value.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each property of the find request, including the facadeSpecified flag, notifies through this
    ''' single raiser.
    ''' </summary>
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
Partial Public Class AeJPrjEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds the key's single value. It is serialized as an XML attribute named project
    ''' on the key element, and the attribute is omitted while the value is Nothing.
    ''' </summary>
    Private projectField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property project() As String
        Get
            Return Me.projectField
        End Get
        Set
            ' The string is stored as passed. The setter does no trimming and no format check.
            Me.projectField = value
            Me.RaisePropertyChanged("project")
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
Public Class AeKacRequestEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' attributes and details are the two ordered children. Order 0 and Order 1 on their properties
    ''' place attributes before details. Once any member of a class uses Order, every serialized
    ''' element member in that class needs one, or creating the serializer fails.
    ''' </summary>
    Private attributesField As AeKacRequestETypeAttributes
    
    ''' <summary>
    ''' AeKacRequestETypeDetails holds the detail lines as an array. This field stores only the
    ''' reference to that details object.
    ''' </summary>
    Private detailsField As AeKacRequestETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeKacRequestETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole attributes object notifies as "attributes". Changes made inside
            ' that object notify only on the object itself.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeKacRequestETypeDetails
        Get
            ' Example: with both parts set, the element contains attributes and then details. With
            ' details left Nothing, only attributes is written.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' A consumer that needs changes from the nested attributes or details must subscribe to their
    ''' own PropertyChanged events, because nothing here forwards them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The raiser is called only by the two setters above, with the names "attributes" and
    ''' "details".
    ''' </summary>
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
Public Class AeKacRequestETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has nineteen AttributeType fields, each behind one notifying property. None is
    ''' given an Order, so nothing here fixes the order of its child elements.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private longDescField As AttributeType
    
    Private dateNeededField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private ocCodeField As AttributeType
    
    Private requestorField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contactNameField As AttributeType
    
    ''' <summary>
    ''' linkTranxNum is also declared, with the same AttributeType, on AeArtifactLinkTypeAttributes.
    ''' The two fields are independent, and nothing here copies one into the other.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    Private contactName2Field As AttributeType
    
    Private contactField As AttributeType
    
    ''' <summary>
    ''' The property is called name. VB names are case-insensitive, so a new member called Name or
    ''' NAME in this class would clash with it.
    ''' </summary>
    Private nameField As AttributeType
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            ' The value is stored without any check. transNo is treated like every other
            ' AttributeType member here.
            Me.transNoField = value
            ' The event name must match the property name exactly. A mismatch such as "TransNo"
            ' would leave binding listeners that filter by name without an update.
            Me.RaisePropertyChanged("transNo")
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
    Public Property dateNeeded() As AttributeType
        Get
            Return Me.dateNeededField
        End Get
        Set
            Me.dateNeededField = value
            Me.RaisePropertyChanged("dateNeeded")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            ' description and longDesc are separate fields. Setting one does not touch the other,
            ' and each raises its own notification.
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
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
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property requestor() As AttributeType
        Get
            Return Me.requestorField
        End Get
        Set
            Me.requestorField = value
            Me.RaisePropertyChanged("requestor")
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
    Public Property contactName() As AttributeType
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
            Me.RaisePropertyChanged("contactName")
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
    Public Property contactName2() As AttributeType
        Get
            Return Me.contactName2Field
        End Get
        Set
            Me.contactName2Field = value
            Me.RaisePropertyChanged("contactName2")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contact() As AttributeType
        Get
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
            Me.RaisePropertyChanged("contact")
        End Set
    End Property
    
    '''<remarks/>
    Public Property name() As AttributeType
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    ''' <summary>
    ''' This event carries notifications for all nineteen properties above. A handler tells them
    ''' apart only by PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each call creates new event arguments. A burst of assignments raises one event per setter
    ''' call, with no batching.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeKacRequestETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds the request's detail lines. The property below wraps them in an
    ''' aeKacRequestDList element, with one aeKacRequestD child for each entry.
    ''' </summary>
    Private aeKacRequestDListField() As AeKacRequestDType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeKacRequestD", IsNullable:=false)>  _
    Public Property aeKacRequestDList() As AeKacRequestDType()
        Get
            ' The getter returns the array itself, not a copy. Replacing an element in the array
            ' changes this object's content without raising PropertyChanged; only assigning a
            ' whole new array notifies.
            Return Me.aeKacRequestDListField
        End Get
        Set
            ' Example: assigning an array of three items serializes three aeKacRequestD children.
            ' Because IsNullable is False on the item, a Nothing entry is skipped instead of being
            ' written as a nil element.
            Me.aeKacRequestDListField = value
            Me.RaisePropertyChanged("aeKacRequestDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Only assigning a whole array raises this event for aeKacRequestDList. The array has no
    ''' change notification of its own.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class updateAeKacRequestE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds the record being updated. It is written as the single ordered child (Order
    ''' 0) of the update element.
    ''' </summary>
    Private aeKacRequestEField As AeKacRequestEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' The flag defaults to False. Together with facade, it follows the same specified-pair rule as
    ''' in findAeJPrjEByKey.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeKacRequestE() As AeKacRequestEType
        Get
            Return Me.aeKacRequestEField
        End Get
        Set
            Me.aeKacRequestEField = value
            Me.RaisePropertyChanged("aeKacRequestE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' facade is serialized as an attribute of the update element, and only while
            ' facadeSpecified is True.
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not set facadeSpecified. Callers that want the attribute sent
            ' must set both.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. On input, the serializer sets it True when
            ' a facade attribute is present.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This event is declared before the constructor. Member order in the class does not affect
    ''' what is serialized.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless constructor presets facade to KEY, while findAeJPrjEByKey presets
        ' WORKMGT. In both, facadeSpecified stays False until it is set, so the preset is not
        ' written out by default.
        MyBase.New
        ' The serializer also runs this constructor before reading, so KEY remains the value when
        ' the incoming XML has no facade attribute.
        Me.facadeField = FacadeType.KEY
    End Sub
    
    ''' <summary>
    ''' Every setter of the update wrapper, including the facadeSpecified flag, reports its change
    ''' through this method.
    ''' </summary>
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
Public Class AeKacRequestDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is the same two-part shape as AeKacRequestEType, one level down. These objects are the
    ''' items of AeKacRequestETypeDetails.aeKacRequestDList.
    ''' </summary>
    Private attributesField As AeKacRequestDTypeAttributes
    
    Private detailsField As AeKacRequestDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeKacRequestDTypeAttributes
        Get
            ' The getter returns the stored attributes object. Changes made inside it notify only
            ' on that object.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeKacRequestDTypeDetails
        Get
            ' Order 1 on this property places details after attributes in each aeKacRequestD item.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Changes inside the nested attributes or details are not forwarded through this event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent is a no-op when no handler is attached, so this is called unconditionally.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' An artifact-link record made of an attributes block and a details block, serialized as a named
''' XML type. It omits Inherits Object, which changes nothing, because every class derives from
''' Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeArtifactLinkType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field holds the five link attributes defined in AeArtifactLinkTypeAttributes.
    ''' </summary>
    Private attributesField As AeArtifactLinkTypeAttributes
    
    Private detailsField As AeArtifactLinkTypeDetails
    
    ''' <summary>
    ''' Order 0 puts attributes first. Any new element member added to this class also needs an
    ''' Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeArtifactLinkTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 puts details after attributes. A details object that has no members still produces
    ''' its own element when it is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeArtifactLinkTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' This event is the class's INotifyPropertyChanged implementation. Only the two setters above
    ''' raise it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The raiser passes Me as the sender, so a handler shared across several links can tell which
    ''' instance changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the update-artifact-link operation. IsWrapped False means no extra wrapper
''' element is added, so the single body member below becomes the direct child of the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeArtifactLinkRequest
    
    ''' <summary>
    ''' The body member is a public field, not a property, so assigning it raises no change
    ''' notification. Its namespace and Order 0 decide how the element is named and where it is
    ''' placed in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeArtifactLink As updateAeArtifactLink
    
    ''' <summary>
    ''' The message serializer needs this parameterless constructor to create an empty request
    ''' before filling the field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This convenience constructor takes the payload in a single call. It stores the reference as
    ''' given, with no null check.
    ''' </summary>
    Public Sub New(ByVal updateAeArtifactLink As updateAeArtifactLink)
        MyBase.New
        Me.updateAeArtifactLink = updateAeArtifactLink
    End Sub
End Class

''' <summary>
''' Message contract for the update-request operation, shaped like updateAeArtifactLinkRequest: it
''' is unwrapped, and its only body member is the update payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeKacRequestERequest
    
    ''' <summary>
    ''' The field name and the namespace together decide the body element. Renaming the field
    ''' changes the element name that is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeKacRequestE As updateAeKacRequestE
    
    ''' <summary>
    ''' The serializer uses this parameterless constructor. The field stays Nothing until it is
    ''' assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeKacRequestE As updateAeKacRequestE)
        MyBase.New
        ' The payload is stored by reference. Later changes to the updateAeKacRequestE object,
        ' such as its facade or facadeSpecified, are still in effect when the message is sent.
        Me.updateAeKacRequestE = updateAeKacRequestE
    End Sub
End Class

''' <summary>
''' The attribute block of an artifact link: five AttributeType fields behind notifying properties.
''' No Order is given, so nothing here pins the order of the elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeArtifactLinkTypeAttributes
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' docId, like the other four fields, is omitted from the XML while it is Nothing.
    ''' </summary>
    Private docIdField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private typeIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The getter returns the stored value. Changes made inside that value do not go through the
    ''' setter.
    ''' </summary>
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            ' The value is stored before notification, so a handler reading docId sees the new
            ' value.
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Property typeId() As AttributeType
        Get
            Return Me.typeIdField
        End Get
        Set
            Me.typeIdField = value
            ' The string must match the property name. Handlers that filter on "typeId" ignore any
            ' other spelling.
            Me.RaisePropertyChanged("typeId")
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
    
    ''' <summary>
    ''' This event reports changes to all five link attributes. Handlers tell them apart only by
    ''' PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter here calls this method after storing its value, so handlers always see updated
    ''' state.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The details block of an artifact link, with no data members. It serializes as an empty details
''' element, and no member of its own ever raises the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeArtifactLinkTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The event is required by INotifyPropertyChanged, which the class implements. It is declared
    ''' even though the class has no properties to report.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The raiser has the same shape as in the other classes, so a property added here can notify
    ''' in the same way.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
