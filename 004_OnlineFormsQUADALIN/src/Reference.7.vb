' Defines XML-serializable data classes for a web-service namespace. Three wrapper types each hold
' one attributes object and one details object, which are written as child elements in that order.
' Each attributes class keeps every value in a private field behind a property. The property's
' setter assigns the field and then calls RaisePropertyChanged with the property's own name.
' RaisePropertyChanged is repeated in every class and raises the INotifyPropertyChanged event for
' whoever is subscribed at that moment. No setter validates or compares its input, so every
' assignment notifies listeners, including one that stores the same value again.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeUmLocDistOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field stays Nothing until its property setter runs. The serializer fills these
    ''' values through the public properties, so any code that writes a field directly stores the
    ''' value without raising PropertyChanged.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    Private seqField As AttributeType
    
    Private utilityTypeField As AttributeType
    
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    Private startDateField As AttributeType
    
    Private expireDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads regionCode
            ' back inside its callback already sees the new value. Swapping these two lines would
            ' hand listeners the old value.
            Me.regionCodeField = value
            ' The string must match the property name exactly, because listeners match on
            ' PropertyChangedEventArgs.PropertyName. If the property is renamed and this literal
            ' is not, those listeners stop reacting to the change.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            ' There is no equality check, so assigning the same facId twice raises PropertyChanged
            ' twice. Callers that must avoid redundant notifications have to compare the values
            ' themselves before they assign.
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
            ' seq is accepted as given. Nothing here checks that it is unique among records or
            ' that it lines up with the other key values such as regionCode, facId, bldg and
            ' locId.
            Me.seqField = value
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
            ' This class names its funding properties offsetfundingCode and offsetsubCode. With no
            ' XmlElement name override, the serializer uses these property names as the element
            ' names, so the XML must spell them this way.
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
            ' startDate and expireDate are stored independently. Nothing here checks that
            ' expireDate falls on or after startDate, so any such range rule has to be applied
            ' elsewhere.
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
            ' lockedDist is stored and announced like every other value. Setting it does not block
            ' later changes to the other properties of this object.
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
            ' editClerk is the last property of this type. Like the others, it passes its own name
            ' to RaisePropertyChanged, so every property change carries its own name and no change
            ' is reported under an empty or shared name.
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event's hidden backing delegate is copied into a local variable first. A subscriber
        ' removed on another thread between the null test and the call therefore cannot turn the
        ' delegate into Nothing at the moment it is invoked.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Not binds more loosely than Is, so this line reads as Not (handler Is Nothing). The
        ' branch runs only when at least one subscriber exists, and with no subscribers the method
        ' does nothing.
        If (Not (handler) Is Nothing) Then
            ' Handlers run synchronously on the caller's thread, in the order they subscribed, and
            ' Me is the sender. If a handler throws, the exception leaves through the property
            ' setter, and the field keeps the value that was already assigned.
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
        ' AeUmLocDistOffsetTypeDetails declares no data members, so the serializer writes it as an
        ' element with no child content. It still exposes the same notification event and helper
        ' as its sibling types.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' A new PropertyChangedEventArgs is built on each call, so handlers never share one
            ' argument object between two notifications.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeGisBldgType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeGisBldgType is a named XML type, unlike its two anonymous parts, which are defined inline
    ''' under it. Both parts stay Nothing until assigned, and the serializer omits a null child
    ''' element unless it is marked nullable.
    ''' </summary>
    Private attributesField As AeGisBldgTypeAttributes
    
    Private detailsField As AeGisBldgTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeGisBldgTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Only replacing the whole attributes object raises "attributes" here. The wrapper
            ' never subscribes to the child's own PropertyChanged event, so a change to, say,
            ' gisId1 inside the child does not notify listeners on the wrapper.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeGisBldgTypeDetails
        Get
            ' The Order values on these two properties fix the element sequence as attributes and
            ' then details. Once any serialized member of a class has an Order, the XmlSerializer
            ' requires every serialized member of that class to have one, so a new property here
            ' needs an Order as well.
            Return Me.detailsField
        End Get
        Set
            ' Setting details to Nothing also raises the event, because the setter treats Nothing
            ' like any other value.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This is the same copy-then-check pattern as in the other classes. The local copy keeps
        ' the null test and the invocation working on one delegate instance.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeGisBldgTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These properties carry no Order value, so if they are reordered in the class, the order of
    ''' elements the serializer reads and writes can change with them. Keep the declaration order
    ''' unless the XML contract changes too.
    ''' </summary>
    Private gisId1Field As AttributeType
    
    Private gisId2Field As AttributeType
    
    Private gisId3Field As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private seqField As AttributeType
    
    ''' <summary>
    ''' gisId4Field is declared after seqField rather than next to the other gisId fields. That
    ''' placement is kept through to the property order below, so it is the position of gisId4 among
    ''' the elements.
    ''' </summary>
    Private gisId4Field As AttributeType
    
    '''<remarks/>
    Public Property gisId1() As AttributeType
        Get
            Return Me.gisId1Field
        End Get
        Set
            ' Each of gisId1 through gisId4 has its own field and its own notification name.
            ' Changing one of them never reports a change to another.
            Me.gisId1Field = value
            Me.RaisePropertyChanged("gisId1")
        End Set
    End Property
    
    '''<remarks/>
    Public Property gisId2() As AttributeType
        Get
            Return Me.gisId2Field
        End Get
        Set
            Me.gisId2Field = value
            Me.RaisePropertyChanged("gisId2")
        End Set
    End Property
    
    '''<remarks/>
    Public Property gisId3() As AttributeType
        Get
            Return Me.gisId3Field
        End Get
        Set
            Me.gisId3Field = value
            Me.RaisePropertyChanged("gisId3")
        End Set
    End Property
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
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
            ' bldg, facId and regionCode appear here under the same property names as in the other
            ' attributes classes. The elements therefore share the same names across these record
            ' types even though the classes are unrelated in .NET.
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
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
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            ' As with the other setters, seq is stored with no range or uniqueness check before
            ' the event is raised.
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property gisId4() As AttributeType
        Get
            Return Me.gisId4Field
        End Get
        Set
            Me.gisId4Field = value
            Me.RaisePropertyChanged("gisId4")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the event's backing delegate means a handler that unsubscribes itself during the
        ' call does not affect the invocation already in progress.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeGisBldgTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' AeGisBldgTypeDetails has no data members. Its notification members are present but no
        ' property in this class calls them, so its PropertyChanged event is only raised if a
        ' subclass calls RaisePropertyChanged.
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
Partial Public Class AeSBldAccountsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSBldAccountsType pairs one accounts attributes object with one details object. Both
    ''' references start as Nothing, and the serializer writes them in the fixed order 0 then 1
    ''' given below.
    ''' </summary>
    Private attributesField As AeSBldAccountsTypeAttributes
    
    Private detailsField As AeSBldAccountsTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSBldAccountsTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Assigning a new attributes object does not copy or merge the old one. The wrapper
            ' simply holds whichever reference was last set and reports "attributes".
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSBldAccountsTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' A handler for this event receives only the name "details"; it must read the property
            ' again to get the new object.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSBldAccountsTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The accounts attributes share regionCode, facId, bldg and seq with the building record types
    ''' and add ledger, account, funding and percentage values. Each one is held and announced
    ''' independently.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private seqField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private accountTypeField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private startDateField As AttributeType
    
    ''' <summary>
    ''' This type calls its closing date endDate, while AeUmLocDistOffsetTypeAttributes uses
    ''' expireDate. Because element names come from the property names, the two are not
    ''' interchangeable in the XML.
    ''' </summary>
    Private endDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' subPercentField holds an AttributeType like every other field. The setter performs no
    ''' numeric or range check, so any limit on the percentage, or on the total across several
    ''' account rows, is not enforced in this class.
    ''' </summary>
    Private subPercentField As AttributeType
    
    Private lockedDistField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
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
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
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
    Public Property accountType() As AttributeType
        Get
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
            ' fundingCode and subCode are set separately, and each raises its own notification. A
            ' listener that needs both values must allow for seeing one of them updated before the
            ' other.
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
            Return Me.startDateField
        End Get
        Set
            ' startDate and endDate are not compared on assignment, so an end date that comes
            ' before the start date is stored without complaint.
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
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
    Public Property subPercent() As AttributeType
        Get
            Return Me.subPercentField
        End Get
        Set
            ' The notification name is "subPercent", matching the property, so listeners bound to
            ' this property are updated when it is set.
            Me.subPercentField = value
            Me.RaisePropertyChanged("subPercent")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This method is Protected, so only this class and any subclass can raise the event.
        ' Outside code can subscribe to PropertyChanged but cannot raise it.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSBldAccountsTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' AeSBldAccountsTypeDetails carries no data members and serializes as an empty element
        ' inside its wrapper. Its event helper matches the one in the other classes.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSBldContactsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSBldContactsType follows the same wrapper layout as the other two: attributes at Order 0
    ''' and details at Order 1, and both start as Nothing.
    ''' </summary>
    Private attributesField As AeSBldContactsTypeAttributes
    
    Private detailsField As AeSBldContactsTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSBldContactsTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing the contact attributes object raises "attributes" once, however many of
            ' its 27 values differ from those of the previous object.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSBldContactsTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSBldContactsTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The contact attributes hold 27 values, each with a backing field, a property and a
    ''' notification name identical to the property name. All of them start as Nothing.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    ''' <summary>
    ''' This type uses sequence where the other attributes classes use seq, so its element name
    ''' differs and code that maps between record types must use both names.
    ''' </summary>
    Private sequenceField As AttributeType
    
    Private contactNameField As AttributeType
    
    Private contactTitleField As AttributeType
    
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
    
    ''' <summary>
    ''' calphaPagerYn, primaryYn and defaultYn are stored as AttributeType with no check on their
    ''' content, so no particular set of flag values is enforced here.
    ''' </summary>
    Private calphaPagerYnField As AttributeType
    
    Private cemailAddressField As AttributeType
    
    Private contactIdField As AttributeType
    
    Private activeField As AttributeType
    
    ''' <summary>
    ''' Nothing in this class stops several contact records from each having primaryYn or defaultYn
    ''' set. Any rule that allows only one primary or default contact is outside this type.
    ''' </summary>
    Private primaryYnField As AttributeType
    
    Private defaultYnField As AttributeType
    
    Private contactTypeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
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
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            ' The setter raises "sequence", not "seq", matching the property name of this class.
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
            ' caddress1, caddress2 and caddress3 are separate, unordered values. Setting one never
            ' clears or shifts the others.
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
            ' pagerId sits beside cpager but is independent of it; either one can be set or left
            ' as Nothing without affecting the other.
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
            ' active is assigned and announced like any other value. Changing it does not alter
            ' primaryYn, defaultYn or any other flag.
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
            ' editDate and editClerk are not filled in automatically when other properties change.
            ' They hold whatever the caller or the deserialized XML supplies.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This is the last copy of the shared event helper. Every setter in this class routes
        ' through it, so any change to how notifications are raised has to be made in each class
        ' separately.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' When no one has subscribed, nothing is allocated, because the event arguments are
            ' only constructed inside the null-checked branch.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
