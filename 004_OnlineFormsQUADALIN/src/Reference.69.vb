' Defines XML-serializable data classes for a web-service payload, in groups of a wrapper type
' that holds one attributes object and one details object. XmlSerializer reads and writes the
' wrapper, which emits its two properties as child elements in a fixed order: attributes first,
' then details. The attributes classes hold flat sets of AttributeType values. Each value is
' exposed by a property whose setter stores it and then raises PropertyChanged with the property's
' name, so listeners see every assignment. The details classes here carry no data members, only
' change-notification plumbing, and no state is shared between instances or between classes.
Option Strict On
Option Explicit On



''' <summary>
''' Wrapper for one record. The Order values on its two properties fix the sequence in which the
''' child elements are written and expected when read. Once Order is used on one element member,
''' XmlSerializer requires it on every element member of the class, so a property added here needs
''' its own Order, for example 2. Without one, building the serializer fails. DebuggerStepThrough
''' makes the debugger step over these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeISpcWType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for attributes. It starts as Nothing, so a newly constructed wrapper writes no
    ''' attributes element until one is assigned.
    ''' </summary>
    Private attributesField As AeISpcWTypeAttributes
    
    ''' <summary>
    ''' Backing store for details. Like attributes, it is Nothing until set, and a Nothing value
    ''' produces no details element on output.
    ''' </summary>
    Private detailsField As AeISpcWTypeDetails
    
    ''' <summary>
    ''' Order 0 puts this element ahead of details. Swapping the two Order values changes the XML
    ''' sequence that producers and consumers agree on.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeISpcWTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads the property
            ' inside its PropertyChanged callback sees the new value. With the two lines reversed,
            ' listeners would read the old one.
            Me.attributesField = value
            ' The literal must match the property name exactly, because listeners such as data
            ' bindings match on that string. Renaming the property without changing the literal
            ' makes notifications stop reaching them, with no error. The event fires on every
            ' assignment, even when the same reference is assigned again.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 puts this element after attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeISpcWTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Same store-then-notify sequence as the attributes setter.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' In Visual Basic, RaiseEvent does nothing when no handler is attached. The setters therefore
    ''' work on objects nobody is listening to, such as instances XmlSerializer creates while
    ''' reading.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise notifications for its own properties. Each class in
    ''' the file has its own copy of this helper and its own event, because they share no base class
    ''' beyond Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always Me, and each call creates a new PropertyChangedEventArgs that
        ' carries only the name string.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType:=true tells XmlSerializer that this type has no named schema type of its own. It
''' is described inline under the element that holds it, here the attributes element of AeISpcWType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeISpcWTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One of twelve AttributeType fields. None has an XmlElement attribute, so each is written as
    ''' a child element named after its property, for example warehouse or part. A field left as
    ''' Nothing is omitted from the output.
    ''' </summary>
    Private warehouseField As AttributeType
    
    Private partField As AttributeType
    
    ''' <summary>
    ''' specCd and specAttr are separate values. Setting one leaves the other untouched.
    ''' </summary>
    Private specCdField As AttributeType
    
    Private specAttrField As AttributeType
    
    ''' <summary>
    ''' All usage and stock figures below are held as AttributeType, not as numeric types. Any
    ''' arithmetic on them needs their values extracted first.
    ''' </summary>
    Private whsSohField As AttributeType
    
    Private timesUsedField As AttributeType
    
    Private absUsageField As AttributeType
    
    Private weightedUsageField As AttributeType
    
    Private lastUsageDateField As AttributeType
    
    Private lastUsagePercentField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Each setter stores whatever AttributeType it receives, Nothing included, and raises the
    ''' event afterwards.
    ''' </summary>
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            ' Stores first, then notifies, the order every setter in the file follows.
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    Public Property part() As AttributeType
        Get
            Return Me.partField
        End Get
        Set
            Me.partField = value
            Me.RaisePropertyChanged("part")
        End Set
    End Property
    
    Public Property specCd() As AttributeType
        Get
            Return Me.specCdField
        End Get
        Set
            Me.specCdField = value
            Me.RaisePropertyChanged("specCd")
        End Set
    End Property
    
    Public Property specAttr() As AttributeType
        Get
            Return Me.specAttrField
        End Get
        Set
            Me.specAttrField = value
            Me.RaisePropertyChanged("specAttr")
        End Set
    End Property
    
    Public Property whsSoh() As AttributeType
        Get
            Return Me.whsSohField
        End Get
        Set
            Me.whsSohField = value
            Me.RaisePropertyChanged("whsSoh")
        End Set
    End Property
    
    ''' <summary>
    ''' timesUsed, absUsage and weightedUsage are stored independently. Changing one raises a
    ''' notification only for that property's name.
    ''' </summary>
    Public Property timesUsed() As AttributeType
        Get
            Return Me.timesUsedField
        End Get
        Set
            Me.timesUsedField = value
            Me.RaisePropertyChanged("timesUsed")
        End Set
    End Property
    
    Public Property absUsage() As AttributeType
        Get
            Return Me.absUsageField
        End Get
        Set
            Me.absUsageField = value
            Me.RaisePropertyChanged("absUsage")
        End Set
    End Property
    
    Public Property weightedUsage() As AttributeType
        Get
            Return Me.weightedUsageField
        End Get
        Set
            Me.weightedUsageField = value
            Me.RaisePropertyChanged("weightedUsage")
        End Set
    End Property
    
    ''' <summary>
    ''' The date is held as AttributeType rather than DateTime, so parsing or formatting it falls to
    ''' AttributeType or to the caller.
    ''' </summary>
    Public Property lastUsageDate() As AttributeType
        Get
            Return Me.lastUsageDateField
        End Get
        Set
            Me.lastUsageDateField = value
            Me.RaisePropertyChanged("lastUsageDate")
        End Set
    End Property
    
    ''' <summary>
    ''' The percentage is held as AttributeType as well, so no range such as 0 to 100 is enforced by
    ''' this property.
    ''' </summary>
    Public Property lastUsagePercent() As AttributeType
        Get
            Return Me.lastUsagePercentField
        End Get
        Set
            Me.lastUsagePercentField = value
            Me.RaisePropertyChanged("lastUsagePercent")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk appear in every attributes class in this file, each time with its own
    ''' backing field and notification name.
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
    
    ''' <summary>
    ''' Listeners attach per instance. Replacing the attributes object on a wrapper raises the
    ''' wrapper's "attributes" notification, but handlers attached to the old attributes instance
    ''' stay attached to that old instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data properties, so an assigned instance is written as an empty details element. When
''' read back, XmlSerializer ignores unknown child elements under details by default instead of
''' failing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeISpcWTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The event exists so that this class satisfies INotifyPropertyChanged like its sibling
    ''' classes, even though no setter here raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same two-part wrapper pattern as AeISpcWType. Its Order values of 0 and 1 keep attributes ahead
''' of details.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeIWhsCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned, and omitted from the output while Nothing.
    ''' </summary>
    Private attributesField As AeIWhsCTypeAttributes
    
    Private detailsField As AeIWhsCTypeDetails
    
    ''' <summary>
    ''' Order 0, written first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIWhsCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The name string must match the property name, as in the other wrappers.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1, written after attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIWhsCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Notifies after the store, so handlers see the new details object.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' A separate copy of the helper from the other classes. Changing how one class raises
    ''' notifications does not affect the others.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Inline schema type for the attributes element of AeIWhsCType, for the same reason given for
''' AeISpcWTypeAttributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeIWhsCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One of eleven AttributeType fields. Each becomes a child element named after its property
    ''' when it is not Nothing.
    ''' </summary>
    Private warehouseField As AttributeType
    
    ''' <summary>
    ''' seq is held as AttributeType, so no numeric ordering or uniqueness among records is applied
    ''' here.
    ''' </summary>
    Private seqField As AttributeType
    
    ''' <summary>
    ''' accountType, fundingCode, subCode and subLedger are separate fields. Setting one never
    ''' changes another.
    ''' </summary>
    Private accountTypeField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' startDate and endDate are stored independently, and neither setter reads the other.
    ''' </summary>
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private subLedgerField As AttributeType
    
    ''' <summary>
    ''' lockedDist is an AttributeType like the rest, not a Boolean, so any true or false reading
    ''' depends on its contents.
    ''' </summary>
    Private lockedDistField As AttributeType
    
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter raises "seq". A listener filtering on a different spelling would not see the
    ''' change.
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
    
    Public Property accountType() As AttributeType
        Get
            Return Me.accountTypeField
        End Get
        Set
            Me.accountTypeField = value
            Me.RaisePropertyChanged("accountType")
        End Set
    End Property
    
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
    
    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            Me.RaisePropertyChanged("subLedger")
        End Set
    End Property
    
    ''' <summary>
    ''' The last property of this class. A property added after it needs its own backing field and a
    ''' matching name string in its setter.
    ''' </summary>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attach to this instance alone. Other attributes instances keep separate handler
    ''' lists.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty details counterpart for AeIWhsCType. It is written as an empty element when assigned and
''' left out when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeIWhsCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same wrapper pattern again, pairing AeIWhsESupShopTypeAttributes with AeIWhsESupShopTypeDetails
''' in that element order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeIWhsESupShopType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned.
    ''' </summary>
    Private attributesField As AeIWhsESupShopTypeAttributes
    
    Private detailsField As AeIWhsESupShopTypeDetails
    
    ''' <summary>
    ''' Order 0 keeps attributes first. Any new element member on this class also needs an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIWhsESupShopTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details second.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIWhsESupShopTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Store then notify, as elsewhere.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Inline schema type for the attributes element of AeIWhsESupShopType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeIWhsESupShopTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One of six AttributeType fields. warehouse and shop identify the pairing this object
    ''' carries, alongside date and clerk values.
    ''' </summary>
    Private warehouseField As AttributeType
    
    Private shopField As AttributeType
    
    Private editDateField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    ''' <summary>
    ''' shop is stored as AttributeType, and the setter does not check it against warehouse.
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
    ''' startDate and endDate again have separate setters and separate notifications.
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
    ''' Per-instance event. With no handlers, raising it does nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' No data members, so the details element of AeIWhsESupShopType is written empty whenever an
''' instance is assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeIWhsESupShopTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper for AeIWhsEUdfTypeAttributes and AeIWhsEUdfTypeDetails, serialized as attributes then
''' details.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeIWhsEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store that remains Nothing, and therefore produces no element, until assigned.
    ''' </summary>
    Private attributesField As AeIWhsEUdfTypeAttributes
    
    Private detailsField As AeIWhsEUdfTypeDetails
    
    ''' <summary>
    ''' Order 0, written first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIWhsEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1, written second. Both Order values must stay distinct for the serializer to accept
    ''' the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIWhsEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Raises "details" after the store, matching the property name.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises notifications for this wrapper's own two properties only. Changes inside the
    ''' attributes or details objects raise events on those objects instead.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
