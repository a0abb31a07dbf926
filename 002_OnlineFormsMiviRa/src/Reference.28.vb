' Declares the XML-serializable data classes and the SOAP client used to fetch one report record
' by key and read back its attribute values, its authorization entries and its screen entries. A
' caller passes a findAeReportByKey value to findAeReportByKeyPortTypeClient. The client wraps
' that value in findAeReportByKeyRequest, sends it through the WCF channel, and takes the
' AeReportType out of findAeReportByKeyResponse. Among the data classes, AeReportTypeDetails holds
' arrays of AeReportAuthzType and AeReportScreenType, and each of those holds an attributes object
' followed by a details object. Every data class keeps its values in private backing fields and
' raises PropertyChanged from each setter, so bound views follow both deserialization and edits.
' Option Strict forbids implicit narrowing and late binding, which is why the client casts
' explicitly when it calls through the interface.
Option Strict On
Option Explicit On



''' <summary>
''' Holds the named attribute values of a report, each one an AttributeType. AnonymousType:=true
''' means the schema defines this element's type inline inside its parent, so the type appears only
''' as a child element and never under a type name of its own. The Namespace argument puts every
''' element of the class in the service's XML namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field is read and written in this class only through its matching property, so
    ''' writing a field directly would skip the PropertyChanged notification that bound views depend
    ''' on.
    ''' </summary>
    Private idField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private workmgtField As AttributeType
    
    Private propertyField As AttributeType
    
    Private assetmgtField As AttributeType
    
    Private sysadmnField As AttributeType
    
    Private financeField As AttributeType
    
    Private hrField As AttributeType
    
    Private contractField As AttributeType
    
    Private purchasingField As AttributeType
    
    Private inventoryField As AttributeType
    
    Private workdeskField As AttributeType
    
    Private budgetmgtField As AttributeType
    
    Private timemgtField As AttributeType
    
    Private custserviceField As AttributeType
    
    Private leavemgtField As AttributeType
    
    Private apField As AttributeType
    
    Private globalField As AttributeType
    
    Private projmgtField As AttributeType
    
    Private pmField As AttributeType
    
    Private spacemgtField As AttributeType
    
    Private titleField As AttributeType
    
    Private docIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private utilityField As AttributeType
    
    Private leaseField As AttributeType
    
    Private fcaField As AttributeType
    
    Private estimateField As AttributeType
    
    Private kacField As AttributeType
    
    Private ehsField As AttributeType
    
    Private flagField As AttributeType
    
    Private greenField As AttributeType
    
    Private mpField As AttributeType
    
    Private aimportField As AttributeType
    
    Private farmField As AttributeType
    
    Private cpField As AttributeType
    
    Private umField As AttributeType
    
    Private pnaField As AttributeType
    
    ''' <summary>
    ''' Each setter stores the value first and then raises PropertyChanged, so a handler that reads
    ''' the property sees the new value. There is no equality check, so assigning the same value
    ''' again still fires the event.
    ''' </summary>
    Public Property id() As AttributeType
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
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
    
    Public Property workmgt() As AttributeType
        Get
            Return Me.workmgtField
        End Get
        Set
            Me.workmgtField = value
            Me.RaisePropertyChanged("workmgt")
        End Set
    End Property
    
    ''' <summary>
    ''' The brackets escape the Visual Basic keyword, so the member can keep the element name
    ''' property. The string passed to RaisePropertyChanged has no brackets because binding
    ''' listeners compare against the plain member name.
    ''' </summary>
    Public Property [property]() As AttributeType
        Get
            Return Me.propertyField
        End Get
        Set
            Me.propertyField = value
            Me.RaisePropertyChanged("property")
        End Set
    End Property
    
    Public Property assetmgt() As AttributeType
        Get
            Return Me.assetmgtField
        End Get
        Set
            Me.assetmgtField = value
            Me.RaisePropertyChanged("assetmgt")
        End Set
    End Property
    
    Public Property sysadmn() As AttributeType
        Get
            Return Me.sysadmnField
        End Get
        Set
            Me.sysadmnField = value
            Me.RaisePropertyChanged("sysadmn")
        End Set
    End Property
    
    Public Property finance() As AttributeType
        Get
            Return Me.financeField
        End Get
        Set
            Me.financeField = value
            Me.RaisePropertyChanged("finance")
        End Set
    End Property
    
    Public Property hr() As AttributeType
        Get
            Return Me.hrField
        End Get
        Set
            Me.hrField = value
            Me.RaisePropertyChanged("hr")
        End Set
    End Property
    
    Public Property contract() As AttributeType
        Get
            Return Me.contractField
        End Get
        Set
            Me.contractField = value
            Me.RaisePropertyChanged("contract")
        End Set
    End Property
    
    Public Property purchasing() As AttributeType
        Get
            Return Me.purchasingField
        End Get
        Set
            Me.purchasingField = value
            Me.RaisePropertyChanged("purchasing")
        End Set
    End Property
    
    Public Property inventory() As AttributeType
        Get
            Return Me.inventoryField
        End Get
        Set
            Me.inventoryField = value
            Me.RaisePropertyChanged("inventory")
        End Set
    End Property
    
    Public Property workdesk() As AttributeType
        Get
            Return Me.workdeskField
        End Get
        Set
            Me.workdeskField = value
            Me.RaisePropertyChanged("workdesk")
        End Set
    End Property
    
    Public Property budgetmgt() As AttributeType
        Get
            Return Me.budgetmgtField
        End Get
        Set
            Me.budgetmgtField = value
            Me.RaisePropertyChanged("budgetmgt")
        End Set
    End Property
    
    Public Property timemgt() As AttributeType
        Get
            Return Me.timemgtField
        End Get
        Set
            Me.timemgtField = value
            Me.RaisePropertyChanged("timemgt")
        End Set
    End Property
    
    Public Property custservice() As AttributeType
        Get
            Return Me.custserviceField
        End Get
        Set
            Me.custserviceField = value
            Me.RaisePropertyChanged("custservice")
        End Set
    End Property
    
    Public Property leavemgt() As AttributeType
        Get
            Return Me.leavemgtField
        End Get
        Set
            Me.leavemgtField = value
            Me.RaisePropertyChanged("leavemgt")
        End Set
    End Property
    
    Public Property ap() As AttributeType
        Get
            Return Me.apField
        End Get
        Set
            Me.apField = value
            Me.RaisePropertyChanged("ap")
        End Set
    End Property
    
    ''' <summary>
    ''' Bracketed for the same reason as [property]: global is a keyword, and the notification
    ''' string again uses the plain name.
    ''' </summary>
    Public Property [global]() As AttributeType
        Get
            Return Me.globalField
        End Get
        Set
            Me.globalField = value
            Me.RaisePropertyChanged("global")
        End Set
    End Property
    
    Public Property projmgt() As AttributeType
        Get
            Return Me.projmgtField
        End Get
        Set
            Me.projmgtField = value
            Me.RaisePropertyChanged("projmgt")
        End Set
    End Property
    
    Public Property pm() As AttributeType
        Get
            Return Me.pmField
        End Get
        Set
            Me.pmField = value
            Me.RaisePropertyChanged("pm")
        End Set
    End Property
    
    Public Property spacemgt() As AttributeType
        Get
            Return Me.spacemgtField
        End Get
        Set
            Me.spacemgtField = value
            Me.RaisePropertyChanged("spacemgt")
        End Set
    End Property
    
    Public Property title() As AttributeType
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
            Me.RaisePropertyChanged("title")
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
    
    ''' <summary>
    ''' editDate and editClerk appear in each attributes class here with the same AttributeType
    ''' shape, so code that reads them can handle all three classes alike.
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
    
    Public Property utility() As AttributeType
        Get
            Return Me.utilityField
        End Get
        Set
            Me.utilityField = value
            Me.RaisePropertyChanged("utility")
        End Set
    End Property
    
    Public Property lease() As AttributeType
        Get
            Return Me.leaseField
        End Get
        Set
            Me.leaseField = value
            Me.RaisePropertyChanged("lease")
        End Set
    End Property
    
    Public Property fca() As AttributeType
        Get
            Return Me.fcaField
        End Get
        Set
            Me.fcaField = value
            Me.RaisePropertyChanged("fca")
        End Set
    End Property
    
    Public Property estimate() As AttributeType
        Get
            Return Me.estimateField
        End Get
        Set
            Me.estimateField = value
            Me.RaisePropertyChanged("estimate")
        End Set
    End Property
    
    Public Property kac() As AttributeType
        Get
            Return Me.kacField
        End Get
        Set
            Me.kacField = value
            Me.RaisePropertyChanged("kac")
        End Set
    End Property
    
    Public Property ehs() As AttributeType
        Get
            Return Me.ehsField
        End Get
        Set
            Me.ehsField = value
            Me.RaisePropertyChanged("ehs")
        End Set
    End Property
    
    Public Property flag() As AttributeType
        Get
            Return Me.flagField
        End Get
        Set
            Me.flagField = value
            Me.RaisePropertyChanged("flag")
        End Set
    End Property
    
    Public Property green() As AttributeType
        Get
            Return Me.greenField
        End Get
        Set
            Me.greenField = value
            Me.RaisePropertyChanged("green")
        End Set
    End Property
    
    Public Property mp() As AttributeType
        Get
            Return Me.mpField
        End Get
        Set
            Me.mpField = value
            Me.RaisePropertyChanged("mp")
        End Set
    End Property
    
    Public Property aimport() As AttributeType
        Get
            Return Me.aimportField
        End Get
        Set
            Me.aimportField = value
            Me.RaisePropertyChanged("aimport")
        End Set
    End Property
    
    Public Property farm() As AttributeType
        Get
            Return Me.farmField
        End Get
        Set
            Me.farmField = value
            Me.RaisePropertyChanged("farm")
        End Set
    End Property
    
    Public Property cp() As AttributeType
        Get
            Return Me.cpField
        End Get
        Set
            Me.cpField = value
            Me.RaisePropertyChanged("cp")
        End Set
    End Property
    
    Public Property um() As AttributeType
        Get
            Return Me.umField
        End Get
        Set
            Me.umField = value
            Me.RaisePropertyChanged("um")
        End Set
    End Property
    
    Public Property pna() As AttributeType
        Get
            Return Me.pnaField
        End Get
        Set
            Me.pnaField = value
            Me.RaisePropertyChanged("pna")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared with Implements, so binding frameworks can subscribe through
    ''' INotifyPropertyChanged. Handlers run synchronously inside the setter, and an exception
    ''' thrown by a handler propagates out of the property assignment that raised it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters work without any subscriber.
    ''' The name string is not checked against real members, so a mistyped name would give listeners
    ''' a property that matches nothing. Protected access lets a derived class raise the event for
    ''' its own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries the two child lists of a report: authorization entries and screen entries. Like the
''' attributes class, its schema type is anonymous and lives in the service namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Arrays rather than lists: after deserialization these are Nothing when the wrapper element
    ''' is absent, and zero-length when the wrapper is present but empty.
    ''' </summary>
    Private aeReportAuthzListField() As AeReportAuthzType
    
    Private aeReportScreenListField() As AeReportScreenType
    
    ''' <summary>
    ''' Serialized as a wrapper element named aeReportAuthzList that holds one aeReportAuthz element
    ''' per array entry. IsNullable:=false means a Nothing entry writes no element instead of a
    ''' nil-marked one. For example, a three-item array whose middle entry is Nothing produces two
    ''' aeReportAuthz children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeReportAuthz", IsNullable:=false)>  _
    Public Property aeReportAuthzList() As AeReportAuthzType()
        Get
            Return Me.aeReportAuthzListField
        End Get
        Set
            ' The setter keeps the caller's array reference. Replacing an element inside that
            ' array raises no event; only assigning a new array does.
            Me.aeReportAuthzListField = value
            Me.RaisePropertyChanged("aeReportAuthzList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper-and-item layout as the authorization list, with each entry written as an
    ''' aeReportScreen element and Nothing entries skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeReportScreen", IsNullable:=false)>  _
    Public Property aeReportScreenList() As AeReportScreenType()
        Get
            Return Me.aeReportScreenListField
        End Get
        Set
            Me.aeReportScreenListField = value
            Me.RaisePropertyChanged("aeReportScreenList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named (not anonymous) schema type for one authorization entry, pairing an attributes object with
''' a details object. Both are reference fields, so either can be Nothing when the element is
''' missing from the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportAuthzType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeReportAuthzTypeAttributes
    
    Private detailsField As AeReportAuthzTypeDetails
    
    ''' <summary>
    ''' Order:=0 and Order:=1 fix attributes before details in the XML. Once any member of a type
    ''' uses Order, XmlSerializer requires Order on every element member, so a property added here
    ''' needs its own distinct Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeReportAuthzTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeReportAuthzTypeDetails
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
''' Attribute values of one authorization entry: its own id, the roleId it refers to, and the edit
''' date and clerk fields shared with the other attribute classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportAuthzTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property id() As AttributeType
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, so it serializes as an empty details element. When deserializing,
''' XmlSerializer ignores any child content of that element instead of storing it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportAuthzTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type for one screen entry, built the same way as AeReportAuthzType, with attributes
''' first and details second.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportScreenType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeReportScreenTypeAttributes
    
    Private detailsField As AeReportScreenTypeDetails
    
    ''' <summary>
    ''' Same ordering rule as the authorization entry: attributes must stay at Order 0 and details
    ''' at Order 1 for the element sequence to match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeReportScreenTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeReportScreenTypeDetails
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
''' Attribute values of one screen entry: id, screenName, six numbered custom slots, and the shared
''' edit date and clerk fields, all as AttributeType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportScreenTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As in the other attribute classes, each field stays Nothing until a setter or the
    ''' deserializer assigns it.
    ''' </summary>
    Private idField As AttributeType
    
    Private screenNameField As AttributeType
    
    Private custom001Field As AttributeType
    
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property id() As AttributeType
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    Public Property screenName() As AttributeType
        Get
            Return Me.screenNameField
        End Get
        Set
            Me.screenNameField = value
            Me.RaisePropertyChanged("screenName")
        End Set
    End Property
    
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty details holder for a screen entry. It serializes as an empty element and discards any
''' content it receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportScreenTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request envelope for the operation. IsWrapped:=false places the findAeReportByKey element
''' directly under the SOAP body with no operation-named wrapper, so this class only carries that
''' one body member into the channel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeReportByKeyRequest
    
    ''' <summary>
    ''' A public field rather than a property, which message contracts accept. The field shares its
    ''' type's name, which Visual Basic allows. The body element is written in the given namespace,
    ''' and Order:=0 places it first among body members.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeReportByKey As findAeReportByKey
    
    ''' <summary>
    ''' The parameterless constructor lets the message formatter create an empty instance. The body
    ''' field stays Nothing until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Me. is required to tell the field apart from the parameter of the same name; without it the
    ''' assignment would write to the parameter.
    ''' </summary>
    Public Sub New(ByVal findAeReportByKey As findAeReportByKey)
        MyBase.New
        Me.findAeReportByKey = findAeReportByKey
    End Sub
End Class

''' <summary>
''' Response envelope. Because it is also unwrapped, the aeReport element sits directly in the SOAP
''' body and is mapped onto the single field below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeReportByKeyResponse
    
    ''' <summary>
    ''' Receives the report returned by the service. It is left Nothing if the body carries no
    ''' element that matches this name and namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeReport As AeReportType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a response be built from an existing report, for example in tests or in a service-side
    ''' implementation of the same contract.
    ''' </summary>
    Public Sub New(ByVal aeReport As AeReportType)
        MyBase.New
        Me.aeReport = aeReport
    End Sub
End Class

''' <summary>
''' WCF proxy for the operation. ClientBase owns the channel and creates it the first time Channel
''' is used. Callers should Close the client when they are done and Abort it once it has faulted,
''' because the channel holds its connection until then.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeReportByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeReportByKeyPortType)
    Implements OnlineForms.MiviRa.findAeReportByKeyPortType
    
    ''' <summary>
    ''' Reads the endpoint for this contract from configuration. ClientBase throws if configuration
    ''' holds no endpoint, or more than one endpoint, for the contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configuration endpoint whose name matches, which is needed when several endpoints
    ''' share the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration endpoint but sends to the given
    ''' address string, which overrides the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but an EndpointAddress object can also carry identity and
    ''' address headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Uses no configuration at all: both binding and address come from code, so nothing in the
    ''' application's config file affects this client.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract method, hidden from IntelliSense by the Advanced
    ''' browsable state. It forwards the whole request envelope unchanged to the channel and returns
    ''' the response envelope.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeReportByKeyPortType_findAeReportByKey(ByVal request As OnlineForms.MiviRa.findAeReportByKeyRequest) As OnlineForms.MiviRa.findAeReportByKeyResponse Implements OnlineForms.MiviRa.findAeReportByKeyPortType.findAeReportByKey
        Return MyBase.Channel.findAeReportByKey(request)
    End Function
    
    ''' <summary>
    ''' Convenience wrapper that hides the envelopes. The parameter carries a trailing 1 because,
    ''' inside a Visual Basic function, the function's own name already refers to its return value.
    ''' </summary>
    Public Function findAeReportByKey(ByVal findAeReportByKey1 As findAeReportByKey) As AeReportType
        ' The envelope is created empty and then filled. Its single body member is the only thing
        ' sent, so no other setup is needed.
        Dim inValue As OnlineForms.MiviRa.findAeReportByKeyRequest = New OnlineForms.MiviRa.findAeReportByKeyRequest()
        inValue.findAeReportByKey = findAeReportByKey1
        ' The cast sends the call to the interface member, which this class exposes under the
        ' longer MiviRa_ name. Calling findAeReportByKey by name on Me would resolve to this
        ' class's own public overloads instead. Option Strict requires the conversion to be
        ' written out.
        Dim retVal As OnlineForms.MiviRa.findAeReportByKeyResponse = CType(Me,OnlineForms.MiviRa.findAeReportByKeyPortType).findAeReportByKey(inValue)
        ' Returns only the report. If the response body had no aeReport element, this returns
        ' Nothing rather than throwing.
        Return retVal.aeReport
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation. It returns the channel's Task of
    ''' the response envelope without waiting on it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeReportByKeyPortType_findAeReportByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeReportByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeReportByKeyResponse) Implements OnlineForms.MiviRa.findAeReportByKeyPortType.findAeReportByKeyAsync
        Return MyBase.Channel.findAeReportByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns a Task of the response envelope rather than of
    ''' AeReportType, so callers must read aeReport after awaiting. The parameter can share the
    ''' type's name here because the method is named findAeReportByKeyAsync.
    ''' </summary>
    Public Function findAeReportByKeyAsync(ByVal findAeReportByKey As findAeReportByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeReportByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.findAeReportByKeyRequest = New OnlineForms.MiviRa.findAeReportByKeyRequest()
        inValue.findAeReportByKey = findAeReportByKey
        ' Faults and communication errors are carried by the returned Task and surface when it is
        ' awaited, not when this method returns.
        Return CType(Me,OnlineForms.MiviRa.findAeReportByKeyPortType).findAeReportByKeyAsync(inValue)
    End Function
End Class
