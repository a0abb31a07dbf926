' Holds XML-serializable data classes in which each record type (AeGisLocationType,
' AeSLocGrantType, AeSLocGrantOccType, AeSLocGrantUdfType) pairs an attributes object with a
' details object, and the serializer writes them in that order. Data nests downward: a grant
' record's details carry arrays of grant-occ and grant-udf records, and each of those is again
' split into attributes and details. Every property setter stores the new value and then raises
' PropertyChanged with the property's own name, so listeners see each assignment. No setter checks
' or converts its value, so formats and ranges come only from the serializer and the caller.
' Option Strict and Option Explicit below require explicit conversions and declared variables
' throughout.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeBLocDZoneCodeTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Attribute bag for an aeBLocDZoneCode record. AnonymousType means the schema defines it
    ''' inline inside its parent element rather than as a named type. Each of its nine values is an
    ''' AttributeType written as a child element named after its property. The elements appear in
    ''' the order reflection finds the properties, which in practice is their declaration order, so
    ''' moving a property changes the XML element order.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    Private zoneTypeField As AttributeType
    
    Private zoneCodeField As AttributeType
    
    Private activeField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are AttributeType values like the rest. Nothing in this class fills
    ''' them in, so they stay Nothing until the caller or the deserializer sets them.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property regionCode() As AttributeType
        Get
            ' Returns the stored reference as is. On an object read from XML it is Nothing when
            ' the regionCode element was absent.
            Return Me.regionCodeField
        End Get
        Set
            ' The value is stored before notifying because handlers that read regionCode back from
            ' the sender must see the new value. Swapping these two lines would hand them stale
            ' data.
            Me.regionCodeField = value
            ' The literal must match the property name exactly, because listeners such as data
            ' bindings match on this string; renaming the property without editing it silently
            ' stops its updates. No equality check comes first, so assigning the same value twice
            ' raises the event twice.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            ' Nothing is accepted and stored as is. The serializer then leaves the facId element
            ' out when writing.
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
    
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    Public Property zoneType() As AttributeType
        Get
            Return Me.zoneTypeField
        End Get
        Set
            Me.zoneTypeField = value
            Me.RaisePropertyChanged("zoneType")
        End Set
    End Property
    
    Public Property zoneCode() As AttributeType
        Get
            Return Me.zoneCodeField
        End Get
        Set
            Me.zoneCodeField = value
            Me.RaisePropertyChanged("zoneCode")
        End Set
    End Property
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            ' active is typed AttributeType, not Boolean, so no True/False conversion or parsing
            ' happens in this setter.
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            ' editDate is also an AttributeType rather than a DateTime, so no date parsing or
            ' range check takes place on assignment.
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
    ''' Declaring the event makes VB create a hidden delegate field, PropertyChangedEvent, which
    ''' RaisePropertyChanged reads. AddHandler and RemoveHandler combine handlers into that delegate
    ''' or take them out of it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class calls this method. It is Protected so subclasses or other parts
    ''' of this partial class can raise the same notification.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local first. A handler removed on another thread after the
        ' check then cannot turn the field into Nothing before the invoke, because the local keeps
        ' the handler list as it was at this moment.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the field is Nothing and the call is skipped. Setting properties
        ' during deserialization, before anyone has subscribed, therefore costs only this check.
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers run synchronously on the setter's thread, in the order they subscribed. An
            ' exception thrown by one propagates out of the property setter and skips the handlers
            ' after it.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeBLocDZoneCodeTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeBLocDZoneCodeTypeDetails declares no data properties, only the notification plumbing. An
    ''' assigned instance serializes as an empty element, and nothing in the class calls
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeGisLocationType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeGisLocationType is a named schema type, since it has no AnonymousType, and holds one
    ''' attributes object and one details object. Either may be Nothing, in which case its element
    ''' is left out when writing.
    ''' </summary>
    Private attributesField As AeGisLocationTypeAttributes
    
    Private detailsField As AeGisLocationTypeDetails
    
    ''' <summary>
    ''' Order:=0 and Order:=1 put attributes before details regardless of reflection order. Once any
    ''' member of a type has an explicit Order, XmlSerializer requires every serialized member of
    ''' that type to have one, so a property added here without Order makes serializer construction
    ''' throw.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeGisLocationTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Replacing the whole attributes object raises one event named "attributes". Changes
            ' made later inside that object notify only on the inner object, so a listener on this
            ' wrapper must also subscribe to the child to see them.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes; swapping the two numbers reverses the element order
    ''' in the XML written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeGisLocationTypeDetails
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
    ''' Each class's RaisePropertyChanged reads only its own PropertyChangedEvent. Subscribing to a
    ''' wrapper therefore does not deliver events from its attributes or details objects.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeGisLocationTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Attribute bag for an AeGisLocationType record, with eleven AttributeType values: four gisId
    ''' slots followed by regionCode, facId, bldg, locId, seq, editDate and editClerk.
    ''' </summary>
    Private gisId1Field As AttributeType
    
    Private gisId2Field As AttributeType
    
    ''' <summary>
    ''' Nothing links the gisId slots to one another. Each is set and notified independently, and
    ''' any of them may be left Nothing.
    ''' </summary>
    Private gisId3Field As AttributeType
    
    Private gisId4Field As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    ''' <summary>
    ''' Here seq sits before editDate, but in the grant classes it comes after editClerk. Each class
    ''' writes its elements in its own property order, so copying a property between classes does
    ''' not carry its position over.
    ''' </summary>
    Private seqField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property gisId1() As AttributeType
        Get
            Return Me.gisId1Field
        End Get
        Set
            ' Each gisId setter raises its own event, so filling all four raises four separate
            ' notifications, one per name.
            Me.gisId1Field = value
            Me.RaisePropertyChanged("gisId1")
        End Set
    End Property
    
    Public Property gisId2() As AttributeType
        Get
            Return Me.gisId2Field
        End Get
        Set
            Me.gisId2Field = value
            Me.RaisePropertyChanged("gisId2")
        End Set
    End Property
    
    Public Property gisId3() As AttributeType
        Get
            Return Me.gisId3Field
        End Get
        Set
            Me.gisId3Field = value
            Me.RaisePropertyChanged("gisId3")
        End Set
    End Property
    
    Public Property gisId4() As AttributeType
        Get
            Return Me.gisId4Field
        End Get
        Set
            Me.gisId4Field = value
            Me.RaisePropertyChanged("gisId4")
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
    
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeGisLocationTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeGisLocationTypeDetails, like the zone-code details class, has no data members; only
    ''' whether the parent's details element is present shows in the XML.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocGrantType pairs AeSLocGrantTypeAttributes with AeSLocGrantTypeDetails. Unlike the
    ''' location record, its details hold two child arrays, which makes it the top of a nested tree.
    ''' </summary>
    Private attributesField As AeSLocGrantTypeAttributes
    
    Private detailsField As AeSLocGrantTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocGrantTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocGrantTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' This fires only when the details object itself is replaced. Reassigning an array
            ' inside it notifies on the details object, not here.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Thirteen AttributeType values for a grant record. It is the only attribute class here that
    ''' has both locationCode and locId, and the only one with percentUsage and sqft.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    Private locIdField As AttributeType
    
    Private grantNoField As AttributeType
    
    ''' <summary>
    ''' No setter here bounds percentUsage or sqft, so any such rule lies with the code that fills
    ''' the object.
    ''' </summary>
    Private percentUsageField As AttributeType
    
    Private sqftField As AttributeType
    
    ''' <summary>
    ''' startDate and endDate are independent properties. Changing a date range raises two events,
    ''' and a handler running after the first one sees only one end updated.
    ''' </summary>
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' seq is declared last in this class, so its element is written after editClerk.
    ''' </summary>
    Private seqField As AttributeType
    
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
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
    
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property
    
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    Public Property grantNo() As AttributeType
        Get
            Return Me.grantNoField
        End Get
        Set
            Me.grantNoField = value
            Me.RaisePropertyChanged("grantNo")
        End Set
    End Property
    
    Public Property percentUsage() As AttributeType
        Get
            Return Me.percentUsageField
        End Get
        Set
            Me.percentUsageField = value
            Me.RaisePropertyChanged("percentUsage")
        End Set
    End Property
    
    Public Property sqft() As AttributeType
        Get
            Return Me.sqftField
        End Get
        Set
            Me.sqftField = value
            Me.RaisePropertyChanged("sqft")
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
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The two child lists are held as arrays, not lists. Adding a child means building a new array
    ''' and assigning it through the property.
    ''' </summary>
    Private aeSLocGrantOccListField() As AeSLocGrantOccType
    
    Private aeSLocGrantUdfListField() As AeSLocGrantUdfType
    
    ''' <summary>
    ''' XmlArrayItem writes the array as a wrapper element named aeSLocGrantOccList, with one
    ''' aeSLocGrantOcc element per entry. Because IsNullable is False, an entry that is Nothing is
    ''' skipped rather than written as a nil element. A Nothing array leaves out the wrapper
    ''' entirely, while an empty array writes an empty wrapper that reads back as a zero-length
    ''' array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocGrantOcc", IsNullable:=false)>  _
    Public Property aeSLocGrantOccList() As AeSLocGrantOccType()
        Get
            Return Me.aeSLocGrantOccListField
        End Get
        Set
            ' Only reassigning the array raises the event. Writing an element in place, for
            ' example aeSLocGrantOccList(0) = x, changes the shared array without any
            ' notification.
            Me.aeSLocGrantOccListField = value
            Me.RaisePropertyChanged("aeSLocGrantOccList")
        End Set
    End Property
    
    ''' <summary>
    ''' The udf list uses the same layout, a wrapper named aeSLocGrantUdfList with aeSLocGrantUdf
    ''' items. The two lists are independent, and either may be Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocGrantUdf", IsNullable:=false)>  _
    Public Property aeSLocGrantUdfList() As AeSLocGrantUdfType()
        Get
            Return Me.aeSLocGrantUdfListField
        End Get
        Set
            Me.aeSLocGrantUdfListField = value
            Me.RaisePropertyChanged("aeSLocGrantUdfList")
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantOccType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocGrantOccType is the item type of aeSLocGrantOccList. Each entry is again split into
    ''' attributes, written first, and details, written second.
    ''' </summary>
    Private attributesField As AeSLocGrantOccTypeAttributes
    
    Private detailsField As AeSLocGrantOccTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocGrantOccTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocGrantOccTypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantOccTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Twelve values for one grant-occ entry. It repeats the grant keys regionCode, facId, bldg,
    ''' locId and grantNo, and adds employeeId and occType. Nothing here checks that these keys
    ''' match the attributes of the enclosing grant.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    Private grantNoField As AttributeType
    
    Private employeeIdField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private seqField As AttributeType
    
    ''' <summary>
    ''' occType is declared last, so its element is written last, after seq.
    ''' </summary>
    Private occTypeField As AttributeType
    
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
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
    
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    Public Property grantNo() As AttributeType
        Get
            Return Me.grantNoField
        End Get
        Set
            Me.grantNoField = value
            Me.RaisePropertyChanged("grantNo")
        End Set
    End Property
    
    Public Property employeeId() As AttributeType
        Get
            Return Me.employeeIdField
        End Get
        Set
            Me.employeeIdField = value
            ' Like every setter here, this accepts Nothing, and employeeId is then omitted from
            ' the written entry.
            Me.RaisePropertyChanged("employeeId")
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
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property occType() As AttributeType
        Get
            Return Me.occTypeField
        End Get
        Set
            Me.occTypeField = value
            Me.RaisePropertyChanged("occType")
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantOccTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocGrantOccTypeDetails is another details class with no data members, only the
    ''' notification plumbing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocGrantUdfType is the item type of aeSLocGrantUdfList and follows the same
    ''' attributes-then-details pattern, fixed by explicit Order values, as the other record types.
    ''' </summary>
    Private attributesField As AeSLocGrantUdfTypeAttributes
    
    Private detailsField As AeSLocGrantUdfTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocGrantUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocGrantUdfTypeDetails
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
        ' The same snapshot-then-invoke pattern as the other classes, so a handler list emptied
        ' concurrently leaves the local copy unaffected.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
