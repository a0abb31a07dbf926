''' <summary>
''' Defines data holders for XML serialization in which every property setter raises
''' INotifyPropertyChanged.PropertyChanged, so the same objects can be bound to a UI and also sent
''' through a service. Wrapper classes such as this one pair an attributes object with a details
''' object and write them as ordered child elements. The attributes classes hold one AttributeType
''' per field, while the details classes hold no data at all. findAeCConEByDocumentRequest is a
''' message contract that places a findAeCConEByDocument object directly in the body of a service
''' call. Each class carries its own copy of the notification helper, so a change to how
''' notifications fire has to be made in every class.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCConEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for attributes. It stays Nothing until a caller or the XML deserializer
    ''' assigns it, so readers must allow for a missing attributes element.
    ''' </summary>
    Private attributesField As AeCConEUdfTypeAttributes
    
    ''' <summary>
    ''' Backing store for details. When it is Nothing, XmlSerializer leaves the details element out
    ''' of the output.
    ''' </summary>
    Private detailsField As AeCConEUdfTypeDetails
    
    ''' <summary>
    ''' Order 0 places the attributes element before details, which has Order 1. XmlSerializer
    ''' requires that once one member has an Order, all serialized members of the class have one, so
    ''' any new property added here needs its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The event is raised after the field is assigned, so a handler that reads the
            ' property sees the new value. It is raised on every assignment, including one that
            ' stores the same value again.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes in the XML. Swapping the two values would reverse the
    ''' element order that a reader of the document expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent, and
    ''' RaisePropertyChanged below reads that field directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The handler list is copied into a local variable first. If the last subscriber detaches
        ' between the Nothing check and the call, the local copy still holds a delegate, so the
        ' call cannot fail on Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' When there are no subscribers the delegate is Nothing and no event is raised. This
        ' includes every setter call the deserializer makes before anyone has subscribed.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Wrapper with the same shape as AeCConEUdfType, but built on the S attributes and details types.
''' An attributes element comes first and a details element second, and both are optional.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCConSType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the AeCConSTypeAttributes instance, which carries 11 AttributeType fields. It is
    ''' Nothing until assigned.
    ''' </summary>
    Private attributesField As AeCConSTypeAttributes
    
    ''' <summary>
    ''' Holds an AeCConSTypeDetails instance. That class declares no data members, so when this
    ''' field is set it serializes as an empty element.
    ''' </summary>
    Private detailsField As AeCConSTypeDetails
    
    ''' <summary>
    ''' The Order values 0 and 1 must both stay in place, because XmlSerializer rejects a class in
    ''' which only some elements carry an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConSTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The string passed here must match the property name exactly. A listener that filters
            ' on the name would miss the update if the two drift apart, for example after a
            ' rename.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConSTypeDetails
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
        ' This uses the same copy-then-check pattern as in AeCConEUdfType, so the handler list
        ' cannot change between the test and the call.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' AnonymousType:=true tells XmlSerializer that this class has no named schema type of its own. It
''' is described inline within the parent element that owns it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCConCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All 26 fields of this class are AttributeType references that start out as Nothing.
    ''' XmlSerializer omits any that remain Nothing, so a partially filled object writes only the
    ''' fields that were set.
    ''' </summary>
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private contactNameField As AttributeType
    
    Private pocTypeField As AttributeType
    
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
    
    Private primaryYnField As AttributeType
    
    Private defaultYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' These properties carry no XmlElementAttribute, so each XML element name is taken from the
    ''' property name. Renaming a property therefore changes the element name on the wire.
    ''' </summary>
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            ' The name passed to RaisePropertyChanged is the property name as written, which keeps
            ' data bindings in step with the member they observe.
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
    
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
        End Set
    End Property
    
    Public Property contactName() As AttributeType
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
            Me.RaisePropertyChanged("contactName")
        End Set
    End Property
    
    Public Property pocType() As AttributeType
        Get
            Return Me.pocTypeField
        End Get
        Set
            Me.pocTypeField = value
            Me.RaisePropertyChanged("pocType")
        End Set
    End Property
    
    Public Property contactTitle() As AttributeType
        Get
            Return Me.contactTitleField
        End Get
        Set
            Me.contactTitleField = value
            Me.RaisePropertyChanged("contactTitle")
        End Set
    End Property
    
    ''' <summary>
    ''' caddress1, caddress2 and caddress3 are three independent fields. They are not declared next
    ''' to each other, and setting one has no effect on the others.
    ''' </summary>
    Public Property caddress1() As AttributeType
        Get
            Return Me.caddress1Field
        End Get
        Set
            Me.caddress1Field = value
            Me.RaisePropertyChanged("caddress1")
        End Set
    End Property
    
    Public Property caddress2() As AttributeType
        Get
            Return Me.caddress2Field
        End Get
        Set
            Me.caddress2Field = value
            Me.RaisePropertyChanged("caddress2")
        End Set
    End Property
    
    Public Property ccity() As AttributeType
        Get
            Return Me.ccityField
        End Get
        Set
            Me.ccityField = value
            Me.RaisePropertyChanged("ccity")
        End Set
    End Property
    
    Public Property cstate() As AttributeType
        Get
            Return Me.cstateField
        End Get
        Set
            Me.cstateField = value
            Me.RaisePropertyChanged("cstate")
        End Set
    End Property
    
    Public Property czipCode() As AttributeType
        Get
            Return Me.czipCodeField
        End Get
        Set
            Me.czipCodeField = value
            Me.RaisePropertyChanged("czipCode")
        End Set
    End Property
    
    Public Property cphone() As AttributeType
        Get
            Return Me.cphoneField
        End Get
        Set
            Me.cphoneField = value
            Me.RaisePropertyChanged("cphone")
        End Set
    End Property
    
    Public Property cfax() As AttributeType
        Get
            Return Me.cfaxField
        End Get
        Set
            Me.cfaxField = value
            Me.RaisePropertyChanged("cfax")
        End Set
    End Property
    
    Public Property cemerPhone() As AttributeType
        Get
            Return Me.cemerPhoneField
        End Get
        Set
            Me.cemerPhoneField = value
            Me.RaisePropertyChanged("cemerPhone")
        End Set
    End Property
    
    Public Property cpager() As AttributeType
        Get
            Return Me.cpagerField
        End Get
        Set
            Me.cpagerField = value
            Me.RaisePropertyChanged("cpager")
        End Set
    End Property
    
    Public Property pagerId() As AttributeType
        Get
            Return Me.pagerIdField
        End Get
        Set
            Me.pagerIdField = value
            Me.RaisePropertyChanged("pagerId")
        End Set
    End Property
    
    Public Property ccellPhone() As AttributeType
        Get
            Return Me.ccellPhoneField
        End Get
        Set
            Me.ccellPhoneField = value
            Me.RaisePropertyChanged("ccellPhone")
        End Set
    End Property
    
    ''' <summary>
    ''' calphaPagerYn follows the same pattern as every other property here: it stores the value and
    ''' raises one notification, with no checking of the content.
    ''' </summary>
    Public Property calphaPagerYn() As AttributeType
        Get
            Return Me.calphaPagerYnField
        End Get
        Set
            Me.calphaPagerYnField = value
            Me.RaisePropertyChanged("calphaPagerYn")
        End Set
    End Property
    
    Public Property cemailAddress() As AttributeType
        Get
            Return Me.cemailAddressField
        End Get
        Set
            Me.cemailAddressField = value
            Me.RaisePropertyChanged("cemailAddress")
        End Set
    End Property
    
    Public Property caddress3() As AttributeType
        Get
            Return Me.caddress3Field
        End Get
        Set
            Me.caddress3Field = value
            Me.RaisePropertyChanged("caddress3")
        End Set
    End Property
    
    ''' <summary>
    ''' contactId is one of the two AttributeType members declared near the end of this class,
    ''' together with active. Like the rest, it is Nothing until assigned.
    ''' </summary>
    Public Property contactId() As AttributeType
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
            Me.RaisePropertyChanged("contactId")
        End Set
    End Property
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property primaryYn() As AttributeType
        Get
            Return Me.primaryYnField
        End Get
        Set
            Me.primaryYnField = value
            Me.RaisePropertyChanged("primaryYn")
        End Set
    End Property
    
    Public Property defaultYn() As AttributeType
        Get
            Return Me.defaultYnField
        End Get
        Set
            Me.defaultYnField = value
            Me.RaisePropertyChanged("defaultYn")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk are also declared in AeCConSTypeAttributes. The two classes are
    ''' separate types, however, and share no state.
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
            ' This is the last property in the class. Its notification name follows the same
            ' exact-match rule as all the others.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' This event supplies the hidden PropertyChangedEvent field that the helper below reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy protects the invoke from a subscriber that detaches at the same moment.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Details class with no data members. It only implements INotifyPropertyChanged, and nothing
''' inside the class calls RaisePropertyChanged, so the event never fires unless a derived class
''' calls the protected helper.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCConCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Because the helper is Protected, a subclass that adds properties can reuse it to raise
    ''' notifications under its own property names.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Anonymous attributes type for AeCConSType that holds 11 AttributeType fields. It is serialized
''' inline within its parent and has no schema type name of its own.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCConSTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the 11 fields starts out as Nothing and is left out of the XML until it is assigned.
    ''' </summary>
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private preferenceField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The element name contractor comes straight from this property's name, because no
    ''' XmlElementAttribute overrides it.
    ''' </summary>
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
    
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    ''' <summary>
    ''' facId and bldg are separate members. Assigning one never changes or checks the other.
    ''' </summary>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
        End Set
    End Property
    
    Public Property preference() As AttributeType
        Get
            Return Me.preferenceField
        End Get
        Set
            Me.preferenceField = value
            Me.RaisePropertyChanged("preference")
        End Set
    End Property
    
    ''' <summary>
    ''' orderType and category, like every property here, accept any AttributeType reference,
    ''' including Nothing, without validation.
    ''' </summary>
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Property category() As AttributeType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
            Me.RaisePropertyChanged("category")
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
            ' As the last property in the class, it follows the same pattern as the rest: one
            ' assignment, then one notification.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This copies the handler list before testing it, the same way as in the other classes.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Details class for AeCConSType with no data members. It serializes as an empty element and never
''' raises its own event.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCConSTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Nothing inside this class calls this helper. It is available only to subclasses.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' IsWrapped:=false means the service writes the single body member directly under the SOAP body,
''' with no extra wrapper element. EditorBrowsableState.Advanced hides the class from default
''' IntelliSense listings.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCConEByDocumentRequest
    
    ''' <summary>
    ''' The namespace given here and Order 0 decide how the findAeCConEByDocument element is named
    ''' and where it is placed in the message body. Changing either one alters the XML the service
    ''' receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCConEByDocument As findAeCConEByDocument
    
    ''' <summary>
    ''' Leaves the body member as Nothing. The caller must assign findAeCConEByDocument before
    ''' sending, or the body carries no payload.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter has the same name as the public field, so the assignment needs Me. to refer to
    ''' the field rather than the parameter.
    ''' </summary>
    Public Sub New(ByVal findAeCConEByDocument As findAeCConEByDocument)
        MyBase.New
        ' This stores the reference that was passed in without copying it, so later changes to
        ' that object show up in the request.
        Me.findAeCConEByDocument = findAeCConEByDocument
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCConSpecialtyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for attributes of type AeCConSpecialtyTypeAttributes. It is Nothing until set.
    ''' </summary>
    Private attributesField As AeCConSpecialtyTypeAttributes
    
    ''' <summary>
    ''' Backing store for details. It is left out of the XML while it is Nothing.
    ''' </summary>
    Private detailsField As AeCConSpecialtyTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConSpecialtyTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is set first and the event raised second, so handlers read the new value.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConSpecialtyTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Declares the change event that RaiseEvent below triggers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent performs its own check for Nothing on the hidden delegate field, so with no
        ' subscribers it does nothing. This gives the same result as the explicit copy-and-check
        ' used in the earlier classes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCTrmEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for attributes of type AeCTrmETypeAttributes. It starts out as Nothing.
    ''' </summary>
    Private attributesField As AeCTrmETypeAttributes
    
    ''' <summary>
    ''' Backing store for details of type AeCTrmETypeDetails. It starts out as Nothing.
    ''' </summary>
    Private detailsField As AeCTrmETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCTrmETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The assignment happens before the notification, so a handler reading attributes sees
            ' the new value.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCTrmETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The notification name "details" must stay identical to the property name for
            ' bindings to update.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' This event is raised through the RaiseEvent helper below rather than by reading the delegate
    ''' field directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no handlers attached, RaiseEvent skips the call, so setters are also safe to use
        ' during deserialization before any subscriber exists.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
