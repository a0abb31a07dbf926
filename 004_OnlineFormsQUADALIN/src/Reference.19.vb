' These classes form an XML-serializable object tree. AeLShpETypeDetails holds nine arrays of
' entries. Each entry shown (AeLShpAType, AeLShpAccountsType, AeLShpCType, AeLShpDType) pairs an
' attributes object with a details object, and the attributes objects carry AttributeType values.
' XmlSerializer builds and reads the tree through the public properties, setting each one as it
' reads elements. Every setter stores the value and then raises PropertyChanged with the
' property's name, so bound listeners see each assignment made during deserialization or by code.
' No setter validates its input, and no two instances share state beyond the references a caller
' hands them.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing arrays for the nine list properties, all Nothing until assigned. A Nothing array
    ''' makes the serializer omit that list's wrapper element entirely, while a zero-length array
    ''' still produces an empty wrapper element, so the two cases stay distinguishable in the
    ''' output.
    ''' </summary>
    Private aeLShpAListField() As AeLShpAType
    
    Private aeLShpAccountsListField() As AeLShpAccountsType
    
    Private aeLShpCListField() As AeLShpCType
    
    Private aeLShpDListField() As AeLShpDType
    
    Private aeLShpEqpListField() As AeLShpEqpType
    
    Private aeLShpEUdfListField() As AeLShpEUdfType
    
    Private aeLShpLListField() As AeLShpLType
    
    Private aeLShpMListField() As AeLShpMType
    
    Private aeLShpXListField() As AeLShpXType
    
    ''' <summary>
    ''' Each array item is written as an element named aeLShpA inside a wrapper element named after
    ''' the property. With IsNullable false, a Nothing entry produces no element instead of an
    ''' xsi:nil placeholder. For example, a three-item array with a Nothing in the middle comes back
    ''' as a two-item array after a round trip, so later indexes shift down by one.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpA", IsNullable:=false)>  _
    Public Property aeLShpAList() As AeLShpAType()
        Get
            ' Returns the stored array reference itself. A caller that replaces an element in it
            ' changes this object's data without any PropertyChanged notification, because only
            ' the setter raises the event.
            Return Me.aeLShpAListField
        End Get
        Set
            ' The value is stored before the event fires, so a handler that reads aeLShpAList
            ' already sees the new array. There is no equality check, so assigning the same array
            ' again still raises the event.
            Me.aeLShpAListField = value
            Me.RaisePropertyChanged("aeLShpAList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper-and-item layout as aeLShpAList, with items named aeLShpAccounts and typed
    ''' AeLShpAccountsType. A Nothing entry is dropped on writing, just as for the A list.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpAccounts", IsNullable:=false)>  _
    Public Property aeLShpAccountsList() As AeLShpAccountsType()
        Get
            Return Me.aeLShpAccountsListField
        End Get
        Set
            Me.aeLShpAccountsListField = value
            Me.RaisePropertyChanged("aeLShpAccountsList")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are named aeLShpC and hold AeLShpCType entries, each with its own attributes and
    ''' details children written in that fixed order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpC", IsNullable:=false)>  _
    Public Property aeLShpCList() As AeLShpCType()
        Get
            Return Me.aeLShpCListField
        End Get
        Set
            Me.aeLShpCListField = value
            Me.RaisePropertyChanged("aeLShpCList")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are named aeLShpD and typed AeLShpDType. As with every list here, reassigning the
    ''' whole array raises the event, but resizing or editing a copy does not touch the stored
    ''' field.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpD", IsNullable:=false)>  _
    Public Property aeLShpDList() As AeLShpDType()
        Get
            Return Me.aeLShpDListField
        End Get
        Set
            Me.aeLShpDListField = value
            Me.RaisePropertyChanged("aeLShpDList")
        End Set
    End Property
    
    ''' <summary>
    ''' The aeLShpEqp list follows the same rules. Its item type AeLShpEqpType is not defined among
    ''' these classes, so its element shape comes from that type's own declaration.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpEqp", IsNullable:=false)>  _
    Public Property aeLShpEqpList() As AeLShpEqpType()
        Get
            Return Me.aeLShpEqpListField
        End Get
        Set
            Me.aeLShpEqpListField = value
            Me.RaisePropertyChanged("aeLShpEqpList")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are named aeLShpEUdf. Setting this property replaces the reference wholesale and
    ''' notifies with the literal name aeLShpEUdfList.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpEUdf", IsNullable:=false)>  _
    Public Property aeLShpEUdfList() As AeLShpEUdfType()
        Get
            Return Me.aeLShpEUdfListField
        End Get
        Set
            Me.aeLShpEUdfListField = value
            Me.RaisePropertyChanged("aeLShpEUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are named aeLShpL. The name passed to RaisePropertyChanged must stay identical to the
    ''' property name, or listeners that filter on PropertyName stop matching after a rename.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpL", IsNullable:=false)>  _
    Public Property aeLShpLList() As AeLShpLType()
        Get
            Return Me.aeLShpLListField
        End Get
        Set
            Me.aeLShpLListField = value
            Me.RaisePropertyChanged("aeLShpLList")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are named aeLShpM, typed AeLShpMType, and follow the same Nothing-entry and wrapper
    ''' rules as the other lists.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpM", IsNullable:=false)>  _
    Public Property aeLShpMList() As AeLShpMType()
        Get
            Return Me.aeLShpMListField
        End Get
        Set
            Me.aeLShpMListField = value
            Me.RaisePropertyChanged("aeLShpMList")
        End Set
    End Property
    
    ''' <summary>
    ''' The last of the nine lists, with items named aeLShpX. No Order value is set on any list
    ''' property, so their element order comes from the serializer's member discovery rather than an
    ''' explicit index.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLShpX", IsNullable:=false)>  _
    Public Property aeLShpXList() As AeLShpXType()
        Get
            Return Me.aeLShpXListField
        End Get
        Set
            Me.aeLShpXListField = value
            Me.RaisePropertyChanged("aeLShpXList")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly. Subscribing through AddHandler combines handlers into
    ''' that single delegate.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied into a local before the test. A subscriber removed on another
        ' thread between the check and the call therefore cannot leave a Nothing to invoke.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Subscribers run synchronously on the thread that ran the setter. If a handler
            ' throws, the exception reaches the setter's caller, but the field already holds the
            ' new value. The sender is this instance and the argument carries only the property
            ' name, so a listener attached to many nodes must use sender to tell them apart.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpAType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The two children of one A entry. Both stay Nothing until set by code or filled from XML, and
    ''' a Nothing child is left out when the entry is written.
    ''' </summary>
    Private attributesField As AeLShpATypeAttributes
    
    Private detailsField As AeLShpATypeDetails
    
    ''' <summary>
    ''' Order 0 here and Order 1 on details make the serializer write the attributes element before
    ''' the details element for every entry of this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLShpATypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes. Changing either index changes the element sequence
    ''' of every serialized AeLShpAType.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLShpATypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is the same snapshot-then-invoke pattern as in AeLShpETypeDetails. Each class keeps its
    ''' own copy because none of them inherits anything beyond Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpATypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Four AttributeType values. Because the properties carry no XmlAttribute marker, each one is
    ''' serialized as a child element named after its property, not as an XML attribute, whatever
    ''' the class name suggests.
    ''' </summary>
    Private shopField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Like every setter in this class, it stores the value and then raises the event with a
    ''' literal name. Setting shop to Nothing is accepted and notified like any other value.
    ''' </summary>
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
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
    ''' editDate is an AttributeType rather than a date, so no parsing, range check or time zone
    ''' handling happens here. Whatever the AttributeType carries passes through as is.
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
    
    ''' <summary>
    ''' editClerk is stored without any check. A listener sees the change only after the field has
    ''' been overwritten.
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpATypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' With no properties of its own, this class has nothing here that raises the event. An empty
    ''' instance serializes as an empty details element, which differs in the output from a Nothing
    ''' details that is omitted entirely.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpAccountsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The children of one accounts entry. Their serialized order is fixed by the Order values on
    ''' the two properties below.
    ''' </summary>
    Private attributesField As AeLShpAccountsTypeAttributes
    
    Private detailsField As AeLShpAccountsTypeDetails
    
    ''' <summary>
    ''' Order 0 writes attributes first. The pair of indexes must stay distinct, since both children
    ''' live in the same entry element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLShpAccountsTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLShpAccountsTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This raise helper fires for attributes and details alike, so a listener sees one
    ''' notification per assignment, even when an assignment leaves the reference unchanged.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpAccountsTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Eleven AttributeType values for one accounts entry, each written as a child element. The
    ''' shop, editDate and editClerk names repeat across the attribute classes, but each class keeps
    ''' its own separate fields.
    ''' </summary>
    Private shopField As AttributeType
    
    Private seqField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private accountTypeField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' startDate and endDate are stored independently, so nothing here enforces that the start
    ''' comes before the end or that either is present.
    ''' </summary>
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    ''' <summary>
    ''' lockedDist is kept as an AttributeType like the other values. Setting it does not lock or
    ''' block any other property in this class.
    ''' </summary>
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    ''' <summary>
    ''' seq is not checked for uniqueness across the entries of the accounts list. Two entries with
    ''' equal seq values are serialized as given.
    ''' </summary>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            Me.RaisePropertyChanged("subLedger")
        End Set
    End Property
    
    Public Property accountType() As AttributeType
        Get
            Return Me.accountTypeField
        End Get
        Set
            Me.accountTypeField = value
            Me.RaisePropertyChanged("accountType")
        End Set
    End Property
    
    ''' <summary>
    ''' fundingCode and subCode are independent values. Setting one does not clear or validate the
    ''' other.
    ''' </summary>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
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
    
    ''' <summary>
    ''' As elsewhere, the delegate is snapshotted before invocation. An object with no subscribers
    ''' simply skips the call, so setters work unchanged when nothing is bound.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpAccountsTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has no data properties, so an instance carries no content when written. Its event
    ''' exists only to satisfy INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The children of one C entry, with the same attributes-then-details pairing as the other
    ''' entry types.
    ''' </summary>
    Private attributesField As AeLShpCTypeAttributes
    
    Private detailsField As AeLShpCTypeDetails
    
    ''' <summary>
    ''' Order 0 puts attributes ahead of details when a C entry is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLShpCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLShpCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each call passes the changed property's name. A listener bound to both attributes and
    ''' details can branch on that name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Eleven AttributeType values for a C entry. Unlike the accounts attributes, this class
    ''' declares startDate and endDate after the edit fields, so their element order differs between
    ''' the two classes.
    ''' </summary>
    Private shopField As AttributeType
    
    Private seqField As AttributeType
    
    Private laborClassField As AttributeType
    
    Private timeTypeField As AttributeType
    
    Private jobClassField As AttributeType
    
    ''' <summary>
    ''' laborRate is an AttributeType, not a number, so no arithmetic, rounding or currency handling
    ''' happens in this class.
    ''' </summary>
    Private laborRateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    ''' <summary>
    ''' lockedYn is stored as given. Nothing here restricts it to two values or makes other setters
    ''' respect it.
    ''' </summary>
    Private lockedYnField As AttributeType
    
    ''' <summary>
    ''' Setting shop on a C entry notifies only this attributes object's listeners, not those of the
    ''' parent entry or the list that holds it.
    ''' </summary>
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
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
    
    Public Property laborClass() As AttributeType
        Get
            Return Me.laborClassField
        End Get
        Set
            Me.laborClassField = value
            Me.RaisePropertyChanged("laborClass")
        End Set
    End Property
    
    Public Property timeType() As AttributeType
        Get
            Return Me.timeTypeField
        End Get
        Set
            Me.timeTypeField = value
            Me.RaisePropertyChanged("timeType")
        End Set
    End Property
    
    Public Property jobClass() As AttributeType
        Get
            Return Me.jobClassField
        End Get
        Set
            Me.jobClassField = value
            Me.RaisePropertyChanged("jobClass")
        End Set
    End Property
    
    Public Property laborRate() As AttributeType
        Get
            Return Me.laborRateField
        End Get
        Set
            Me.laborRateField = value
            Me.RaisePropertyChanged("laborRate")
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
    ''' No relation between startDate and endDate is checked. An end before the start, or only one
    ''' of the two, is accepted and serialized as given.
    ''' </summary>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    Public Property lockedYn() As AttributeType
        Get
            Return Me.lockedYnField
        End Get
        Set
            Me.lockedYnField = value
            Me.RaisePropertyChanged("lockedYn")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This details class is empty like the other details classes. Assigning an empty instance
    ''' instead of Nothing is what makes a details element appear in the output.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The children of one D entry. A Nothing attributes object leaves that entry with no
    ''' attributes element when it is written.
    ''' </summary>
    Private attributesField As AeLShpDTypeAttributes
    
    Private detailsField As AeLShpDTypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 fix attributes before details for D entries, just as for the other entry
    ''' types.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLShpDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLShpDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The local copy of the delegate keeps the invocation stable even if handlers are added or
    ''' removed while it runs.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeLShpDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Eight AttributeType values for a D entry, each serialized as a child element named after its
    ''' property.
    ''' </summary>
    Private shopField As AttributeType
    
    Private shopPersonField As AttributeType
    
    ''' <summary>
    ''' dateFrom and dateTo are held as AttributeType values. The range they describe is neither
    ''' ordered nor checked for overlap with other D entries.
    ''' </summary>
    Private dateFromField As AttributeType
    
    Private dateToField As AttributeType
    
    Private seqField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' linkTranxNum is stored without any lookup, so nothing here confirms that the value it holds
    ''' refers to an existing record.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    ''' <summary>
    ''' shopPerson is independent of shop. Setting one does not change or validate the other.
    ''' </summary>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property dateFrom() As AttributeType
        Get
            Return Me.dateFromField
        End Get
        Set
            Me.dateFromField = value
            Me.RaisePropertyChanged("dateFrom")
        End Set
    End Property
    
    Public Property dateTo() As AttributeType
        Get
            Return Me.dateToField
        End Get
        Set
            Me.dateToField = value
            Me.RaisePropertyChanged("dateTo")
        End Set
    End Property
    
    ''' <summary>
    ''' seq sits between the date and edit fields in this class, which affects only its element
    ''' position, not its value.
    ''' </summary>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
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
    ''' This is the last setter in the class. Like the others, it raises the event even when the new
    ''' value is the same reference as the old one.
    ''' </summary>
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
        ' As in every class here, reading PropertyChangedEvent once and invoking the local copy
        ' avoids a Nothing delegate call if the last subscriber detaches concurrently.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
