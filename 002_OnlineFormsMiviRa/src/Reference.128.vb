''' <summary>
''' Defines the XML data classes for a findAePStaCByDocument message and the record shapes it
''' carries, all bound to one service XML namespace through XmlSerializer attributes.
''' findAePStaCByDocument holds one aePStaC element, a list of sortOrder items and an optional
''' facade attribute. AePStaCTypeAttributes and AePStaCTypeDetails hold flat values and nested
''' lists, and the details lists hold AePStaDType and AePStaEmailType records, each split into an
''' attributes part and a details part. Every class implements INotifyPropertyChanged: each setter
''' stores the value, then raises PropertyChanged with the property's name as a string. No setter
''' validates or copies its value, and arrays are kept as the same reference the caller passed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class findAePStaCByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until set, and while it is Nothing the serializer leaves the aePStaC element
    ''' out of the output.
    ''' </summary>
    Private aePStaCField As AePStaCType
    
    ''' <summary>
    ''' Nothing and an empty array give different XML: Nothing omits the list wrapper, while an
    ''' empty array writes an empty list element.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Holds the facade value, but whether it reaches the XML depends on facadeFieldSpecified, not
    ''' on this value.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' False by default, so a new instance writes no facade attribute even though facadeField
    ''' already holds STATUS.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to STATUS, so a new request and one read from XML without a facade attribute
    ''' both report STATUS. XmlSerializer runs this constructor before it fills in members.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.STATUS
    End Sub
    
    ''' <summary>
    ''' Order:=0 here and Order:=1 on list place aePStaC as the first child element and list as the
    ''' second. Once one element member has an Order, XmlSerializer requires one on every element
    ''' member of the class, so a new element property needs its own Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePStaC() As AePStaCType
        Get
            Return Me.aePStaCField
        End Get
        Set
            Me.aePStaCField = value
            ' Raised after the store, so handlers that read aePStaC see the new value. It fires on
            ' every assignment, including one that repeats the current value.
            Me.RaisePropertyChanged("aePStaC")
        End Set
    End Property
    
    ''' <summary>
    ''' Writes a list wrapper element with one sortOrder element per array entry. With
    ''' IsNullable:=false, a Nothing entry is skipped instead of being written as a nil element, so
    ''' a round trip can return a shorter array than was sent.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the findAePStaCByDocument element rather than as a child
    ''' element, which is why it carries no Order.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it by the name facade plus
    ''' Specified, writes facade only while it is True, and sets it to True when it reads a document
    ''' that has the attribute. Example: facade = STATUS with facadeSpecified = False produces no
    ''' facade attribute at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Every setter in this class reaches this event through RaisePropertyChanged. When no handler
    ''' is attached, RaiseEvent does nothing, so assignments made during deserialization notify no
    ''' one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Takes the property name as a plain string. If a property is renamed without changing the
    ''' matching string in its setter, listeners receive a name that no longer exists.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds sixteen AttributeType values. None of the members has an Xml attribute, so each one
''' serializes as a child element named exactly after its property, and members left as Nothing are
''' omitted. AnonymousType:=true marks a schema type with no name of its own, defined inline in its
''' parent element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AePStaCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class has no constructor, so every field stays Nothing until its setter runs. No member
    ''' has a default value.
    ''' </summary>
    Private statusCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private actCodeField As AttributeType
    
    Private minCodeField As AttributeType
    
    Private maxCodeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private noDaysField As AttributeType
    
    Private completeYnField As AttributeType
    
    Private parentMessageField As AttributeType
    
    Private editBudgetYnField As AttributeType
    
    Private mobilefmDownloadField As AttributeType
    
    Private editDateField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private seqField As AttributeType
    
    Private activeField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The element name comes from the property name, so renaming this property, or any property
    ''' below, changes the XML that is written and stops the old element from being read back.
    ''' </summary>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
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
    
    Public Property actCode() As AttributeType
        Get
            Return Me.actCodeField
        End Get
        Set
            Me.actCodeField = value
            Me.RaisePropertyChanged("actCode")
        End Set
    End Property
    
    Public Property minCode() As AttributeType
        Get
            Return Me.minCodeField
        End Get
        Set
            Me.minCodeField = value
            Me.RaisePropertyChanged("minCode")
        End Set
    End Property
    
    Public Property maxCode() As AttributeType
        Get
            Return Me.maxCodeField
        End Get
        Set
            Me.maxCodeField = value
            Me.RaisePropertyChanged("maxCode")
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
    
    Public Property noDays() As AttributeType
        Get
            Return Me.noDaysField
        End Get
        Set
            Me.noDaysField = value
            Me.RaisePropertyChanged("noDays")
        End Set
    End Property
    
    Public Property completeYn() As AttributeType
        Get
            Return Me.completeYnField
        End Get
        Set
            Me.completeYnField = value
            Me.RaisePropertyChanged("completeYn")
        End Set
    End Property
    
    Public Property parentMessage() As AttributeType
        Get
            Return Me.parentMessageField
        End Get
        Set
            Me.parentMessageField = value
            Me.RaisePropertyChanged("parentMessage")
        End Set
    End Property
    
    Public Property editBudgetYn() As AttributeType
        Get
            Return Me.editBudgetYnField
        End Get
        Set
            Me.editBudgetYnField = value
            Me.RaisePropertyChanged("editBudgetYn")
        End Set
    End Property
    
    Public Property mobilefmDownload() As AttributeType
        Get
            Return Me.mobilefmDownloadField
        End Get
        Set
            Me.mobilefmDownloadField = value
            Me.RaisePropertyChanged("mobilefmDownload")
        End Set
    End Property
    
    ''' <summary>
    ''' Typed as AttributeType like every other member, so this class does no date parsing or
    ''' formatting.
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
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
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
    
    ''' <summary>
    ''' The last member of this class. New members need no Order here, because this class uses none.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Groups two repeating lists. Each property becomes a wrapper element named after the property,
''' aePStaDList or aePStaEmailList, with one item element per array entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AePStaCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing omits the aePStaDList wrapper entirely, while an empty array writes the wrapper with
    ''' no children.
    ''' </summary>
    Private aePStaDListField() As AePStaDType
    
    Private aePStaEmailListField() As AePStaEmailType
    
    ''' <summary>
    ''' No Order is set, unlike findAePStaCByDocument, so this class does not pin the element order.
    ''' Adding Order to one of these two properties would require adding it to the other as well.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePStaD", IsNullable:=false)>  _
    Public Property aePStaDList() As AePStaDType()
        Get
            Return Me.aePStaDListField
        End Get
        Set
            Me.aePStaDListField = value
            Me.RaisePropertyChanged("aePStaDList")
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable:=false, a Nothing entry is skipped on output, so the count read back can be
    ''' lower than the count sent.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePStaEmail", IsNullable:=false)>  _
    Public Property aePStaEmailList() As AePStaEmailType()
        Get
            Return Me.aePStaEmailListField
        End Get
        Set
            Me.aePStaEmailListField = value
            Me.RaisePropertyChanged("aePStaEmailList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Not marked AnonymousType, so this maps to a named schema type. Its XML is an attributes child
''' followed by a details child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePStaDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePStaDTypeAttributes
    
    Private detailsField As AePStaDTypeDetails
    
    ''' <summary>
    ''' Order:=0 and the Order:=1 on details fix attributes before details. A reader that expects
    ''' this order depends on both values staying as they are.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePStaDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePStaDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners see assignments to attributes or details as a whole, not changes made inside those
    ''' objects, which raise their own PropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has the same two-part layout as AePStaDType, with attributes first and details second, fixed by
''' Order 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePStaEmailType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePStaEmailTypeAttributes
    
    Private detailsField As AePStaEmailTypeDetails
    
    ''' <summary>
    ''' A Nothing value omits the attributes element. Reading that XML back leaves this property as
    ''' Nothing, not as an empty object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePStaEmailTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePStaEmailTypeDetails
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds six AttributeType values. orderType, statusCode, category, editDate and editClerk share
''' names with members of AePStaCTypeAttributes, but this is a separate class, so values have to be
''' copied member by member between the two.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AePStaDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private orderTypeField As AttributeType
    
    ''' <summary>
    ''' roleId is the only member here with no member of the same name in AePStaCTypeAttributes.
    ''' </summary>
    Private roleIdField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared third, after orderType and roleId. The class sets no Order, so this position does
    ''' not fix where the element appears in the XML.
    ''' </summary>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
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
    
    ''' <summary>
    ''' Like every member here, it is written as a child element named editClerk and omitted while
    ''' Nothing.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so when details is set it serializes as an empty details element, and
''' when details is Nothing the element is omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AePStaDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared to meet INotifyPropertyChanged, even though this class has no property whose change
    ''' it could report.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds seventeen AttributeType values, each serialized as a child element named after its
''' property and omitted while Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AePStaEmailTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private orderTypeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private seqField As AttributeType
    
    Private activeField As AttributeType
    
    ''' <summary>
    ''' The email-named members are plain AttributeType values like the rest. Nothing in this class
    ''' checks their format or requires any of them to be set.
    ''' </summary>
    Private requestorEmailField As AttributeType
    
    Private contactEmailField As AttributeType
    
    Private woShopPersonEmailField As AttributeType
    
    Private userDefinedEmailField As AttributeType
    
    ''' <summary>
    ''' docId is also an AttributeType, so this class places no type or range limit on it.
    ''' </summary>
    Private docIdField As AttributeType
    
    Private subjectField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private surveyFlagField As AttributeType
    
    Private includeLinkField As AttributeType
    
    Private propertyContactField As AttributeType
    
    Private occupantsEmailField As AttributeType
    
    ''' <summary>
    ''' XmlSerializer matches element names case-sensitively when reading and ignores elements it
    ''' does not recognize by default. A renamed property therefore leaves the incoming value unread
    ''' without raising an error.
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
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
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
    
    Public Property requestorEmail() As AttributeType
        Get
            Return Me.requestorEmailField
        End Get
        Set
            Me.requestorEmailField = value
            Me.RaisePropertyChanged("requestorEmail")
        End Set
    End Property
    
    Public Property contactEmail() As AttributeType
        Get
            Return Me.contactEmailField
        End Get
        Set
            Me.contactEmailField = value
            Me.RaisePropertyChanged("contactEmail")
        End Set
    End Property
    
    Public Property woShopPersonEmail() As AttributeType
        Get
            Return Me.woShopPersonEmailField
        End Get
        Set
            Me.woShopPersonEmailField = value
            Me.RaisePropertyChanged("woShopPersonEmail")
        End Set
    End Property
    
    Public Property userDefinedEmail() As AttributeType
        Get
            Return Me.userDefinedEmailField
        End Get
        Set
            Me.userDefinedEmailField = value
            Me.RaisePropertyChanged("userDefinedEmail")
        End Set
    End Property
    
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    Public Property subject() As AttributeType
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
            Me.RaisePropertyChanged("subject")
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
    ''' surveyFlag and includeLink have the same AttributeType as every other member, so any flag
    ''' meaning is carried inside AttributeType, not in this class.
    ''' </summary>
    Public Property surveyFlag() As AttributeType
        Get
            Return Me.surveyFlagField
        End Get
        Set
            Me.surveyFlagField = value
            Me.RaisePropertyChanged("surveyFlag")
        End Set
    End Property
    
    Public Property includeLink() As AttributeType
        Get
            Return Me.includeLinkField
        End Get
        Set
            Me.includeLinkField = value
            Me.RaisePropertyChanged("includeLink")
        End Set
    End Property
    
    Public Property propertyContact() As AttributeType
        Get
            Return Me.propertyContactField
        End Get
        Set
            Me.propertyContactField = value
            Me.RaisePropertyChanged("propertyContact")
        End Set
    End Property
    
    ''' <summary>
    ''' The last of the seventeen members. A new member added after it becomes one more optional
    ''' child element, because this class uses no Order.
    ''' </summary>
    Public Property occupantsEmail() As AttributeType
        Get
            Return Me.occupantsEmailField
        End Get
        Set
            Me.occupantsEmailField = value
            Me.RaisePropertyChanged("occupantsEmail")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Also declares no data members, so an AePStaEmailType with details set writes an empty details
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AePStaEmailTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept only to meet INotifyPropertyChanged. No member of this class raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
