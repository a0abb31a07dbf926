'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSBldContactsTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the value behind regionCode. Like every field in this class it is private, so the XML
    ''' serializer never touches it directly. Reads and writes during serialization go through the
    ''' public property, and a deserialized value therefore passes through the setter.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    ''' <summary>
    ''' facIdField and the fields below follow the same pattern. Each stores one AttributeType and
    ''' is reached only through its matching property, so a change made any other way would skip the
    ''' PropertyChanged notification.
    ''' </summary>
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private contactNameField As AttributeType
    
    Private contactTitleField As AttributeType
    
    ''' <summary>
    ''' caddress1Field, caddress2Field and caddress3Field are independent slots. The class does not
    ''' combine them and does not require them to be filled in order, so caddress3 may hold a value
    ''' while caddress1 is Nothing.
    ''' </summary>
    Private caddress1Field As AttributeType
    
    Private caddress2Field As AttributeType
    
    Private caddress3Field As AttributeType
    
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
    
    ''' <summary>
    ''' contactIdField has the same AttributeType as every other field. The class enforces no
    ''' uniqueness or format, so duplicate or empty identifiers are stored exactly as received.
    ''' </summary>
    Private contactIdField As AttributeType
    
    Private activeField As AttributeType
    
    Private primaryYnField As AttributeType
    
    Private defaultYnField As AttributeType
    
    Private contactTypeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            ' The getter returns the stored value with no default. Reading a property that was
            ' never set, or whose element was missing from the incoming XML, yields Nothing, so
            ' callers must test for Nothing before using it.
            Return Me.regionCodeField
        End Get
        Set
            ' The value is stored before the event is raised. A handler that reads regionCode back
            ' inside PropertyChanged therefore sees the new value; swapping the two lines would
            ' give listeners the old one.
            Me.regionCodeField = value
            ' No comparison with the previous value is made, so assigning the same object twice
            ' raises two PropertyChanged events, both with PropertyName "regionCode". The literal
            ' must match the property name exactly, because listeners such as data bindings look
            ' the property up by this text; renaming the property without changing it breaks them
            ' silently.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            ' Assigning Nothing is accepted and still raises the event. Listeners cannot tell a
            ' cleared value from a new one without reading facId back.
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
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
    Public Property contactName() As AttributeType
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
            ' Each setter passes only its own name. A listener that needs several fields, for
            ' example contactName together with contactTitle, receives one separate event per
            ' assignment, in the order the caller performs them.
            Me.RaisePropertyChanged("contactName")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contactTitle() As AttributeType
        Get
            Return Me.contactTitleField
        End Get
        Set
            Me.contactTitleField = value
            Me.RaisePropertyChanged("contactTitle")
        End Set
    End Property
    
    '''<remarks/>
    Public Property caddress1() As AttributeType
        Get
            Return Me.caddress1Field
        End Get
        Set
            Me.caddress1Field = value
            Me.RaisePropertyChanged("caddress1")
        End Set
    End Property
    
    '''<remarks/>
    Public Property caddress2() As AttributeType
        Get
            Return Me.caddress2Field
        End Get
        Set
            Me.caddress2Field = value
            Me.RaisePropertyChanged("caddress2")
        End Set
    End Property
    
    '''<remarks/>
    Public Property caddress3() As AttributeType
        Get
            Return Me.caddress3Field
        End Get
        Set
            Me.caddress3Field = value
            Me.RaisePropertyChanged("caddress3")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ccity() As AttributeType
        Get
            Return Me.ccityField
        End Get
        Set
            Me.ccityField = value
            Me.RaisePropertyChanged("ccity")
        End Set
    End Property
    
    '''<remarks/>
    Public Property cstate() As AttributeType
        Get
            Return Me.cstateField
        End Get
        Set
            Me.cstateField = value
            ' During deserialization this setter runs on a freshly created object that has no
            ' subscribers yet, so RaisePropertyChanged finds no handler and the assignment simply
            ' stores the value.
            Me.RaisePropertyChanged("cstate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property czipCode() As AttributeType
        Get
            Return Me.czipCodeField
        End Get
        Set
            Me.czipCodeField = value
            Me.RaisePropertyChanged("czipCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property cphone() As AttributeType
        Get
            Return Me.cphoneField
        End Get
        Set
            Me.cphoneField = value
            Me.RaisePropertyChanged("cphone")
        End Set
    End Property
    
    '''<remarks/>
    Public Property cfax() As AttributeType
        Get
            Return Me.cfaxField
        End Get
        Set
            Me.cfaxField = value
            Me.RaisePropertyChanged("cfax")
        End Set
    End Property
    
    '''<remarks/>
    Public Property cemerPhone() As AttributeType
        Get
            Return Me.cemerPhoneField
        End Get
        Set
            Me.cemerPhoneField = value
            Me.RaisePropertyChanged("cemerPhone")
        End Set
    End Property
    
    '''<remarks/>
    Public Property cpager() As AttributeType
        Get
            Return Me.cpagerField
        End Get
        Set
            Me.cpagerField = value
            Me.RaisePropertyChanged("cpager")
        End Set
    End Property
    
    '''<remarks/>
    Public Property pagerId() As AttributeType
        Get
            Return Me.pagerIdField
        End Get
        Set
            Me.pagerIdField = value
            Me.RaisePropertyChanged("pagerId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ccellPhone() As AttributeType
        Get
            Return Me.ccellPhoneField
        End Get
        Set
            Me.ccellPhoneField = value
            Me.RaisePropertyChanged("ccellPhone")
        End Set
    End Property
    
    '''<remarks/>
    Public Property calphaPagerYn() As AttributeType
        Get
            Return Me.calphaPagerYnField
        End Get
        Set
            Me.calphaPagerYnField = value
            Me.RaisePropertyChanged("calphaPagerYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property cemailAddress() As AttributeType
        Get
            Return Me.cemailAddressField
        End Get
        Set
            Me.cemailAddressField = value
            Me.RaisePropertyChanged("cemailAddress")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contactId() As AttributeType
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
            ' contactId follows the same store-then-notify order as every other setter here. A
            ' handler that throws leaves the new value stored, because the assignment has already
            ' happened.
            Me.RaisePropertyChanged("contactId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    '''<remarks/>
    Public Property primaryYn() As AttributeType
        Get
            Return Me.primaryYnField
        End Get
        Set
            Me.primaryYnField = value
            Me.RaisePropertyChanged("primaryYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property defaultYn() As AttributeType
        Get
            Return Me.defaultYnField
        End Get
        Set
            Me.defaultYnField = value
            Me.RaisePropertyChanged("defaultYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contactType() As AttributeType
        Get
            Return Me.contactTypeField
        End Get
        Set
            Me.contactTypeField = value
            Me.RaisePropertyChanged("contactType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' editDate is an AttributeType like the text fields, so this class performs no date
            ' parsing or validation; whatever the payload carried is stored as is.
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
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the event's delegate from PropertyChangedEvent, the hidden field Visual Basic
        ' creates for the PropertyChanged event, into a local. The delegate that is tested is then
        ' the same one that is invoked, even if another thread removes the last subscriber in
        ' between.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, which is the normal state of a newly
        ' constructed or just-deserialized object. In that case the method returns without doing
        ' anything.
        If (Not (handler) Is Nothing) Then
            ' Calls every attached handler in the order they subscribed, passing this instance as
            ' sender. If a handler throws, the exception skips the remaining handlers and leaves
            ' the property setter, but the field has already been assigned.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeUmLocDistOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Begins a second flat set of AttributeType slots. regionCode, facId and bldg have the same
    ''' names as in AeSBldContactsTypeAttributes, but the two classes share no state: each instance
    ''' keeps its own fields.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    ''' <summary>
    ''' seqField is stored as an AttributeType with no numeric check, so ordering or gaps in seq
    ''' values are neither enforced nor repaired here.
    ''' </summary>
    Private seqField As AttributeType
    
    Private utilityTypeField As AttributeType
    
    ''' <summary>
    ''' offsetfundingCodeField and offsetsubCodeField are separate values. Setting one does not
    ''' clear or update the other, and each raises its own notification.
    ''' </summary>
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    ''' <summary>
    ''' startDateField and expireDateField are stored independently. Nothing in this class compares
    ''' them, so any pair the caller assigns is kept.
    ''' </summary>
    Private startDateField As AttributeType
    
    Private expireDateField As AttributeType
    
    ''' <summary>
    ''' lockedDistField is an AttributeType like the rest, so no boolean interpretation happens
    ''' here; the raw value from the payload is what the getter returns.
    ''' </summary>
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            ' Returns the stored reference directly. Until the setter or the deserializer assigns
            ' it, the result is Nothing.
            Return Me.regionCodeField
        End Get
        Set
            ' The field is assigned first so that handlers reading regionCode during the event see
            ' the updated value.
            Me.regionCodeField = value
            ' The name passed must equal the property name. A typo here would notify listeners
            ' about a property that does not exist, and bindings to regionCode would miss the
            ' change.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' Every assignment to seq raises the event, including one that repeats the current
            ' value, so listeners that refresh on change may run more often than the data actually
            ' changes.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property utilityType() As AttributeType
        Get
            Return Me.utilityTypeField
        End Get
        Set
            Me.utilityTypeField = value
            Me.RaisePropertyChanged("utilityType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property offsetfundingCode() As AttributeType
        Get
            Return Me.offsetfundingCodeField
        End Get
        Set
            Me.offsetfundingCodeField = value
            Me.RaisePropertyChanged("offsetfundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property offsetsubCode() As AttributeType
        Get
            Return Me.offsetsubCodeField
        End Get
        Set
            Me.offsetsubCodeField = value
            Me.RaisePropertyChanged("offsetsubCode")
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
    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            Me.expireDateField = value
            Me.RaisePropertyChanged("expireDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            ' Each setter in this class raises exactly one notification carrying its own name;
            ' none of them notifies on behalf of another property.
            Me.RaisePropertyChanged("lockedDist")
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
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Uses the same snapshot of the PropertyChangedEvent delegate as the contacts class, so
        ' the test and the invocation cannot see different subscriber lists.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' sender is this instance, so one handler subscribed to several of these objects can
            ' tell them apart by the sender argument.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeUmLocDistOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The class declares no properties, so the XML serializer writes an instance as an element
        ' with no content and reads back no values. The notification method still follows the same
        ' snapshot-then-test pattern as the other classes.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeJPrjEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes child object. Together with detailsField it forms the whole state of
    ''' this type, so an AeJPrjEType with both fields Nothing serializes with neither child element.
    ''' </summary>
    Private attributesField As AeJPrjETypeAttributes
    
    ''' <summary>
    ''' detailsField leads to the lists of nested AeJPrjCType, AeJPrjEUdfType and AeJPrjOffsetType
    ''' records, so an AeJPrjEType is the root of a small tree rather than a flat record.
    ''' </summary>
    Private detailsField As AeJPrjETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjETypeAttributes
        Get
            ' Because this property carries Order:=0 and details carries Order:=1, the serializer
            ' writes the attributes element before details and expects them in that order when
            ' reading. Once any member of a class has an Order, all its serialized members need
            ' one, so a property added here must be given its own Order value.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Replacing the attributes object raises this event. Changing a property on the
            ' existing AeJPrjETypeAttributes instance does not: that raises the child's own
            ' PropertyChanged, so listeners must subscribe to the child to see field-level edits.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Assigning a new details object raises one event for "details". Listeners subscribed
            ' to the old details instance stay attached to it and do not move to the new one.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Declares the PropertyChanged member required by INotifyPropertyChanged. Both setters in this
    ''' class notify through it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent performs its own check for an empty subscriber list, so with no handlers this
        ' does nothing and throws nothing, the same behaviour as the explicit snapshot-and-test in
        ' the contacts class.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeJPrjETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field in this class, including those named for dates and budget, is an AttributeType.
    ''' No conversion, parsing or cross-field check happens here, so any combination of values the
    ''' caller assigns is kept.
    ''' </summary>
    Private projectField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private prjTypeField As AttributeType
    
    Private estimatorField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private prjDateField As AttributeType
    
    Private efrDateField As AttributeType
    
    Private etoDateField As AttributeType
    
    Private afrDateField As AttributeType
    
    Private atoDateField As AttributeType
    
    Private sfrDateField As AttributeType
    
    Private stoDateField As AttributeType
    
    Private budgetField As AttributeType
    
    Private shopField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private projectRefField As AttributeType
    
    Private enforceDistYnField As AttributeType
    
    ''' <summary>
    ''' enforceDistYnField and enforceContractsField are plain stored values. Setting them changes
    ''' no behaviour inside this class; it only stores the value and raises the event.
    ''' </summary>
    Private enforceContractsField As AttributeType
    
    Private projectGroupField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private longDescField As AttributeType
    
    ''' <summary>
    ''' linkTranxNumField is the last field. Because this class's properties carry no Order, the
    ''' order in which their elements are written follows the serializer's reflection of the
    ''' members.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    '''<remarks/>
    Public Property project() As AttributeType
        Get
            ' Returns Nothing until a value is assigned or read from XML. An element missing from
            ' the payload leaves the property at Nothing rather than at an empty value.
            Return Me.projectField
        End Get
        Set
            Me.projectField = value
            Me.RaisePropertyChanged("project")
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
    Public Property prjType() As AttributeType
        Get
            Return Me.prjTypeField
        End Get
        Set
            Me.prjTypeField = value
            Me.RaisePropertyChanged("prjType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estimator() As AttributeType
        Get
            Return Me.estimatorField
        End Get
        Set
            Me.estimatorField = value
            Me.RaisePropertyChanged("estimator")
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
    Public Property prjDate() As AttributeType
        Get
            Return Me.prjDateField
        End Get
        Set
            Me.prjDateField = value
            Me.RaisePropertyChanged("prjDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property efrDate() As AttributeType
        Get
            Return Me.efrDateField
        End Get
        Set
            Me.efrDateField = value
            Me.RaisePropertyChanged("efrDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property etoDate() As AttributeType
        Get
            Return Me.etoDateField
        End Get
        Set
            Me.etoDateField = value
            Me.RaisePropertyChanged("etoDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property afrDate() As AttributeType
        Get
            Return Me.afrDateField
        End Get
        Set
            Me.afrDateField = value
            Me.RaisePropertyChanged("afrDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property atoDate() As AttributeType
        Get
            Return Me.atoDateField
        End Get
        Set
            Me.atoDateField = value
            Me.RaisePropertyChanged("atoDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sfrDate() As AttributeType
        Get
            Return Me.sfrDateField
        End Get
        Set
            Me.sfrDateField = value
            Me.RaisePropertyChanged("sfrDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property stoDate() As AttributeType
        Get
            Return Me.stoDateField
        End Get
        Set
            Me.stoDateField = value
            Me.RaisePropertyChanged("stoDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property budget() As AttributeType
        Get
            Return Me.budgetField
        End Get
        Set
            Me.budgetField = value
            ' Setting budget raises the event even when the same object is assigned again; no
            ' equality check is made.
            Me.RaisePropertyChanged("budget")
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
    Public Property projectRef() As AttributeType
        Get
            Return Me.projectRefField
        End Get
        Set
            Me.projectRefField = value
            Me.RaisePropertyChanged("projectRef")
        End Set
    End Property
    
    '''<remarks/>
    Public Property enforceDistYn() As AttributeType
        Get
            Return Me.enforceDistYnField
        End Get
        Set
            Me.enforceDistYnField = value
            Me.RaisePropertyChanged("enforceDistYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property enforceContracts() As AttributeType
        Get
            Return Me.enforceContractsField
        End Get
        Set
            Me.enforceContractsField = value
            Me.RaisePropertyChanged("enforceContracts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property projectGroup() As AttributeType
        Get
            Return Me.projectGroupField
        End Get
        Set
            Me.projectGroupField = value
            Me.RaisePropertyChanged("projectGroup")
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
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Notifies through RaiseEvent; with no subscribers the call has no effect.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeJPrjETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the array behind aeJPrjCList. Nothing and an empty array differ: Nothing omits the
    ''' aeJPrjCList wrapper element, while a zero-length array writes an empty wrapper.
    ''' </summary>
    Private aeJPrjCListField() As AeJPrjCType
    
    Private aeJPrjEUdfListField() As AeJPrjEUdfType
    
    Private aeJPrjOffsetListField() As AeJPrjOffsetType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjC", IsNullable:=false)>  _
    Public Property aeJPrjCList() As AeJPrjCType()
        Get
            ' The array is serialized as an aeJPrjCList wrapper containing one aeJPrjC element per
            ' entry. A two-item array gives two aeJPrjC children. Because IsNullable is false, an
            ' entry that is Nothing is skipped instead of being written as a nil element, so an
            ' array of {a, Nothing} writes only one child.
            Return Me.aeJPrjCListField
        End Get
        Set
            ' Only replacing the whole array raises the event. Assigning an element in place, such
            ' as aeJPrjCList(0) = x, goes through no setter and notifies no one, and resizing
            ' needs a new array assigned here.
            Me.aeJPrjCListField = value
            Me.RaisePropertyChanged("aeJPrjCList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjEUdf", IsNullable:=false)>  _
    Public Property aeJPrjEUdfList() As AeJPrjEUdfType()
        Get
            ' Returns the AeJPrjEUdfType array as stored; its items are read from and written to
            ' aeJPrjEUdf child elements under the aeJPrjEUdfList wrapper.
            Return Me.aeJPrjEUdfListField
        End Get
        Set
            Me.aeJPrjEUdfListField = value
            Me.RaisePropertyChanged("aeJPrjEUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjOffset", IsNullable:=false)>  _
    Public Property aeJPrjOffsetList() As AeJPrjOffsetType()
        Get
            ' Returns the AeJPrjOffsetType array, whose items appear as aeJPrjOffset elements. An
            ' absent wrapper element leaves this property at Nothing after deserialization.
            Return Me.aeJPrjOffsetListField
        End Get
        Set
            Me.aeJPrjOffsetListField = value
            ' The event reports only that the list reference changed; listeners that need to know
            ' which entries differ must compare the old and new arrays themselves.
            Me.RaisePropertyChanged("aeJPrjOffsetList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raises the event for one of the three list properties; with no subscribers, RaiseEvent
        ' does nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeJPrjCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeJPrjCType has the same attributes-then-details shape as AeJPrjEType. Each entry in
    ''' AeJPrjETypeDetails.aeJPrjCList carries its own pair, so the tree nests one level further.
    ''' </summary>
    Private attributesField As AeJPrjCTypeAttributes
    
    Private detailsField As AeJPrjCTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjCTypeAttributes
        Get
            ' The Order:=0 on this property puts attributes ahead of details in both written and
            ' expected XML, matching the layout of AeJPrjEType.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Assigning a new details object notifies "details" once; edits inside the existing
            ' details object are reported only by that object's own event.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raises through RaiseEvent, which is a no-op when nothing has subscribed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeJPrjEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeJPrjEUdfType repeats the attributes and details pair. Its instances are the items of
    ''' AeJPrjETypeDetails.aeJPrjEUdfList, each serialized as an aeJPrjEUdf element.
    ''' </summary>
    Private attributesField As AeJPrjEUdfTypeAttributes
    
    Private detailsField As AeJPrjEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Store-then-notify order matters here as in the other classes: a handler reading
            ' attributes during the event sees the object just assigned.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Setting details to Nothing is allowed and raises the event; the details element is
            ' then omitted when the object is serialized.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same notification path as the other RaiseEvent-based classes: every current subscriber
        ' runs in order, or nothing happens if there are none.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
