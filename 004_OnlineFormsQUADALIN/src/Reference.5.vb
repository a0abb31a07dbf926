' Defines serializable classes that the XmlSerializer maps to and from XML elements in one fixed
' namespace. Each value sits in a private backing field behind a public read/write property. The
' wrapper types AeBLocDUdfType and AeBLocDZoneCodeType each hold an attributes object and a
' details object, written in that order because of their Order settings. The attributes classes
' hold flat lists of AttributeType values, and the details classes declare no data members. Each
' setter stores its value first and then raises PropertyChanged with the property's own name, so
' listeners read the new value. No class here validates, copies or compares the values it holds.
Option Strict On
Option Explicit On


''' <summary>
''' These attributes apply to the whole class. Serializable lets runtime formatters persist
''' instances, DebuggerStepThrough makes the debugger step over the accessors, and
''' DesignerCategory("code") keeps the designer in code view. AnonymousType:=True tells the
''' XmlSerializer that this type has no named schema type of its own. It only describes the inline
''' content of an element that an enclosing type declares, and its child elements are qualified by
''' the namespace given here. The class carries twenty-nine AttributeType values.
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
    ''' The XmlSerializer ignores private fields and works only through the public properties. Each
    ''' field therefore stays Nothing until a setter assigns it, and deserialization fills the
    ''' fields through those same setters.
    ''' </summary>
    Private regionCodeField As AttributeType

    Private facIdField As AttributeType

    Private bldgField As AttributeType

    ''' <summary>
    ''' locationCode appears in this class but not in AeBLocDUdfTypeAttributes further down, so code
    ''' must not assume that the two attribute classes share one field list.
    ''' </summary>
    Private locationCodeField As AttributeType

    Private locIdField As AttributeType

    Private sequenceField As AttributeType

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

    ''' <summary>
    ''' caddress3 is declared after cemailAddress, not beside caddress1 and caddress2. Without
    ''' explicit Order values, the XmlSerializer writes elements in the order that reflection
    ''' returns the properties, and in practice that follows declaration order. Moving the property
    ''' can therefore change where its element appears in the output.
    ''' </summary>
    Private caddress3Field As AttributeType

    Private contactIdField As AttributeType

    Private activeField As AttributeType

    Private primaryYnField As AttributeType

    Private defaultYnField As AttributeType

    Private contactTypeField As AttributeType

    ''' <summary>
    ''' editDate has type AttributeType like every other field, not DateTime, so this class does no
    ''' date parsing or formatting of its own.
    ''' </summary>
    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' The getter returns the stored reference, not a copy, so callers share the same AttributeType
    ''' object. Changes made through that object raise no PropertyChanged here; only assigning a
    ''' whole new value through the setter does.
    ''' </summary>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set(value As AttributeType)
            Me.regionCodeField = value
            ' The event is raised after the assignment, so a handler that reads regionCode sees
            ' the new value. No equality check is made, so assigning the same reference again
            ' still raises the event.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property

    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set(value As AttributeType)
            Me.facIdField = value
            ' The string passed must match the property name exactly, because listeners such as
            ' data bindings match on it. If a rename changes the property but misses this string,
            ' bindings to facId stop updating.
            Me.RaisePropertyChanged("facId")
        End Set
    End Property

    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set(value As AttributeType)
            ' The setter accepts Nothing without complaint. Because no XmlElement attribute sets
            ' IsNullable, the XmlSerializer then leaves the bldg element out of the output rather
            ' than writing an empty or nil element.
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property

    ''' <summary>
    ''' None of these properties carries an XmlElement attribute, so each element name is the
    ''' property name exactly as written, case included. Renaming locationCode changes the XML that
    ''' is produced and expected. An incoming document that spells the element differently leaves
    ''' the property Nothing after reading.
    ''' </summary>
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
            ' If a PropertyChanged handler throws, the exception propagates out of this setter.
            ' locIdField has already been assigned by then, so the object keeps the new value even
            ' though the caller sees the exception.
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property

    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set(value As AttributeType)
            ' During deserialization the XmlSerializer creates the object and then calls setters
            ' like this one, so RaisePropertyChanged runs for every element it reads. No handler
            ' can be subscribed to a fresh instance at that point, so those raises reach no
            ' listener.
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
            ' caddress1, caddress2 and caddress3 are independent properties. Setting one raises a
            ' notification only for its own name, so a listener that shows all three must react to
            ' each name separately.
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
            ' Like primaryYn and defaultYn, this value is stored as an AttributeType, not a
            ' Boolean. The setter neither converts it nor checks its content.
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
            ' No member here requires contactId or any other property to be set. An instance whose
            ' properties are all Nothing serializes to an element with no child elements.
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
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property

    ''' <summary>
    ''' This is the INotifyPropertyChanged event. VB keeps a hidden delegate field for it, and
    ''' RaiseEvent does nothing when no handler is attached, so the setters need no null check. The
    ''' XmlSerializer does not write events, so subscriptions never appear in the XML.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so a derived class can raise notifications for members it adds. Handlers run
    ''' synchronously, in subscription order, on the thread that called the setter, with Me as the
    ''' sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class has the same class attributes as the contacts attributes class and is likewise
''' anonymous, but it declares no data members. It serializes as an element with no child elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocContactsTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Nothing in this class calls this method, so PropertyChanged is raised only if a derived
    ''' class calls it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the attributes and details classes, its XmlTypeAttribute has no AnonymousType setting.
''' The serializer therefore treats it as a named type in this namespace that other types can refer
''' to. It pairs one attributes object with one details object.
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
    ''' Both child fields start as Nothing. Constructing this class creates neither the attributes
    ''' object nor the details object, so callers must assign them before reading their members.
    ''' </summary>
    Private attributesField As AeBLocDUdfTypeAttributes

    Private detailsField As AeBLocDUdfTypeDetails

    ''' <summary>
    ''' Order:=0 and Order:=1 make the XmlSerializer write attributes before details. Once any
    ''' member of a class uses Order, the serializer requires every serialized public member of that
    ''' class to have one. A new property here therefore needs its own Order value, or building the
    ''' serializer fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property attributes() As AeBLocDUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(value As AeBLocDUdfTypeAttributes)
            Me.attributesField = value
            ' This fires only when the whole attributes object is replaced. Edits to the child's
            ' own properties raise the child's PropertyChanged, not this one, so a listener on the
            ' wrapper must also subscribe to the child to see field changes.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property details() As AeBLocDUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(value As AeBLocDUdfTypeDetails)
            Me.detailsField = value
            ' Setting details to Nothing is allowed, and the details element is then left out on
            ' output for the same reason as the null members above.
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous type holding sixty-six AttributeType values: regionCode, facId, bldg and locId, then
''' custom001 through custom060, then editDate and editClerk. It uses the same class attributes and
''' notification pattern as the contacts attributes class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private regionCodeField As AttributeType

    Private facIdField As AttributeType

    Private bldgField As AttributeType

    Private locIdField As AttributeType

    ''' <summary>
    ''' custom001Field through custom060Field are sixty separate fields with no index or collection
    ''' over them. Code that needs one by number must name its property directly or reach it through
    ''' reflection.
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

    ''' <summary>
    ''' editDate and editClerk come last here, as in the contacts class, so in both classes their
    ''' elements follow all the other fields.
    ''' </summary>
    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set(value As AttributeType)
            Me.regionCodeField = value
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

    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set(value As AttributeType)
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property

    ''' <summary>
    ''' Each numbered property follows the same field, property and notification pattern. The string
    ''' passed to RaisePropertyChanged is its own zero-padded name, custom001, not custom1.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set(value As AttributeType)
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property

    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set(value As AttributeType)
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property

    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set(value As AttributeType)
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property

    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set(value As AttributeType)
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property

    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set(value As AttributeType)
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property

    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set(value As AttributeType)
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property

    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set(value As AttributeType)
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property

    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set(value As AttributeType)
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property

    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set(value As AttributeType)
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property

    ''' <summary>
    ''' Element names are the zero-padded property names. XML that writes custom10 does not bind to
    ''' custom010 when read, and the property stays Nothing.
    ''' </summary>
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set(value As AttributeType)
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property

    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set(value As AttributeType)
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property

    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set(value As AttributeType)
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property

    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set(value As AttributeType)
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property

    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set(value As AttributeType)
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property

    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set(value As AttributeType)
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property

    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set(value As AttributeType)
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property

    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set(value As AttributeType)
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property

    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set(value As AttributeType)
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property

    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set(value As AttributeType)
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property

    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set(value As AttributeType)
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property

    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set(value As AttributeType)
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property

    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set(value As AttributeType)
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property

    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set(value As AttributeType)
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property

    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set(value As AttributeType)
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property

    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set(value As AttributeType)
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property

    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set(value As AttributeType)
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property

    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set(value As AttributeType)
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property

    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set(value As AttributeType)
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property

    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set(value As AttributeType)
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property

    ''' <summary>
    ''' No setter looks at the other numbered fields, so any subset of the sixty may be set. Unset
    ''' ones remain Nothing and produce no element on output.
    ''' </summary>
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set(value As AttributeType)
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property

    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set(value As AttributeType)
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property

    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set(value As AttributeType)
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property

    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set(value As AttributeType)
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property

    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set(value As AttributeType)
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property

    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set(value As AttributeType)
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property

    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set(value As AttributeType)
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property

    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set(value As AttributeType)
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property

    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set(value As AttributeType)
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property

    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set(value As AttributeType)
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property

    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set(value As AttributeType)
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property

    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set(value As AttributeType)
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property

    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set(value As AttributeType)
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property

    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set(value As AttributeType)
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property

    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set(value As AttributeType)
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property

    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set(value As AttributeType)
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property

    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set(value As AttributeType)
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property

    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set(value As AttributeType)
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property

    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set(value As AttributeType)
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property

    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set(value As AttributeType)
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property

    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set(value As AttributeType)
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property

    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set(value As AttributeType)
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property

    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set(value As AttributeType)
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property

    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set(value As AttributeType)
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property

    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set(value As AttributeType)
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property

    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set(value As AttributeType)
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property

    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set(value As AttributeType)
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property

    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set(value As AttributeType)
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property

    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set(value As AttributeType)
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property

    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set(value As AttributeType)
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property

    ''' <summary>
    ''' custom060 is the highest numbered property. A sixty-first would need a new field, a property
    ''' and a matching notification name, declared before editDate so the numbered elements still
    ''' come ahead of it.
    ''' </summary>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set(value As AttributeType)
            Me.custom060Field = value
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property

    ''' <summary>
    ''' These closing properties share names with members of the contacts class, but the two classes
    ''' are unrelated types, and nothing here copies values between them.
    ''' </summary>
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
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property

    ''' <summary>
    ''' Each class here declares its own PropertyChanged event and RaisePropertyChanged, with no
    ''' shared base class. A change to the notification pattern must therefore be repeated in each
    ''' class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Called by the sixty-six setters above, each time after its field has been assigned. Handlers
    ''' receive Me as the sender and the property name in the event arguments.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details part paired with AeBLocDUdfType. Like AeBLocContactsTypeDetails, it declares no data
''' members, so it reads and writes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same shape as AeBLocDUdfType. It is a named type pairing an attributes object with a details
''' object, each written as a child element, with Order 0 before Order 1.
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
    ''' Both child fields start as Nothing. A wrapper created with New and serialized without
    ''' assigning them produces an element with no children.
    ''' </summary>
    Private attributesField As AeBLocDZoneCodeTypeAttributes

    Private detailsField As AeBLocDZoneCodeTypeDetails

    ''' <summary>
    ''' Order:=0 writes attributes first. The rule that every serialized member needs an Order
    ''' value, described for AeBLocDUdfType, applies to this class too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
    Public Property attributes() As AeBLocDZoneCodeTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(value As AeBLocDZoneCodeTypeAttributes)
            Me.attributesField = value
            ' Replacing the attributes object raises a single notification named attributes.
            ' Listeners that hold the old child instance keep watching it until they switch to the
            ' new one.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
    Public Property details() As AeBLocDZoneCodeTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(value As AeBLocDZoneCodeTypeDetails)
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(propertyName As String)
        ' Handlers run synchronously. A handler that throws leaves the newly assigned child
        ' already stored, as with every other setter in these classes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
