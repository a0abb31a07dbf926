' Defines a tree of XML-serializable classes that carry nested record data for web-service
' messages. AeIWhsETypeDetails holds five arrays of child records. Record types such as
' AeIInvWType pair an attributes object with a details object, and the details objects may hold
' further lists that end in AeIPartDistType and AeISpcWType. XmlSerializer reads and writes the
' tree through the public properties, using the attributes on each class and member to choose
' element names, order and namespace. Every property setter stores the new reference and then
' calls its class's own RaisePropertyChanged, so listeners see each whole-value replacement. No
' class validates its values or shares state beyond the object references a caller assigns.
Imports System.ServiceModel


''' <summary>
''' AnonymousType:=true makes the serializer treat this class as an inline schema type with no name
''' of its own, matched through its enclosing element rather than by type name. The namespace string
''' must match the service's messages exactly, or elements go unrecognised when read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIWhsETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the array reference exactly as assigned through aeIInvWList. Nothing means the list is
    ''' absent, and the serializer then writes no wrapper element for it.
    ''' </summary>
    Private aeIInvWListField() As AeIInvWType
    
    ''' <summary>
    ''' Backing store for aeIWhsCList. The class never copies or clones the array, so a caller that
    ''' keeps a reference can change its elements without raising any notification.
    ''' </summary>
    Private aeIWhsCListField() As AeIWhsCType
    
    ''' <summary>
    ''' Left as Nothing until a caller or the deserializer assigns a value, so readers must test it
    ''' before looping.
    ''' </summary>
    Private aeIWhsESupShopListField() As AeIWhsESupShopType
    
    ''' <summary>
    ''' Backing store for aeIWhsEUdfList, with the same reference-only storage as the other list
    ''' fields.
    ''' </summary>
    Private aeIWhsEUdfListField() As AeIWhsEUdfType
    
    ''' <summary>
    ''' Backing store for aeIWhsSecurityList. An empty array and Nothing are different states here,
    ''' and this class does not turn one into the other.
    ''' </summary>
    Private aeIWhsSecurityListField() As AeIWhsSecurityType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIInvW", IsNullable:=false)>  _
    Public Property aeIInvWList() As AeIInvWType()
        Get
            ' Returns the live array, not a copy, so edits made through the returned reference
            ' change this object's data directly.
            Return Me.aeIInvWListField
        End Get
        Set
            ' Stores the reference with no equality check, so assigning the same array again still
            ' raises a notification. When reading a message, the serializer builds the whole array
            ' before it assigns it here.
            Me.aeIInvWListField = value
            ' The literal must match the property name exactly. Data bindings filter events on
            ' this string, so renaming the property without changing it leaves them stale.
            Me.RaisePropertyChanged("aeIInvWList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsC", IsNullable:=false)>  _
    Public Property aeIWhsCList() As AeIWhsCType()
        Get
            ' Because XmlArrayItem names each item aeIWhsC, each array element appears in the XML
            ' as its own child element inside the list's wrapper element.
            Return Me.aeIWhsCListField
        End Get
        Set
            ' Replacing the array here is the only change this class reports. Setting an item
            ' inside it, for example aeIWhsCList(0), raises nothing.
            Me.aeIWhsCListField = value
            Me.RaisePropertyChanged("aeIWhsCList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsESupShop", IsNullable:=false)>  _
    Public Property aeIWhsESupShopList() As AeIWhsESupShopType()
        Get
            ' IsNullable:=false on the item means a Nothing entry in this array is not written as
            ' an xsi:nil element.
            Return Me.aeIWhsESupShopListField
        End Get
        Set
            ' No length or content check is made, so a zero-length array is kept as given.
            Me.aeIWhsESupShopListField = value
            Me.RaisePropertyChanged("aeIWhsESupShopList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsEUdf", IsNullable:=false)>  _
    Public Property aeIWhsEUdfList() As AeIWhsEUdfType()
        Get
            ' Returns Nothing when the incoming message had no element for this list.
            Return Me.aeIWhsEUdfListField
        End Get
        Set
            ' Assignment order among the five list properties does not matter, because each setter
            ' touches only its own field.
            Me.aeIWhsEUdfListField = value
            Me.RaisePropertyChanged("aeIWhsEUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsSecurity", IsNullable:=false)>  _
    Public Property aeIWhsSecurityList() As AeIWhsSecurityType()
        Get
            ' Element order in the array is kept as it is on the wire, since the property exposes
            ' the array unchanged.
            Return Me.aeIWhsSecurityListField
        End Get
        Set
            Me.aeIWhsSecurityListField = value
            Me.RaisePropertyChanged("aeIWhsSecurityList")
        End Set
    End Property
    
    ''' <summary>
    ''' For this event, Visual Basic creates a hidden delegate field named PropertyChangedEvent,
    ''' which RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Tells subscribers that the named property was replaced. It is Protected, so only this class
    ''' or a subclass can raise the event, and the name is passed on without any check.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the delegate to a local first, so a handler removed on another thread between the
        ' test and the call cannot leave a Nothing delegate to invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' On a newly created object nobody has subscribed yet, so the delegate is Nothing and the
        ' call does nothing.
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers run synchronously on the caller's thread, so an exception thrown by any
            ' handler comes out of the property setter that triggered it.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIInvWType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record's attribute values. This member is written first because its property
    ''' carries Order:=0.
    ''' </summary>
    Private attributesField As AeIInvWTypeAttributes
    
    ''' <summary>
    ''' Holds the record's nested lists, written after attributes because its property carries
    ''' Order:=1.
    ''' </summary>
    Private detailsField As AeIInvWTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIInvWTypeAttributes
        Get
            ' Order:=0 here and Order:=1 on details fix the element sequence. XmlSerializer
            ' requires that once any serialized member of a class has an Order, all of them do, so
            ' a property added to this class needs one as well.
            Return Me.attributesField
        End Get
        Set
            ' Replaces the whole attributes object. Changes made later inside that object raise
            ' its own PropertyChanged, not this one.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIInvWTypeDetails
        Get
            ' Returns Nothing when the incoming record had no details child, so code that walks
            ' into its lists must test first.
            Return Me.detailsField
        End Get
        Set
            ' The same details instance could be assigned to two records, and both would then
            ' share it, because only the reference is stored.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event rather than sharing a base class, so subscribing to a
    ''' parent does not report changes made in its children.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Reading the hidden backing field once keeps the null test and the invocation on the same
        ' delegate instance.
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
Public Class AeIInvWTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field holds one AttributeType value that this class never inspects. The properties have
    ''' no XmlElement attribute, so each element name on the wire is the property name, for example
    ''' part.
    ''' </summary>
    Private partField As AttributeType
    
    Private warehouseField As AttributeType
    
    Private specCdFlagField As AttributeType
    
    Private markUpField As AttributeType
    
    Private markupFundingCodeField As AttributeType
    
    Private whseCostField As AttributeType
    
    Private markupSubCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    '''<remarks/>
    Public Property part() As AttributeType
        Get
            ' Returns the stored AttributeType for part unchanged, with no parsing or conversion.
            Return Me.partField
        End Get
        Set
            ' The raised name equals the XML element name here, but only because both come from
            ' the property name.
            Me.partField = value
            Me.RaisePropertyChanged("part")
        End Set
    End Property
    
    '''<remarks/>
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    '''<remarks/>
    Public Property specCdFlag() As AttributeType
        Get
            ' specCdFlag holds an AttributeType like its siblings, so no Boolean conversion
            ' happens in this class.
            Return Me.specCdFlagField
        End Get
        Set
            Me.specCdFlagField = value
            Me.RaisePropertyChanged("specCdFlag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markUp() As AttributeType
        Get
            ' markUp is stored as AttributeType, so no numeric range or rounding is enforced here.
            Return Me.markUpField
        End Get
        Set
            Me.markUpField = value
            Me.RaisePropertyChanged("markUp")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markupFundingCode() As AttributeType
        Get
            Return Me.markupFundingCodeField
        End Get
        Set
            Me.markupFundingCodeField = value
            Me.RaisePropertyChanged("markupFundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property whseCost() As AttributeType
        Get
            ' The cost value also arrives as AttributeType, so any numeric checks belong to the
            ' code that reads it.
            Return Me.whseCostField
        End Get
        Set
            Me.whseCostField = value
            Me.RaisePropertyChanged("whseCost")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markupSubCode() As AttributeType
        Get
            Return Me.markupSubCodeField
        End Get
        Set
            Me.markupSubCodeField = value
            Me.RaisePropertyChanged("markupSubCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            ' editDate is typed as AttributeType rather than a date, so the caller does any
            ' parsing or formatting.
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
            ' editClerk is returned as stored, and Nothing is a valid result when the element was
            ' missing.
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property linkTranxNum() As AttributeType
        Get
            ' linkTranxNum is kept as given, and no link to any other record is checked here.
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    ''' <summary>
    ''' Subscribers to this event hear only about property replacements on this attributes object.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIInvWTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A part record can carry several distribution entries. The array holds them in message order.
    ''' </summary>
    Private aeIPartDistListField() As AeIPartDistType
    
    ''' <summary>
    ''' The second nested list of a part record, stored and exposed by reference just like
    ''' aeIPartDistList.
    ''' </summary>
    Private aeISpcWListField() As AeISpcWType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPartDist", IsNullable:=false)>  _
    Public Property aeIPartDistList() As AeIPartDistType()
        Get
            ' Returns the live array of distribution records, or Nothing when the details element
            ' had no such list.
            Return Me.aeIPartDistListField
        End Get
        Set
            ' Replacing this array does not notify the parent AeIInvWType, which raises events
            ' only when its own details reference changes.
            Me.aeIPartDistListField = value
            Me.RaisePropertyChanged("aeIPartDistList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeISpcW", IsNullable:=false)>  _
    Public Property aeISpcWList() As AeISpcWType()
        Get
            ' Items are named aeISpcW inside the list wrapper because of XmlArrayItem, so code
            ' that writes matching XML must use that child name.
            Return Me.aeISpcWListField
        End Get
        Set
            ' A zero-length array is stored as given, and it differs from Nothing when the object
            ' is checked after deserialization.
            Me.aeISpcWListField = value
            Me.RaisePropertyChanged("aeISpcWList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPartDistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the distribution record's attribute values, serialized first because of Order:=0.
    ''' </summary>
    Private attributesField As AeIPartDistTypeAttributes
    
    ''' <summary>
    ''' Always a reference to an AeIPartDistTypeDetails, which has no data members, so on the wire
    ''' this element can only be empty.
    ''' </summary>
    Private detailsField As AeIPartDistTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPartDistTypeAttributes
        Get
            ' The same Order rule applies as on AeIInvWType: any new serialized member here needs
            ' an Order value after 1.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPartDistTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' An empty details element in a message still creates an instance, while a missing one
            ' leaves this field Nothing.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
Public Class AeIPartDistTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Property declaration order sets how the members are listed, and the element names come from
    ''' the property names, as in the other attributes classes.
    ''' </summary>
    Private warehouseField As AttributeType
    
    Private partField As AttributeType
    
    Private seqField As AttributeType
    
    Private accountTypeField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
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
    Public Property seq() As AttributeType
        Get
            ' seq is held as AttributeType, so no uniqueness or ordering of sequence values across
            ' the list is checked here.
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property accountType() As AttributeType
        Get
            ' accountType is returned as stored, and this class checks no set of allowed values.
            Return Me.accountTypeField
        End Get
        Set
            Me.accountTypeField = value
            Me.RaisePropertyChanged("accountType")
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
    Public Property startDate() As AttributeType
        Get
            ' startDate and endDate are stored separately with no check between them, so an
            ' endDate earlier than startDate is kept as given.
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property endDate() As AttributeType
        Get
            ' endDate may be Nothing when the element is absent, and this class gives it no
            ' default.
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lockedDist() As AttributeType
        Get
            ' lockedDist is only stored here, and nothing in this class stops other properties
            ' from being changed when it is set.
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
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
    
    ''' <summary>
    ''' The event exists so listeners can bind to each distribution attribute separately.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPartDistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class carries no data members, so it serializes as an empty element. Only the
    ''' change-notification members are present, which gives it the same interface as the other
    ''' record classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' No property calls RaisePropertyChanged in this class, but a subclass could still use it.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeISpcWType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record's attribute values, with Order:=0 placing them before details.
    ''' </summary>
    Private attributesField As AeISpcWTypeAttributes
    
    ''' <summary>
    ''' Holds an AeISpcWTypeDetails, which has no data members, so this element carries no content.
    ''' </summary>
    Private detailsField As AeISpcWTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeISpcWTypeAttributes
        Get
            ' Returns Nothing when the record arrived without an attributes element, so fields
            ' must not be read from it without a test.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeISpcWTypeDetails
        Get
            ' Returns the details object, or Nothing when the element was missing from the
            ' message.
            Return Me.detailsField
        End Get
        Set
            ' Storing Nothing here is allowed, and the details element is then left out when the
            ' record is written.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
Public Class AeISpcWTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Twelve AttributeType fields, each written under its property's name in declaration order.
    ''' </summary>
    Private warehouseField As AttributeType
    
    Private partField As AttributeType
    
    Private specCdField As AttributeType
    
    Private specAttrField As AttributeType
    
    Private whsSohField As AttributeType
    
    Private timesUsedField As AttributeType
    
    Private absUsageField As AttributeType
    
    Private weightedUsageField As AttributeType
    
    Private lastUsageDateField As AttributeType
    
    Private lastUsagePercentField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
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
    Public Property specCd() As AttributeType
        Get
            Return Me.specCdField
        End Get
        Set
            Me.specCdField = value
            Me.RaisePropertyChanged("specCd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property specAttr() As AttributeType
        Get
            Return Me.specAttrField
        End Get
        Set
            Me.specAttrField = value
            Me.RaisePropertyChanged("specAttr")
        End Set
    End Property
    
    '''<remarks/>
    Public Property whsSoh() As AttributeType
        Get
            ' whsSoh is returned as stored, and no quantity check or conversion is made.
            Return Me.whsSohField
        End Get
        Set
            Me.whsSohField = value
            Me.RaisePropertyChanged("whsSoh")
        End Set
    End Property
    
    '''<remarks/>
    Public Property timesUsed() As AttributeType
        Get
            ' timesUsed is kept as AttributeType, so no counter logic or overflow handling exists
            ' here.
            Return Me.timesUsedField
        End Get
        Set
            Me.timesUsedField = value
            Me.RaisePropertyChanged("timesUsed")
        End Set
    End Property
    
    '''<remarks/>
    Public Property absUsage() As AttributeType
        Get
            Return Me.absUsageField
        End Get
        Set
            Me.absUsageField = value
            Me.RaisePropertyChanged("absUsage")
        End Set
    End Property
    
    '''<remarks/>
    Public Property weightedUsage() As AttributeType
        Get
            ' weightedUsage is a stored value only. This class computes no weighting from absUsage
            ' or timesUsed.
            Return Me.weightedUsageField
        End Get
        Set
            Me.weightedUsageField = value
            Me.RaisePropertyChanged("weightedUsage")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastUsageDate() As AttributeType
        Get
            Return Me.lastUsageDateField
        End Get
        Set
            Me.lastUsageDateField = value
            Me.RaisePropertyChanged("lastUsageDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastUsagePercent() As AttributeType
        Get
            ' lastUsagePercent is stored with no range check, so a value outside 0 to 100 is kept
            ' as given.
            Return Me.lastUsagePercentField
        End Get
        Set
            Me.lastUsagePercentField = value
            Me.RaisePropertyChanged("lastUsagePercent")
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
    ''' Listeners see one event for each replaced attribute.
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
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeISpcWTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like AeIPartDistTypeDetails, this class has only event plumbing and no data, so its XML
    ''' element is always empty.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Reading the snapshot first means a handler removed on another thread cannot cause a null
        ' call.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIWhsCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attribute values for one entry of AeIWhsETypeDetails.aeIWhsCList, serialized first
    ''' through Order:=0.
    ''' </summary>
    Private attributesField As AeIWhsCTypeAttributes
    
    ''' <summary>
    ''' Holds the nested details for the same entry, serialized after attributes through Order:=1.
    ''' </summary>
    Private detailsField As AeIWhsCTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIWhsCTypeAttributes
        Get
            ' Returns the live attributes object, so changes made through it are not reported by
            ' this record's event.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIWhsCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Replacing the details reference raises a notification named details, which listeners
            ' compare against the property name.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers receive this record as the sender, so one handler can serve many records by
            ' checking which object raised the event.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
