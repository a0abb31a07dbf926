' Defines the classes that carry records of one XML web service as .NET objects, plus the request
' and response wrappers for a lookup operation on it. Four record classes each pair an attributes
' object, written first, with a details object, written second. Their attribute classes hold a set
' of AttributeType values, and their details classes hold none. Every property setter stores the
' new value and then raises PropertyChanged with the property's name, so data-bound views follow
' edits in any order. The request class wraps one body member, and the response class carries an
' array of AeHEmpEType records that the XML serializer reads and writes.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.ComponentModel


''' <summary>
''' The XmlType namespace qualifies this type's elements when serialized. Unlike the nested
''' attribute and details classes, this type is not anonymous, so it maps to a named schema type.
''' DebuggerStepThrough makes the debugger step over its accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLManDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds Nothing until assigned. The XML serializer omits the element for a Nothing reference,
    ''' so a record with no attributes set is written without an attributes element.
    ''' </summary>
    Private attributesField As AeLManDTypeAttributes
    
    ''' <summary>
    ''' Stays Nothing unless set or read from XML. Like the attributes field, it produces no element
    ''' while it is Nothing.
    ''' </summary>
    Private detailsField As AeLManDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLManDTypeAttributes
        Get
            ' Returns the stored reference itself, so changes made through it alter this record
            ' without any PropertyChanged from this class. Only the nested object raises its own
            ' notifications.
            Return Me.attributesField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads attributes
            ' inside its callback already sees the new object.
            Me.attributesField = value
            ' The literal must match the property name exactly, because binding engines look up
            ' the changed property by this string. Renaming the property without changing the text
            ' silently breaks updates.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLManDTypeDetails
        Get
            ' The Order values 0 and 1 fix the element sequence as attributes then details. The
            ' XML serializer rejects a class where only some serialized members declare Order, so
            ' a new member here needs an Order too.
            Return Me.detailsField
        End Get
        Set
            ' The assignment is not compared with the old value, so assigning the same object
            ' again still raises a notification.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the event behind INotifyPropertyChanged. Each setter in the class raises it once per
    ''' assignment, including assignments the XML serializer makes while reading a document.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
    ''' <summary>
    ''' Protected access lets a subclass raise notifications for members it adds. The sender is
    ''' always this instance.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters work the same with or
        ' without subscribers.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLManDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AnonymousType:=true maps this class to an inline type inside the parent's attributes element
    ''' rather than to a named schema type. None of its properties rename their elements, so each
    ''' element takes its property name.
    ''' </summary>
    Private seqField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private laborClassField As AttributeType
    
    Private timeTypeField As AttributeType
    
    Private laborRateField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private lockedYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every member of this class is an AttributeType reference that starts as Nothing. An unset
    ''' field is left out of the serialized attributes element.
    ''' </summary>
    Private defaultYnField As AttributeType
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' As in every setter here, the value is stored first and the exact property name is
            ' then passed to RaisePropertyChanged.
            Me.RaisePropertyChanged("seq")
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
    Public Property laborClass() As AttributeType
        Get
            Return Me.laborClassField
        End Get
        Set
            Me.laborClassField = value
            Me.RaisePropertyChanged("laborClass")
        End Set
    End Property
    
    '''<remarks/>
    Public Property timeType() As AttributeType
        Get
            Return Me.timeTypeField
        End Get
        Set
            Me.timeTypeField = value
            Me.RaisePropertyChanged("timeType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property laborRate() As AttributeType
        Get
            Return Me.laborRateField
        End Get
        Set
            Me.laborRateField = value
            Me.RaisePropertyChanged("laborRate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            ' startDate is stored independently of endDate. Setting one raises a notification only
            ' for its own name, so a view showing both refreshes just that one.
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
            ' Changing endDate notifies listeners under the name endDate only. A handler that
            ' depends on both dates must listen for both names.
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lockedYn() As AttributeType
        Get
            Return Me.lockedYnField
        End Get
        Set
            ' lockedYn is typed AttributeType like the others, so nothing in this class reads it
            ' or restricts the other setters.
            Me.lockedYnField = value
            Me.RaisePropertyChanged("lockedYn")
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
    Public Property defaultYn() As AttributeType
        Get
            Return Me.defaultYnField
        End Get
        Set
            ' defaultYn follows the same store-then-notify order. A handler attached before
            ' deserialization would receive one notification for each attribute element the
            ' serializer reads.
            Me.defaultYnField = value
            Me.RaisePropertyChanged("defaultYn")
        End Set
    End Property
    
    ''' <summary>
    ''' This event belongs to the attributes object itself, separate from the event of the record
    ''' that holds it. Listening on the record alone does not show edits to individual attribute
    ''' values.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is allocated on each call. Each assignment therefore
        ' costs one small allocation, even with no listeners.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLManDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    
    ''' <summary>
    ''' This details class declares no serialized members, so it is written as an empty details
    ''' element. When reading, the XML serializer skips child elements it has no member for instead
    ''' of failing. No setter exists here, so nothing in this class raises this event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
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
Public Class AeMoEmpAssetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeMoEmpAssetType uses the same attributes-then-details layout as the other record classes.
    ''' Its attributes field starts as Nothing and is omitted from the XML until set.
    ''' </summary>
    Private attributesField As AeMoEmpAssetTypeAttributes
    
    ''' <summary>
    ''' This field holds a details object with no data members. Setting it changes only whether an
    ''' empty details element is written.
    ''' </summary>
    Private detailsField As AeMoEmpAssetTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeMoEmpAssetTypeAttributes
        Get
            ' The getter hands out the stored attributes object unchanged. Edits made through it
            ' notify only the attributes object's own listeners.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The literal attributes must stay in step with the property name for binding to work.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeMoEmpAssetTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The setter for details notifies even when the same instance is assigned again.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent skips the call when the handler list is empty.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoEmpAssetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This attributes set has seven AttributeType members and no Order settings. The serializer
    ''' writes each non-Nothing member as an element named after its property.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private assetTagField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            ' The notification name matches the property tranxNo exactly, including its case.
            Me.RaisePropertyChanged("tranxNo")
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
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            ' assetTag is stored as given. This class performs no lookup or validation, so any
            ' AttributeType, including Nothing, is accepted.
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            ' As in the other attribute classes, startDate and endDate are independent members,
            ' and each raises only its own name.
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
            ' editClerk is the last member of the set. Any member added after it must also be an
            ' AttributeType or another type the XML serializer can handle, or serializing the
            ' class will fail.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoEmpAssetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    
    ''' <summary>
    ''' Like the other details classes, this one has no members, so it round-trips as an empty
    ''' element and never raises this event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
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
Public Class AeHEmpTradesDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeHEmpTradesDType repeats the record layout: an attributes object at Order 0 and an empty
    ''' details object at Order 1.
    ''' </summary>
    Private attributesField As AeHEmpTradesDTypeAttributes
    
    Private detailsField As AeHEmpTradesDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpTradesDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Store-then-notify order keeps handlers from seeing a stale attributes object.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpTradesDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Assigning Nothing here removes the details element from later serialization and
            ' still raises the notification.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHEmpTradesDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This attributes set has five AttributeType members. An unset member is left out of the XML
    ''' rather than written as an empty element.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private tradeField As AttributeType
    
    Private dailyHoursField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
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
    Public Property trade() As AttributeType
        Get
            Return Me.tradeField
        End Get
        Set
            Me.tradeField = value
            ' The trade value is passed through unchanged, and only the name trade is reported to
            ' listeners.
            Me.RaisePropertyChanged("trade")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dailyHours() As AttributeType
        Get
            Return Me.dailyHoursField
        End Get
        Set
            Me.dailyHoursField = value
            ' dailyHours is an AttributeType, not a number, so this class applies no numeric range
            ' or arithmetic to it.
            Me.RaisePropertyChanged("dailyHours")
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
            ' The editClerk notification uses the exact property name, as bindings require.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHEmpTradesDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    
    ''' <summary>
    ''' No members are declared, so an incoming details element is accepted whatever its content,
    ''' and outgoing XML carries it empty.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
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
Public Class AeHEmpAttendType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeHEmpAttendType follows the same two-part record shape, with its own attribute and details
    ''' classes.
    ''' </summary>
    Private attributesField As AeHEmpAttendTypeAttributes
    
    Private detailsField As AeHEmpAttendTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpAttendTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Listeners on this record learn that the attributes object was replaced, not which
            ' attribute values inside it changed.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpAttendTypeDetails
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
        ' The sender passed is this record, so one handler shared by several records can tell them
        ' apart.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHEmpAttendTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is the largest attribute set in the record classes, with eleven AttributeType members.
    ''' None carries an element name override, so the XML element names equal the property names.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private clockInField As AttributeType
    
    Private clockOutField As AttributeType
    
    Private clockInByField As AttributeType
    
    Private clockOutByField As AttributeType
    
    Private adjSeqNoField As AttributeType
    
    Private reasonCodeField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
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
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clockIn() As AttributeType
        Get
            Return Me.clockInField
        End Get
        Set
            Me.clockInField = value
            ' clockIn and clockOut are stored separately and are not compared with each other
            ' here.
            Me.RaisePropertyChanged("clockIn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clockOut() As AttributeType
        Get
            Return Me.clockOutField
        End Get
        Set
            Me.clockOutField = value
            Me.RaisePropertyChanged("clockOut")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clockInBy() As AttributeType
        Get
            Return Me.clockInByField
        End Get
        Set
            Me.clockInByField = value
            ' clockInBy notifies under its own name only, independent of clockIn.
            Me.RaisePropertyChanged("clockInBy")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clockOutBy() As AttributeType
        Get
            Return Me.clockOutByField
        End Get
        Set
            Me.clockOutByField = value
            Me.RaisePropertyChanged("clockOutBy")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjSeqNo() As AttributeType
        Get
            Return Me.adjSeqNoField
        End Get
        Set
            Me.adjSeqNoField = value
            ' adjSeqNo is held as an AttributeType like seqNo. No link between the two members is
            ' kept by this class.
            Me.RaisePropertyChanged("adjSeqNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reasonCode() As AttributeType
        Get
            Return Me.reasonCodeField
        End Get
        Set
            Me.reasonCodeField = value
            Me.RaisePropertyChanged("reasonCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            ' longDesc is stored by reference, with no length or content check in this class.
            Me.RaisePropertyChanged("longDesc")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' As in the other classes, the call is skipped when nothing is subscribed, so setters are
        ' harmless before binding.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHEmpAttendTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    
    ''' <summary>
    ''' This details class is empty like its siblings, so only its presence or absence in the record
    ''' carries any meaning.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeHEmpEByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeHEmpEByDocument As findAeHEmpEByDocument
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless constructor lets the service framework create the message before
        ' filling its body member from the incoming body. Removing it would break deserialization
        ' of this request.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeHEmpEByDocument As findAeHEmpEByDocument)
        ' The base constructor runs first. The supplied argument, which may be Nothing, is then
        ' stored as the single body member.
        MyBase.New
        ' IsWrapped:=false on the class puts this member directly in the message body, with no
        ' outer element named after the class. Its namespace and Order:=0 fix where it appears.
        Me.findAeHEmpEByDocument = findAeHEmpEByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeHEmpEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpE", IsNullable:=false)>  _
    Public aeHEmpEList() As AeHEmpEType
    
    '''<remarks/>
    Public Sub New()
        ' The framework needs this constructor to create the response before setting aeHEmpEList
        ' from the reply body.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeHEmpEList() As AeHEmpEType)
        ' Stores the caller's array reference. Because arrays are reference types, changes a
        ' caller later makes to that array are visible through this response.
        MyBase.New
        ' XmlArrayItem names each entry aeHEmpE. IsNullable:=false means a Nothing entry in the
        ' array is skipped rather than written as a nil element, so a list of three with one
        ' Nothing serializes as two aeHEmpE elements.
        Me.aeHEmpEList = aeHEmpEList
    End Sub
End Class
