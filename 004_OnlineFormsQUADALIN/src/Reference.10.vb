' Defines the XML-serializable data classes for a web-service exchange that looks up a record by
' key and describes what comes back. findAeJPrjEByKey carries an AeJPrjEKeyType holding a single
' project attribute, plus an optional facade attribute. AeJPrjEType describes a record as an
' attributes element followed by a details element. Its details hold arrays of AeJPrjCType and
' AeJPrjEUdfType entries, each again split into attributes and details. XmlSerializer walks these
' property chains from the outer object inward when it writes or reads them. Every class keeps its
' values in private fields; each setter assigns the value and then raises PropertyChanged with the
' property's own name, and no setter validates or copies what it receives.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeJPrjEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key object sent as the first child element. While it is Nothing, XmlSerializer writes no
    ''' element for it, so the request goes out without a key.
    ''' </summary>
    Private aeJPrjEKeyField As AeJPrjEKeyType
    
    ''' <summary>
    ''' An enum value type, so it can never be Nothing. Whether it reaches the XML depends on
    ''' facadeFieldSpecified, not on this value.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False. Until it is set True, the facade attribute is left out of the XML, even though
    ''' the constructor has already given facadeField a value.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' XmlSerializer needs this parameterless constructor: it runs it before filling in values read
    ''' from incoming XML.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The default is in place before any incoming XML is applied. If a document has no facade
        ' attribute, facade reads back as WORKMGT while facadeSpecified stays False, so check
        ' facadeSpecified rather than the value to tell "absent" from "WORKMGT".
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeJPrjEKey() As AeJPrjEKeyType
        Get
            ' Returns the stored key object itself. Changing its project property raises the key's
            ' own PropertyChanged event, not this one.
            Return Me.aeJPrjEKeyField
        End Get
        Set
            ' The field is assigned before the event is raised so handlers that read aeJPrjEKey
            ' see the new value. No equality check is made, so assigning the same reference again
            ' still raises the event.
            Me.aeJPrjEKeyField = value
            Me.RaisePropertyChanged("aeJPrjEKey")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Returns the stored enum even when facadeSpecified is False. A nonzero-looking value
            ' here does not mean the attribute was present in XML.
            Return Me.facadeField
        End Get
        Set
            ' Setting facade does not set facadeSpecified. A caller who wants the attribute
            ' emitted must set both, in either order.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. XmlSerializer pairs it with facade by the
            ' "Specified" name suffix and consults it when writing, and it sets it True when
            ' reading a document that carries the attribute.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Renaming either facade or this property breaks the name pairing: XmlSerializer would
            ' then stop treating the attribute as optional.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' In Visual Basic, RaiseEvent with no subscribers does nothing, so RaisePropertyChanged needs
    ''' no null check on this event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so only this class and derived classes can raise the event. The name passed must
    ''' match the property name exactly, because listeners compare against that string.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built on every call, with Me as the sender, so a
        ' handler attached to several objects can tell which one changed.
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
    ''' Serialized as the XML attribute project on the key element. When the field is Nothing,
    ''' XmlSerializer omits the attribute entirely.
    ''' </summary>
    Private projectField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property project() As String
        Get
            ' Returns the string as stored; no trimming or case change is applied on the way in or
            ' out.
            Return Me.projectField
        End Get
        Set
            ' Any string, including Nothing, is accepted. The event fires afterwards so listeners
            ' read the updated project.
            Me.projectField = value
            Me.RaisePropertyChanged("project")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event and raiser rather than sharing a base class, so
    ''' subscribing to a parent object does not deliver changes from its children.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised synchronously on the caller's thread; a handler that throws will surface the
        ' exception to whoever set the property.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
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
    ''' First child element of the record. The Order values on both properties fix attributes before
    ''' details in the XML.
    ''' </summary>
    Private attributesField As AeJPrjETypeAttributes
    
    ''' <summary>
    ''' Second child element. Because Order is used on one element of this class, XmlSerializer
    ''' requires it on every element here; adding a new element property without an Order value
    ''' makes the serializer fail when it builds its mapping for the type.
    ''' </summary>
    Private detailsField As AeJPrjETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjETypeAttributes
        Get
            ' Returns the nested object by reference, so edits made through it change this record
            ' directly.
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole attributes object raises "attributes" here. Edits to individual
            ' fields inside it raise events only on that inner object.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjETypeDetails
        Get
            ' Nothing here means no details element is written, which is different from an empty
            ' details element carrying empty lists.
            Return Me.detailsField
        End Get
        Set
            ' The assignment keeps the caller's instance; later changes the caller makes to it
            ' show up in this record.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners need to subscribe here and on the nested attributes and details objects separately
    ''' to see every change.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The property name strings used by this class are "attributes" and "details", matching
        ' the public property names.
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
    ''' None of these fields carries an XML mapping attribute, so each is written as a child element
    ''' named after its property, and any field left as Nothing is omitted from the output.
    ''' </summary>
    Private projectField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private prjTypeField As AttributeType
    
    Private estimatorField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' The date fields are held as AttributeType like every other field here, so this class
    ''' performs no date parsing or formatting of its own.
    ''' </summary>
    Private prjDateField As AttributeType
    
    Private efrDateField As AttributeType
    
    Private etoDateField As AttributeType
    
    Private afrDateField As AttributeType
    
    Private atoDateField As AttributeType
    
    Private sfrDateField As AttributeType
    
    Private stoDateField As AttributeType
    
    ''' <summary>
    ''' Like the other fields, the budget amount has no numeric type in this class; any number it
    ''' carries lives inside the AttributeType object.
    ''' </summary>
    Private budgetField As AttributeType
    
    Private shopField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private projectRefField As AttributeType
    
    ''' <summary>
    ''' Kept as-is under its name; what it holds is defined by AttributeType and the service, not by
    ''' this class.
    ''' </summary>
    Private enforceDistYnField As AttributeType
    
    Private enforceContractsField As AttributeType
    
    Private projectGroupField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private longDescField As AttributeType
    
    ''' <summary>
    ''' Last field declared. Without Order attributes in this class, elements follow the property
    ''' order XmlSerializer reflects, so reordering these declarations can change the element order
    ''' written.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    '''<remarks/>
    Public Property project() As AttributeType
        Get
            ' Every getter in this class returns its stored AttributeType reference directly, so
            ' callers share it with the record.
            Return Me.projectField
        End Get
        Set
            Me.projectField = value
            ' Each setter passes the literal name of its own property. When adding a field, copy
            ' this pattern and update the string, or listeners will be told the wrong property
            ' changed.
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
            ' Returns whatever AttributeType object was last assigned or read from XML, or Nothing
            ' when the element was absent.
            Return Me.prjDateField
        End Get
        Set
            ' No check ties this date to the other dates in the class; any combination of values
            ' is stored as given.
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
            ' Assigning Nothing clears the budget and removes its element from later output; the
            ' event still fires with "budget".
            Me.budgetField = value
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
            ' A plain reference swap followed by the event, like every other setter here.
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
            ' editDate is set only through this setter or by deserialization; nothing in this
            ' class updates it automatically when other fields change.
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
            ' After this assignment, listeners are told "linkTranxNum" changed.
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised once per setter call, so setting several fields in a row produces one event per
    ''' field.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same raiser pattern as the other classes, so each instance notifies only its own
        ' listeners.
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
    ''' Serialized as a wrapper element named aeJPrjCList whose children are aeJPrjC elements. While
    ''' the array is Nothing, no wrapper element is written.
    ''' </summary>
    Private aeJPrjCListField() As AeJPrjCType
    
    ''' <summary>
    ''' Items are written as aeJPrjEUdf elements inside an aeJPrjEUdfList wrapper. IsNullable False
    ''' means Nothing entries in the array get no xsi:nil placeholder.
    ''' </summary>
    Private aeJPrjEUdfListField() As AeJPrjEUdfType
    
    ''' <summary>
    ''' Holds AeJPrjOffsetType entries, written as aeJPrjOffset items inside an aeJPrjOffsetList
    ''' wrapper.
    ''' </summary>
    Private aeJPrjOffsetListField() As AeJPrjOffsetType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjC", IsNullable:=false)>  _
    Public Property aeJPrjCList() As AeJPrjCType()
        Get
            ' Returns the array itself. Replacing one of its elements in place raises no event,
            ' because only the setter raises one.
            Return Me.aeJPrjCListField
        End Get
        Set
            ' Stores the caller's array instance without copying it. To notify listeners after
            ' editing entries, assign a new array.
            Me.aeJPrjCListField = value
            Me.RaisePropertyChanged("aeJPrjCList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjEUdf", IsNullable:=false)>  _
    Public Property aeJPrjEUdfList() As AeJPrjEUdfType()
        Get
            Return Me.aeJPrjEUdfListField
        End Get
        Set
            ' Setting an empty array and setting Nothing serialize differently: the first writes
            ' an empty wrapper element, the second writes none.
            Me.aeJPrjEUdfListField = value
            Me.RaisePropertyChanged("aeJPrjEUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjOffset", IsNullable:=false)>  _
    Public Property aeJPrjOffsetList() As AeJPrjOffsetType()
        Get
            ' A record read from XML without an offset list leaves this as Nothing, so callers
            ' should check before indexing or looping.
            Return Me.aeJPrjOffsetListField
        End Get
        Set
            ' Assigning raises "aeJPrjOffsetList" even if the same array is assigned again.
            Me.aeJPrjOffsetListField = value
            Me.RaisePropertyChanged("aeJPrjOffsetList")
        End Set
    End Property
    
    ''' <summary>
    ''' Changes inside the nested entries are not relayed through this event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event is raised synchronously before the setter returns.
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
    ''' Same two-part shape as AeJPrjEType, and again fixed in the XML as attributes first.
    ''' </summary>
    Private attributesField As AeJPrjCTypeAttributes
    
    ''' <summary>
    ''' Second element; its type declares no data properties, so a serialized details element here
    ''' has no child content.
    ''' </summary>
    Private detailsField As AeJPrjCTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjCTypeAttributes
        Get
            ' Returns the nested attributes object shared with the caller.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Fires only when the whole attributes object is replaced.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjCTypeDetails
        Get
            ' Nothing means the details element is left out for this entry.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Raised after the store, so handlers see the new details object.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Subscribers must attach to each AeJPrjCType in the list individually; the containing details
    ''' object does not forward these events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Uses the same name-string convention as the other raisers in this code.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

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
    ''' As in AeJPrjETypeAttributes, each field becomes a child element named after its property and
    ''' is omitted while Nothing.
    ''' </summary>
    Private projectField As AttributeType
    
    ''' <summary>
    ''' seq and precedence are stored as AttributeType, so this class does no sorting or ordering by
    ''' them.
    ''' </summary>
    Private seqField As AttributeType
    
    Private precedenceField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' subPercent and subAmount are stored independently; this class does not check them against
    ''' each other or against any total.
    ''' </summary>
    Private subPercentField As AttributeType
    
    Private subAmountField As AttributeType
    
    Private fixedActualField As AttributeType
    
    Private chargedAmountField As AttributeType
    
    ''' <summary>
    ''' af1 through af12 are twelve parallel fields with identical handling; adding a thirteenth
    ''' means adding a field, a property and a matching event name string.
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
    ''' The start and expire dates are not compared here; any pair is accepted.
    ''' </summary>
    Private expireDateField As AttributeType
    
    Private startDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    ''' <summary>
    ''' The amount fields are kept as AttributeType objects; no arithmetic happens in this class.
    ''' </summary>
    Private encumberedAmtField As AttributeType
    
    Private billedAmtField As AttributeType
    
    Private creditAmountField As AttributeType
    
    Private encCreditAmountField As AttributeType
    
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' editClerk, like editDate, changes only through its setter or through deserialization.
    ''' </summary>
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property project() As AttributeType
        Get
            ' All getters in this class return stored references without computing anything.
            Return Me.projectField
        End Get
        Set
            Me.projectField = value
            Me.RaisePropertyChanged("project")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            ' Returns Nothing when the seq element was missing from the XML that filled this
            ' object.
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
            ' Each setter in this class follows the same order: store the value, then raise the
            ' event with the property's name.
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
            ' The name string passed here is "af1"; each af property passes its own numbered name,
            ' which must stay in step with the property name.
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
            ' Highest-numbered af property; the event string follows the same numbered pattern.
            Me.RaisePropertyChanged("af12")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            ' Storing an expire date earlier than startDate is not prevented here.
            Me.expireDateField = value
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
            ' Stored and raised like every other field; the class attaches no behaviour to this
            ' value.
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
            ' creditAmount and encCreditAmount are separate fields with separate event names, so
            ' changing one never signals the other.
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
            ' Last setter in this class; its event names the "editClerk" property.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' One event per instance, raised by every setter above.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always the instance whose property changed.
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
    ''' This class declares no data fields or properties, so it serializes as an empty element and
    ''' raises no events from its own members.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Available to derived classes even though this class has no setters that call it.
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
Partial Public Class AeJPrjEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same attributes-then-details layout as the other record types, with Order values fixing the
    ''' element sequence.
    ''' </summary>
    Private attributesField As AeJPrjEUdfTypeAttributes
    
    ''' <summary>
    ''' The details type is declared outside this document; this class only holds and exposes its
    ''' reference.
    ''' </summary>
    Private detailsField As AeJPrjEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjEUdfTypeAttributes
        Get
            ' Returns the attributes object by reference, so edits made through it affect this
            ' entry.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The event carries "attributes", matching the property name.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjEUdfTypeDetails
        Get
            ' Nothing when the incoming XML had no details element for this entry.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The notification comes after the assignment so listeners read the new value.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' As in the other classes, listeners attach per instance; array containers do not forward
    ''' these events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Builds fresh event arguments on each call and passes Me as the sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
