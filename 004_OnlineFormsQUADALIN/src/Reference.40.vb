' Holds plain data classes that XmlSerializer maps to and from XML elements in one web-service
' namespace. The Org, Vehicle and Warranty wrapper types each hold an attributes object and a
' details object, which are written as child elements in that order. Every attributes class keeps
' each value as an AttributeType in a private field behind a public property, and the offset
' attributes and details classes follow the same pattern. Every setter stores the value and then
' raises PropertyChanged with the property's own name, so bound listeners see each assignment,
' including the ones XmlSerializer makes while reading a message.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for assetTag. All ten fields in this class start as Nothing; XmlSerializer
    ''' leaves a null reference-type member out of the output, so an unset property produces no
    ''' element at all rather than an empty one.
    ''' </summary>
    Private assetTagField As AttributeType
    
    ''' <summary>
    ''' No XmlElement attribute sits on any member of this class, so each property is written under
    ''' its own name, for example an element named seq. Renaming a property therefore renames the
    ''' XML element and breaks messages that use the old name.
    ''' </summary>
    Private seqField As AttributeType
    
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' editClerk is the last field here, but element order for an unordered class follows the
    ''' serializer's member reflection rather than anything this class enforces.
    ''' </summary>
    Private editClerkField As AttributeType
    
    Public Property assetTag() As AttributeType
        Get
            ' Getters return the stored reference directly, so a caller that changes the returned
            ' AttributeType changes this object's state without any PropertyChanged being raised.
            Return Me.assetTagField
        End Get
        Set
            ' Store first, then notify, so a handler that reads assetTag back from the sender
            ' already sees the new value.
            Me.assetTagField = value
            ' The string literal must match the property name exactly, because listeners such as
            ' data bindings compare it against their bound path. Renaming the property without
            ' changing this literal silently stops updates. The event fires on every assignment,
            ' even when the same reference is assigned again.
            Me.RaisePropertyChanged("assetTag")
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
    
    Public Property offsetfundingCode() As AttributeType
        Get
            Return Me.offsetfundingCodeField
        End Get
        Set
            Me.offsetfundingCodeField = value
            Me.RaisePropertyChanged("offsetfundingCode")
        End Set
    End Property
    
    Public Property offsetsubCode() As AttributeType
        Get
            Return Me.offsetsubCodeField
        End Get
        Set
            Me.offsetsubCodeField = value
            Me.RaisePropertyChanged("offsetsubCode")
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
    
    ''' <summary>
    ''' The single notification channel for all properties of this class; its handlers receive this
    ''' instance as sender and the changed property's name in the event arguments.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by every setter in this class. Because it is Protected, only this class and any class
    ''' derived from it can raise the event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In VB, RaiseEvent does nothing when no handler is attached, so setting a property on a
        ' freshly deserialized or unbound object needs no null check. A new
        ' PropertyChangedEventArgs is allocated on each call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class declares no data members, so XmlSerializer writes an instance as an empty element
    ''' and, on reading, ignores any child content it finds. The notification plumbing is kept so it
    ''' matches the other data classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' With no property setters in this class, no member here calls this method.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstOrgType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes child. Its XmlElement Order of 0 means the serializer writes it before
    ''' details, and expects it first when reading a strictly ordered message.
    ''' </summary>
    Private attributesField As AeAAstOrgTypeAttributes
    
    ''' <summary>
    ''' Holds the details child. It is written second because of Order 1, and it stays Nothing
    ''' unless a caller or the serializer assigns it.
    ''' </summary>
    Private detailsField As AeAAstOrgTypeDetails
    
    ''' <summary>
    ''' XmlSerializer requires that once one element member of a type has an Order, all its element
    ''' members have one. Any element property added to this type must carry its own Order value, or
    ''' the serializer throws InvalidOperationException when it builds its mapping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAstOrgTypeAttributes
        Get
            ' Returns Nothing until something is assigned; callers reading nested values such as
            ' attributes.companyId must check for that first.
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole attributes object raises PropertyChanged for attributes only.
            ' Listeners on the old nested object keep listening to that object, not to the new
            ' one.
            Me.attributesField = value
            ' The name passed here matches the property, so a binding on attributes refreshes when
            ' the child object is swapped.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes, so a serialized instance with both set reads as an
    ''' attributes element followed by a details element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstOrgTypeDetails
        Get
            ' Because AeAAstOrgTypeDetails has no data members, a non-null value here serializes
            ' as an empty details element.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised only for the two wrapper properties; changes inside the attributes or details objects
    ''' raise events on those objects instead.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by both setters in this type with the literals attributes and details.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstOrgTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields for the twelve organisation values. Each field follows the same
    ''' store-then-notify pattern as the other attributes classes, and each is typed AttributeType
    ''' rather than a primitive.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    ''' <summary>
    ''' percentOwned is held as an AttributeType like every other field, so any numeric range or
    ''' parsing rule lives outside this class; the setter accepts whatever it is given.
    ''' </summary>
    Private percentOwnedField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private activeField As AttributeType
    
    Private entDateField As AttributeType
    
    Private entClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Like the other attributes classes, this one is marked AnonymousType, so its schema type has
    ''' no name of its own and appears only inside the wrapper element that contains it.
    ''' </summary>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            ' Each setter here passes its own name. For example, setting deptId raises
            ' PropertyChanged with PropertyName equal to deptId, not the field name deptIdField.
            Me.RaisePropertyChanged("assetTag")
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
    
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    Public Property percentOwned() As AttributeType
        Get
            Return Me.percentOwnedField
        End Get
        Set
            Me.percentOwnedField = value
            Me.RaisePropertyChanged("percentOwned")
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property entDate() As AttributeType
        Get
            Return Me.entDateField
        End Get
        Set
            Me.entDateField = value
            Me.RaisePropertyChanged("entDate")
        End Set
    End Property
    
    Public Property entClerk() As AttributeType
        Get
            Return Me.entClerkField
        End Get
        Set
            Me.entClerkField = value
            Me.RaisePropertyChanged("entClerk")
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
    ''' Handlers attached here see every assignment made while XmlSerializer fills this object, but
    ''' only if they were attached before deserialization ran, which normally cannot happen because
    ''' the serializer creates the instance itself.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstOrgTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declares no data members, so it round-trips only as an empty element, and any child elements
    ''' in incoming XML are dropped.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Left here for parity with the other classes; nothing in this class calls it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstVehicleType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Vehicle wrapper with the same two-part layout as the organisation wrapper: attributes at
    ''' Order 0 and details at Order 1.
    ''' </summary>
    Private attributesField As AeAAstVehicleTypeAttributes
    
    Private detailsField As AeAAstVehicleTypeDetails
    
    ''' <summary>
    ''' The explicit Order values fix the element sequence. Adding a third element property means
    ''' giving it an Order too, for example 2 to place it after details.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAstVehicleTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Its type declares no data members, so a non-null details value always serializes as an empty
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstVehicleTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assigning Nothing here also raises PropertyChanged, and the serializer then omits
            ' the details element on output.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstVehicleTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Eighteen AttributeType fields, one per vehicle value, each behind a notifying property. None
    ''' of the properties carries an XmlElement attribute, so each one serializes under its own
    ''' name.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private licenseNoField As AttributeType
    
    Private modelField As AttributeType
    
    Private vehicleYrField As AttributeType
    
    Private manufactureCodeField As AttributeType
    
    ''' <summary>
    ''' The element name comes straight from the property name manufactuerVin, so the spelling used
    ''' here must match the spelling in the XML messages exchanged.
    ''' </summary>
    Private manufactuerVinField As AttributeType
    
    Private exteriorColorField As AttributeType
    
    Private exteriorColorCodeField As AttributeType
    
    Private interiorColorField As AttributeType
    
    Private interiorColorCodeField As AttributeType
    
    Private transmissionField As AttributeType
    
    Private engineTypeField As AttributeType
    
    Private fuelTypeField As AttributeType
    
    Private fuelCapacityField As AttributeType
    
    Private passengersField As AttributeType
    
    Private currentValueField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Each property here repeats the same pattern: a getter returns the field unchanged and a
    ''' setter assigns then notifies, with no validation or conversion anywhere in the class.
    ''' </summary>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    Public Property licenseNo() As AttributeType
        Get
            Return Me.licenseNoField
        End Get
        Set
            Me.licenseNoField = value
            Me.RaisePropertyChanged("licenseNo")
        End Set
    End Property
    
    Public Property model() As AttributeType
        Get
            Return Me.modelField
        End Get
        Set
            Me.modelField = value
            Me.RaisePropertyChanged("model")
        End Set
    End Property
    
    Public Property vehicleYr() As AttributeType
        Get
            Return Me.vehicleYrField
        End Get
        Set
            Me.vehicleYrField = value
            Me.RaisePropertyChanged("vehicleYr")
        End Set
    End Property
    
    Public Property manufactureCode() As AttributeType
        Get
            Return Me.manufactureCodeField
        End Get
        Set
            Me.manufactureCodeField = value
            Me.RaisePropertyChanged("manufactureCode")
        End Set
    End Property
    
    Public Property manufactuerVin() As AttributeType
        Get
            Return Me.manufactuerVinField
        End Get
        Set
            ' Assignment happens before notification, as in every setter, so handlers reading the
            ' sender see the new manufactuerVin.
            Me.manufactuerVinField = value
            ' The literal must keep the same odd spelling as the property for name-based listeners
            ' to match it.
            Me.RaisePropertyChanged("manufactuerVin")
        End Set
    End Property
    
    Public Property exteriorColor() As AttributeType
        Get
            Return Me.exteriorColorField
        End Get
        Set
            Me.exteriorColorField = value
            Me.RaisePropertyChanged("exteriorColor")
        End Set
    End Property
    
    Public Property exteriorColorCode() As AttributeType
        Get
            Return Me.exteriorColorCodeField
        End Get
        Set
            Me.exteriorColorCodeField = value
            Me.RaisePropertyChanged("exteriorColorCode")
        End Set
    End Property
    
    Public Property interiorColor() As AttributeType
        Get
            Return Me.interiorColorField
        End Get
        Set
            Me.interiorColorField = value
            Me.RaisePropertyChanged("interiorColor")
        End Set
    End Property
    
    Public Property interiorColorCode() As AttributeType
        Get
            Return Me.interiorColorCodeField
        End Get
        Set
            Me.interiorColorCodeField = value
            Me.RaisePropertyChanged("interiorColorCode")
        End Set
    End Property
    
    Public Property transmission() As AttributeType
        Get
            Return Me.transmissionField
        End Get
        Set
            Me.transmissionField = value
            Me.RaisePropertyChanged("transmission")
        End Set
    End Property
    
    Public Property engineType() As AttributeType
        Get
            Return Me.engineTypeField
        End Get
        Set
            Me.engineTypeField = value
            Me.RaisePropertyChanged("engineType")
        End Set
    End Property
    
    Public Property fuelType() As AttributeType
        Get
            Return Me.fuelTypeField
        End Get
        Set
            Me.fuelTypeField = value
            Me.RaisePropertyChanged("fuelType")
        End Set
    End Property
    
    Public Property fuelCapacity() As AttributeType
        Get
            Return Me.fuelCapacityField
        End Get
        Set
            Me.fuelCapacityField = value
            Me.RaisePropertyChanged("fuelCapacity")
        End Set
    End Property
    
    Public Property passengers() As AttributeType
        Get
            Return Me.passengersField
        End Get
        Set
            Me.passengersField = value
            Me.RaisePropertyChanged("passengers")
        End Set
    End Property
    
    Public Property currentValue() As AttributeType
        Get
            Return Me.currentValueField
        End Get
        Set
            Me.currentValueField = value
            Me.RaisePropertyChanged("currentValue")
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
    ''' The single event for all eighteen vehicle properties; handlers tell the properties apart
    ''' only by the PropertyName string.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstVehicleTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has no data members, so it serializes as an empty element like the other details classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstWarrantyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Warranty wrapper with the same pair of ordered children as the Org and Vehicle wrappers,
    ''' defaulting to Nothing until set.
    ''' </summary>
    Private attributesField As AeAAstWarrantyTypeAttributes
    
    Private detailsField As AeAAstWarrantyTypeDetails
    
    ''' <summary>
    ''' Order 0 keeps attributes first on both writing and reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAstWarrantyTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details second; an ordered schema sequence rejects or misreads the elements if
    ''' the order is swapped.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstWarrantyTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Notifies under the name details even when Nothing is assigned.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstWarrantyTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Ten warranty fields, each an AttributeType behind a notifying property with the same get and
    ''' set pattern.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' warrDateFr and warrDateTo are independent fields; nothing here checks that one comes before
    ''' the other, so any such rule is up to the caller.
    ''' </summary>
    Private warrDateFrField As AttributeType
    
    ''' <summary>
    ''' Stored as AttributeType like the start field, with no date parsing in this class.
    ''' </summary>
    Private warrDateToField As AttributeType
    
    Private termsField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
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
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Property warrDateFr() As AttributeType
        Get
            Return Me.warrDateFrField
        End Get
        Set
            Me.warrDateFrField = value
            Me.RaisePropertyChanged("warrDateFr")
        End Set
    End Property
    
    Public Property warrDateTo() As AttributeType
        Get
            Return Me.warrDateToField
        End Get
        Set
            Me.warrDateToField = value
            Me.RaisePropertyChanged("warrDateTo")
        End Set
    End Property
    
    Public Property terms() As AttributeType
        Get
            Return Me.termsField
        End Get
        Set
            Me.termsField = value
            Me.RaisePropertyChanged("terms")
        End Set
    End Property
    
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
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
    ''' As in the other attributes classes, editClerk returns its stored reference unchanged.
    ''' </summary>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            ' The final setter in this class follows the same rule: assign the field, then raise
            ' PropertyChanged with editClerk.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared notifier for this class; it builds a new event-args object on every call and does
    ''' nothing when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstWarrantyTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like the other details classes, it carries no data, so an instance always serializes as an
    ''' empty details element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' No setter in this class calls this, so the event it raises never fires from this class's
        ' own members.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
