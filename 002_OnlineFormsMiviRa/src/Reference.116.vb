'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeCConInvoiceDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The explicit Order rule applies here as well: attributes is read and written before
    ''' details, and any added element needs its own Order value.
    ''' </summary>
    Private attributesField As AeCConInvoiceDTypeAttributes
    
    ''' <summary>
    ''' details points to a type that declares no data members. When this field is non-Nothing it
    ''' serializes as an empty details element after attributes. When it is Nothing the element is
    ''' left out altogether.
    ''' </summary>
    Private detailsField As AeCConInvoiceDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConInvoiceDTypeAttributes
        Get
            ' Returns the stored object reference itself. Editing the returned object's properties
            ' changes this record directly, without passing through this setter or raising this
            ' object's event.
            Return Me.attributesField
        End Get
        Set
            ' There is no equality check. Assigning the same reference again still raises
            ' PropertyChanged, so listeners may receive events when nothing actually changed.
            Me.attributesField = value
            ' The event is raised after the field is written, so a handler that reads attributes
            ' inside the callback already sees the new value.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConInvoiceDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Nested records raise their own events. A change inside attributes or details does not
    ''' raise this object's event, and only replacing the whole reference does.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Copying the delegate into a local before the Nothing check keeps the check and the call on
    ''' the same delegate. A handler removed on another thread between the two steps therefore
    ''' cannot leave a Nothing delegate to invoke. PropertyChangedEvent is the hidden backing field
    ''' Visual Basic creates for the PropertyChanged event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Is binds tighter than Not, so this reads as Not (propertyChanged Is Nothing). The call
        ' happens only when at least one handler is attached.
        If (Not (propertyChanged) Is Nothing) Then
            ' Each call allocates a new PropertyChangedEventArgs with Me as the sender. Handlers
            ' run synchronously on the calling thread, in the order they were added, before the
            ' setter returns.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeSFlrDByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The floor record is written first and the sort list second. Leaving the list Nothing
    ''' omits it, and facade travels as an attribute.
    ''' </summary>
    Private aeSFlrDField As AeSFlrDType
    
    ''' <summary>
    ''' An empty array, unlike Nothing, still writes an empty list wrapper element. Nothing entries
    ''' inside the array are skipped rather than written, because the item attribute sets IsNullable
    ''' to False.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' facade is written as an XML attribute of the request element, not as a child element. It
    ''' therefore takes no Order and does not affect the sequence of aeSFlrD and list.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' This uses the same name-based pairing as the other lookup. While this flag is False,
    ''' facade is left out of the serialized request whatever value it holds.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' XmlSerializer calls this parameterless constructor for every instance it reads. A received
    ''' request that has no facade attribute therefore ends up with facade = PROPERTY and
    ''' facadeSpecified = False.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' PROPERTY is the in-memory default for floor lookups. It is sent only once
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.PROPERTY
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFlrD() As AeSFlrDType
        Get
            Return Me.aeSFlrDField
        End Get
        Set
            ' Only replacing the whole aeSFlrD reference raises this object's PropertyChanged.
            ' Changing a property of the existing floor record does not reach this event.
            Me.aeSFlrDField = value
            Me.RaisePropertyChanged("aeSFlrD")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            ' Returns the array itself. Assigning into one of its elements changes what will be
            ' serialized, but raises no PropertyChanged here.
            Return Me.listField
        End Get
        Set
            ' The array reference is stored as given, not copied. Later changes the caller makes
            ' to that same array show up in the serialized request.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Returns the stored value even while facadeSpecified is False, when that value would
            ' not be sent. Reading facade alone cannot tell a chosen value from the PROPERTY
            ' default.
            Return Me.facadeField
        End Get
        Set
            ' As with the other lookup, this assignment leaves facadeSpecified unchanged.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' On reading, XmlSerializer sets this flag to True when the facade attribute is
            ' present and leaves it False when the attribute is absent. A caller can use it to
            ' tell a received value from the constructor default.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Worked case: set facade to a value and then set this flag to True, and that value is
            ' sent. Set only this flag to True, and the PROPERTY default from the constructor is
            ' sent instead.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Setting facade and facadeSpecified raises two separate events, one with each property name.
    ''' A listener that needs both values should not assume they arrive together.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same guarded raise as in the other classes: the handler is copied first, then checked
    ''' for Nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Listeners receive the request object itself as the sender, with the name of
            ' whichever property was just assigned.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeCConInvoiceDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These fields start as Nothing and stay so for any element the response leaves out.
    ''' </summary>
    Private statusCodeField As AttributeType
    
    ''' <summary>
    ''' Like statusCode, none of these five properties carries an XmlElement attribute. Each is
    ''' written as a child element named exactly after its property.
    ''' </summary>
    Private roleIdField As AttributeType
    
    ''' <summary>
    ''' dollarAmt is typed as AttributeType rather than as a numeric type. This class does no
    ''' parsing, rounding or range checking of the amount.
    ''' </summary>
    Private dollarAmtField As AttributeType
    
    ''' <summary>
    ''' editDate is also an AttributeType. Nothing here formats, parses or validates a date.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            ' Each setter passes its own property name as a literal. Copying a setter to add a new
            ' property without changing that literal would report the wrong property to listeners.
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dollarAmt() As AttributeType
        Get
            Return Me.dollarAmtField
        End Get
        Set
            Me.dollarAmtField = value
            Me.RaisePropertyChanged("dollarAmt")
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
    ''' Raised only by this class's five setters. Nothing forwards these events to the parent
    ''' AeCConInvoiceDType, so a listener on the parent does not see them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaisePropertyChanged is Protected, so only this class or a derived type can raise the event.
    ''' Outside code can subscribe but cannot trigger it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeCConInvoiceDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class declares no data members. A details element therefore round-trips with no
    ''' content, and XmlSerializer ignores any child elements it carries.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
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
    ''' details holds the three child lists. Leaving it Nothing drops the whole details element. An
    ''' AeCpExtETypeDetails whose lists are all Nothing is still written, but as an empty details
    ''' element.
    ''' </summary>
    Private detailsField As AeCpExtETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpExtETypeAttributes
        Get
            ' Returns the live attributes object, so changes to its properties are serialized
            ' without passing through this setter.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpExtETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' On this type the event fires only when attributes or details is replaced as a whole.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent has the same effect as the copy-and-check form used in the other classes.
        ' With handlers attached, they run in the order they were added.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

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
    ''' facade is written as an attribute on the insert request element. It takes no Order and does
    ''' not move the aeCpExtE child element.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with facade by the Specified suffix on the name. It reads the
    ''' flag when writing and sets it when reading.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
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
            Return Me.aeCpExtEField
        End Get
        Set
            ' aeCpExtE is the only child element of the request. If it is Nothing, the request
            ' element is written with no children and at most the facade attribute.
            Me.aeCpExtEField = value
            Me.RaisePropertyChanged("aeCpExtE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Reading facade returns CP on a new instance even though nothing will be sent until
            ' facadeSpecified is True.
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
            ' Worked case: create a new insertAeCpExtE and set only this flag to True. The facade
            ' attribute is then written carrying FacadeType.CP, since the constructor already
            ' stored CP.
            Me.facadeFieldSpecified = value
            ' Changing the flag raises its own PropertyChanged, separate from any event for
            ' facade.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised only when aeCpExtE, facade or facadeSpecified is replaced. Changes inside the nested
    ''' aeCpExtE record do not raise it.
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
    ''' description and longDesc are separate members and serialize as separate elements. Nothing
    ''' here copies, links or truncates one into the other.
    ''' </summary>
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' transDate, paymentDate, invDate and editDate are all AttributeType values. This class
    ''' neither parses nor checks any of them.
    ''' </summary>
    Private transDateField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private componentField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private chargeTypeField As AttributeType
    
    Private subledgerTypeField As AttributeType
    
    Private statusCodeField As AttributeType
    
    ''' <summary>
    ''' quantity, amount and unitCost are stored independently. This class computes nothing from
    ''' them, so amount is not derived from quantity times unitCost and stays whatever the caller
    ''' assigned.
    ''' </summary>
    Private quantityField As AttributeType
    
    Private amountField As AttributeType
    
    ''' <summary>
    ''' baseAmount and amount are unrelated here. Setting one never updates the other, and the same
    ''' holds for currCode.
    ''' </summary>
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
    
    ''' <summary>
    ''' linkTranxNum is a plain AttributeType value, not a reference to another object in this
    ''' model. Nothing checks that it matches any transNo.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    Private recordIdField As AttributeType
    
    Private unitCostField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private currCodeField As AttributeType
    
    ''' <summary>
    ''' tax1Amt, tax2Amt, taxRebateAmt, discountAmt, shipAmt and markupAmt are independent values.
    ''' No total is computed from them, so any sum must be built by the caller.
    ''' </summary>
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are written only when a caller assigns them. The setters of the other
    ''' properties do not stamp them.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            ' The order in which callers assign properties has no effect on the XML. Elements
            ' follow the class's declaration order, not assignment order.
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
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' One event per assigned property. Filling all forty-one fields raises forty-one separate
    ''' PropertyChanged notifications.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no listener attached, RaiseEvent skips the call. Bulk population during
        ' deserialization on a new instance reaches no handler.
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
    ''' Written as an aeCpExtFundList wrapper that contains one aeCpExtFund element per non-Nothing
    ''' entry.
    ''' </summary>
    Private aeCpExtFundListField() As AeCpExtFundType
    
    ''' <summary>
    ''' Written as an aeCpExtAcctList wrapper that contains one aeCpExtAcct element per non-Nothing
    ''' entry. It is the last of the three wrappers, after aeCpExtEUdfList and aeCpExtFundList.
    ''' </summary>
    Private aeCpExtAcctListField() As AeCpExtAcctType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpExtEUdf", IsNullable:=false)>  _
    Public Property aeCpExtEUdfList() As AeCpExtEUdfType()
        Get
            ' Returns the array itself. On read, XmlSerializer supplies a new array built from the
            ' items it found.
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
            Return Me.aeCpExtFundListField
        End Get
        Set
            ' The given array is stored without copying, so changes to it from outside after this
            ' assignment still affect the serialized output.
            Me.aeCpExtFundListField = value
            Me.RaisePropertyChanged("aeCpExtFundList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpExtAcct", IsNullable:=false)>  _
    Public Property aeCpExtAcctList() As AeCpExtAcctType()
        Get
            Return Me.aeCpExtAcctListField
        End Get
        Set
            ' As with the other two lists, replacing the array raises this object's event.
            ' Changing an entry inside it does not.
            Me.aeCpExtAcctListField = value
            Me.RaisePropertyChanged("aeCpExtAcctList")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised only when one of the three list references is replaced.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers see the details object as the sender and the list property name as the
        ' argument.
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
    ''' When details is Nothing the element is omitted after attributes. The attributes element, if
    ''' present, is still written first.
    ''' </summary>
    Private detailsField As AeCpExtEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpExtEUdfTypeAttributes
        Get
            ' Returns the live attributes object of this user-defined field entry.
            Return Me.attributesField
        End Get
        Set
            ' Replacing attributes raises this entry's event only. The owning AeCpExtETypeDetails
            ' list is not notified.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpExtEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' The new details reference is stored as given and serialized after attributes on the
            ' next write.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Fires only when attributes or details of this single entry is replaced.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no handler attached the RaiseEvent call is skipped, so entries can be built in bulk
        ' without listeners.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named schema type, since AnonymousType is not set, so other elements can refer to it by
''' type. Element order is attributes, then details.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the header fields object. It is Nothing until assigned, and after reading a document
    ''' that has no attributes element it is still Nothing.
    ''' </summary>
    Private attributesField As AeCApiPrjETypeAttributes
    
    Private detailsField As AeCApiPrjETypeDetails
    
    ''' <summary>
    ''' Order 0 places attributes before details. A caller reading a received record should check
    ''' both properties for Nothing before using them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiPrjETypeAttributes
        Get
            ' Returns the live header object, so edits to its fields reach the serialized record
            ' directly.
            Return Me.attributesField
        End Get
        Set
            ' Only swapping the whole header object raises PropertyChanged on this record.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Must stay after attributes. A reordered document is not read back into this property by
    ''' XmlSerializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiPrjETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised for replacement of attributes or details only, never for changes inside them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The handler is read into a local first, so the Nothing test and the invocation use the same
    ''' delegate even if subscriptions change on another thread.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Holds the header fields of an AeCApiPrjE record. Each property is written as a child element
''' named after the property. A property left as Nothing is omitted rather than sent empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These fields carry no Order, so XmlSerializer is free to choose their element sequence.
    ''' Adding an Order to just one of them makes serialization throw, so either all of them get
    ''' one or none do.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    ''' <summary>
    ''' invoiceDate and adjustmentDate are AttributeType values. Neither is parsed nor compared to
    ''' the other here.
    ''' </summary>
    Private invoiceDateField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private payMethodCodeField As AttributeType
    
    Private payHandlingCodeField As AttributeType
    
    ''' <summary>
    ''' discountPerc is stored without any range check. A percentage outside 0 to 100 is accepted
    ''' and sent as given.
    ''' </summary>
    Private discountPercField As AttributeType
    
    ''' <summary>
    ''' discountDays and termDays are separate values. Nothing here requires discountDays to be no
    ''' greater than termDays.
    ''' </summary>
    Private discountDaysField As AttributeType
    
    Private termDaysField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' This type names the element status, while the other attribute classes here use statusCode.
    ''' Code shared across these types must use each type's own property name.
    ''' </summary>
    Private statusField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private longDescField As AttributeType
    
    Private currCodeField As AttributeType
    
    ''' <summary>
    ''' adjustmentNo and adjustmentDate are independent. Setting one does not require or clear the
    ''' other.
    ''' </summary>
    Private adjustmentNoField As AttributeType
    
    Private adjustmentDateField As AttributeType
    
    ''' <summary>
    ''' All fields share AttributeType, so the value shape is the same for dates, numbers and
    ''' text.
    ''' </summary>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    ''' <summary>
    ''' Like every property in this class, invoiceNo has no XmlElement attribute. It serializes as
    ''' an invoiceNo child element.
    ''' </summary>
    Public Property invoiceNo() As AttributeType
        Get
            Return Me.invoiceNoField
        End Get
        Set
            Me.invoiceNoField = value
            Me.RaisePropertyChanged("invoiceNo")
        End Set
    End Property
    
    Public Property invoiceDate() As AttributeType
        Get
            Return Me.invoiceDateField
        End Get
        Set
            Me.invoiceDateField = value
            Me.RaisePropertyChanged("invoiceDate")
        End Set
    End Property
    
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
        End Set
    End Property
    
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    Public Property payMethodCode() As AttributeType
        Get
            Return Me.payMethodCodeField
        End Get
        Set
            Me.payMethodCodeField = value
            Me.RaisePropertyChanged("payMethodCode")
        End Set
    End Property
    
    ''' <summary>
    ''' payHandlingCode and payMethodCode are separate codes. This class does not check that they
    ''' are consistent with each other.
    ''' </summary>
    Public Property payHandlingCode() As AttributeType
        Get
            Return Me.payHandlingCodeField
        End Get
        Set
            Me.payHandlingCodeField = value
            Me.RaisePropertyChanged("payHandlingCode")
        End Set
    End Property
    
    Public Property discountPerc() As AttributeType
        Get
            Return Me.discountPercField
        End Get
        Set
            Me.discountPercField = value
            Me.RaisePropertyChanged("discountPerc")
        End Set
    End Property
    
    Public Property discountDays() As AttributeType
        Get
            Return Me.discountDaysField
        End Get
        Set
            Me.discountDaysField = value
            Me.RaisePropertyChanged("discountDays")
        End Set
    End Property
    
    Public Property termDays() As AttributeType
        Get
            Return Me.termDaysField
        End Get
        Set
            Me.termDaysField = value
            Me.RaisePropertyChanged("termDays")
        End Set
    End Property
    
    Public Property contractTermCode() As AttributeType
        Get
            Return Me.contractTermCodeField
        End Get
        Set
            Me.contractTermCodeField = value
            Me.RaisePropertyChanged("contractTermCode")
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
    ''' Setting status raises PropertyChanged with the literal status. A listener watching for
    ''' statusCode will not match it.
    ''' </summary>
    Public Property status() As AttributeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("status")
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
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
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
    
    Public Property currCode() As AttributeType
        Get
            Return Me.currCodeField
        End Get
        Set
            Me.currCodeField = value
            Me.RaisePropertyChanged("currCode")
        End Set
    End Property
    
    Public Property adjustmentNo() As AttributeType
        Get
            Return Me.adjustmentNoField
        End Get
        Set
            Me.adjustmentNoField = value
            Me.RaisePropertyChanged("adjustmentNo")
        End Set
    End Property
    
    Public Property adjustmentDate() As AttributeType
        Get
            Return Me.adjustmentDateField
        End Get
        Set
            Me.adjustmentDateField = value
            Me.RaisePropertyChanged("adjustmentDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised once per assigned header field. Replacing the whole header object on the parent
    ''' raises only the parent's event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so only this class or a derived one can raise the event. Outside code can only
    ''' add or remove handlers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Invocation is synchronous. An exception thrown by a handler propagates out of the
            ' setter after the field has already been changed.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
