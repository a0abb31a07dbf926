' Defines data classes that the .NET XmlSerializer reads and writes in one XML namespace. They
' cover offset, organisation, vehicle and warranty attribute sets, plus distribution offset and
' distribution rate records. The wrapper types each pair an attributes object with a details
' object, and the distribution details hold arrays of rate and rate-history wrappers, so a
' document is walked as a tree from wrapper to attributes and lists. Every property keeps its
' value in a private field, and its setter stores the value and then raises PropertyChanged with
' the property's name. No code here validates, converts or compares values; every attributes field
' is an AttributeType passed through as given.
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field stays Nothing until a setter or the XmlSerializer assigns it. A property left
    ''' Nothing gets no element in the output, because none of these properties asks for nil
    ''' elements.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Because no XmlElement name is given, the property name itself becomes the XML element name
    ''' in this class's namespace. Renaming the property changes what is written and what can be
    ''' read back.
    ''' </summary>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            ' The value is stored before the notification, so a handler that reads the property
            ' sees the new value. No equality test is made, so assigning the same value again
            ' still raises the event.
            Me.assetTagField = value
            ' The string must match the property name exactly. A listener or data binding that
            ' filters on the name would otherwise miss the change, and the compiler does not check
            ' this literal.
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    ''' <summary>
    ''' seq is stored independently of assetTag; nothing here requires both to be set or keeps them
    ''' consistent.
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
    
    ''' <summary>
    ''' offsetfundingCode and offsetsubCode are separate AttributeType values; setting one neither
    ''' clears nor derives the other, and each raises its own notification.
    ''' </summary>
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
    
    ''' <summary>
    ''' No check ties endDate to startDate. Either can be set alone and in any order, and a handler
    ''' sees two separate events when both are set.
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
    ''' editDate and editClerk are never filled in automatically. A change to any other property
    ''' leaves them as they were unless the caller assigns them too.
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
    ''' The event is declared with the interface's handler type, which is what lets it satisfy
    ''' INotifyPropertyChanged; handlers receive this instance as the sender.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is Protected, so a derived class can raise notifications for its own properties through
    ''' the same path.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so an unobserved
        ' object needs no Nothing check here. A new PropertyChangedEventArgs is built for each
        ' call.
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
    ''' AeAAstOffsetTypeDetails has no data properties, so its own code never raises this event, and
    ''' an instance serializes as an empty element. A property added to this class with the same
    ''' setter pattern can notify without further changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The body is identical to the other classes' helpers. There is no shared base class, so a
        ' change to how notifications are raised has to be repeated in every class.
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
    ''' These fields have the same shape as the offset attributes, and assetTag and seq appear in
    ''' both. The two classes share no base type, so a rule added for one field must be repeated in
    ''' each class.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    ''' <summary>
    ''' percentOwned is held as AttributeType like the other fields. Nothing here parses it or
    ''' bounds it to 0 through 100, so any range check must be made by the caller or the receiving
    ''' service.
    ''' </summary>
    Private percentOwnedField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    ''' <summary>
    ''' active is not converted to Boolean; whatever AttributeType instance is assigned is stored
    ''' and later serialized unchanged.
    ''' </summary>
    Private activeField As AttributeType
    
    ''' <summary>
    ''' entDate and entClerk sit alongside editDate and editClerk, and the code sets none of the
    ''' four itself. Callers must fill each pair if they want it sent.
    ''' </summary>
    Private entDateField As AttributeType
    
    Private entClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The property name is the XML element name. Adding a property here adds an element to every
    ''' document this class writes.
    ''' </summary>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            ' The literal must match the property name exactly, as in the other setters. For
            ' example, a typo such as "assettag" would send a name no binding expects.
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
    
    ''' <summary>
    ''' The setter keeps no history. If percentOwned is assigned twice, only the second value stays,
    ''' and listeners see two events with the same name.
    ''' </summary>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is the same Protected helper as in the other classes. Because this class declares no
    ''' members with Order, the element sequence is not pinned by attributes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent calls the handlers synchronously on the setter's thread, so the property
        ' assignment does not return until every handler has finished.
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
    ''' AeAAstOrgTypeDetails, like the other empty details classes, carries only the notification
    ''' plumbing and writes an empty element.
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
Partial Public Class AeAAstVehicleTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The vehicle attribute set has eighteen fields and the same store-then-notify pattern as the
    ''' other attribute classes. Every field, including the numeric-sounding ones, is typed
    ''' AttributeType.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private licenseNoField As AttributeType
    
    Private modelField As AttributeType
    
    Private vehicleYrField As AttributeType
    
    Private manufactureCodeField As AttributeType
    
    ''' <summary>
    ''' The field and property name are used exactly as spelled. The name is also the XML element
    ''' name, so changing the spelling would stop values written under the old name from being read
    ''' back.
    ''' </summary>
    Private manufactuerVinField As AttributeType
    
    Private exteriorColorField As AttributeType
    
    Private exteriorColorCodeField As AttributeType
    
    Private interiorColorField As AttributeType
    
    Private interiorColorCodeField As AttributeType
    
    Private transmissionField As AttributeType
    
    Private engineTypeField As AttributeType
    
    Private fuelTypeField As AttributeType
    
    ''' <summary>
    ''' fuelCapacity, passengers and currentValue are stored as AttributeType rather than numbers.
    ''' No arithmetic or range check is applied here, and a value such as a negative count would be
    ''' passed through.
    ''' </summary>
    Private fuelCapacityField As AttributeType
    
    Private passengersField As AttributeType
    
    Private currentValueField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Setting this property does not touch any other field; licenseNo, model and the rest keep
    ''' their values when assetTag changes.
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
    
    ''' <summary>
    ''' vehicleYr is not checked against any calendar range here; the assigned instance is kept and
    ''' sent as is.
    ''' </summary>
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
            Me.manufactuerVinField = value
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
    
    ''' <summary>
    ''' exteriorColor and exteriorColorCode are independent. Setting one does not look up or fill in
    ''' the other, and the same holds for the interior pair.
    ''' </summary>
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
    ''' A handler can tell which of the eighteen properties changed only from PropertyName in the
    ''' event arguments, so listeners should compare that string rather than assume a field.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender passed is Me. A handler attached to several vehicle objects can use it to
        ' tell them apart.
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
    ''' AeAAstVehicleTypeDetails has no data of its own and serializes as an empty element in the
    ''' namespace above.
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
Partial Public Class AeAAstWarrantyTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The warranty attribute set follows the same layout as the offset set: assetTag and seq
    ''' first, then the record's own fields, then editDate and editClerk.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' warrDateFr and warrDateTo form a range only by convention. The code does not reject a
    ''' warrDateTo earlier than warrDateFr, and setting one leaves the other unchanged.
    ''' </summary>
    Private warrDateFrField As AttributeType
    
    Private warrDateToField As AttributeType
    
    Private termsField As AttributeType
    
    Private contractorField As AttributeType
    
    ''' <summary>
    ''' addressCode is stored as given; nothing here resolves it against the contractor value or
    ''' checks that it exists.
    ''' </summary>
    Private addressCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The event argument string must match the property name exactly, for the reason given on the
    ''' setters above.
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
    ''' This event is an instance member, so each warranty object has its own handler list, and
    ''' handlers added to one object do not hear changes on another.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each call allocates a fresh PropertyChangedEventArgs. Handlers may therefore keep the
        ' argument without it being reused by a later notification.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the anonymous attribute classes, this type is not marked AnonymousType. It therefore maps
''' to a named schema type that other elements can use as their type, and it wraps one attributes
''' object and one details object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistOffsetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both fields start as Nothing. A wrapper with neither set serializes as an element with no
    ''' children, and a wrapper with only attributes set omits the details element.
    ''' </summary>
    Private attributesField As AeUmAssetDistOffsetTypeAttributes
    
    Private detailsField As AeUmAssetDistOffsetTypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 make attributes come before details in the XML. XmlSerializer requires that
    ''' once any member of a class has an Order, every serialized member has one, so a new property
    ''' here needs its own value, for example Order:=2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmAssetDistOffsetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Assigning a new attributes object raises "attributes" only. Later changes made
            ' through the inner object raise events on that object, not on this wrapper.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUmAssetDistOffsetTypeDetails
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
''' This details class is anonymous, unlike the wrapper types, and is the only details class here
''' that carries data. It holds the two rate arrays whose items are the named rate and rate-history
''' wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These are plain arrays rather than lists. Adding one rate means building a new array and
    ''' assigning it, which is the only way the change raises PropertyChanged; writing into an
    ''' element of the existing array raises nothing.
    ''' </summary>
    Private aeUmAssetDistRateListField() As AeUmAssetDistRateType
    
    Private aeUmAssetDistRateHListField() As AeUmAssetDistRateHType
    
    ''' <summary>
    ''' XmlArrayItem turns the property into a wrapper element named aeUmAssetDistRateList with one
    ''' aeUmAssetDistRate child per entry; for example, three rates give three children. IsNullable
    ''' false means a Nothing entry is left out rather than written as a nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDistRate", IsNullable:=false)>  _
    Public Property aeUmAssetDistRateList() As AeUmAssetDistRateType()
        Get
            Return Me.aeUmAssetDistRateListField
        End Get
        Set
            ' The array reference itself is stored, so a caller that keeps and edits the same
            ' array changes this object's contents without any notification.
            Me.aeUmAssetDistRateListField = value
            Me.RaisePropertyChanged("aeUmAssetDistRateList")
        End Set
    End Property
    
    ''' <summary>
    ''' This works like the list above, but the wrapper is aeUmAssetDistRateHList with
    ''' aeUmAssetDistRateH children. An empty array writes an empty wrapper, while Nothing omits the
    ''' wrapper entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDistRateH", IsNullable:=false)>  _
    Public Property aeUmAssetDistRateHList() As AeUmAssetDistRateHType()
        Get
            Return Me.aeUmAssetDistRateHListField
        End Get
        Set
            Me.aeUmAssetDistRateHListField = value
            Me.RaisePropertyChanged("aeUmAssetDistRateHList")
        End Set
    End Property
    
    ''' <summary>
    ''' This event only reports replacement of a whole array, under the names
    ''' "aeUmAssetDistRateList" and "aeUmAssetDistRateHList".
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is the item type of aeUmAssetDistRateHList. It is named rather than anonymous, so it has
''' its own schema type, and it pairs an attributes object with an empty details object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateHType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' attributes carries all of the rate-history data. details is kept for the element structure
    ''' but has no properties of its own.
    ''' </summary>
    Private attributesField As AeUmAssetDistRateHTypeAttributes
    
    Private detailsField As AeUmAssetDistRateHTypeDetails
    
    ''' <summary>
    ''' The same Order rule applies here: attributes is written before details, and any added
    ''' serialized property must also carry an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmAssetDistRateHTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUmAssetDistRateHTypeDetails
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
''' This is the item type of aeUmAssetDistRateList. Its structure mirrors the rate-history wrapper,
''' with its own attributes and details types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeUmAssetDistRateTypeAttributes
    
    Private detailsField As AeUmAssetDistRateTypeDetails
    
    ''' <summary>
    ''' Order:=0 puts attributes first; dropping Order from one property while keeping it on the
    ''' other makes the serializer fail when it builds the mapping for this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmAssetDistRateTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUmAssetDistRateTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Replacing details raises "details" only. The attributes object and its listeners are
            ' not affected.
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
''' These are the rate-history attributes, with fifteen fields. They follow the same
''' store-then-notify pattern, and every value is kept as AttributeType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateHTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    ''' <summary>
    ''' assetTag, seq, lineSeq and subSeq are separate values. Nothing here combines them or checks
    ''' that they are unique within aeUmAssetDistRateHList.
    ''' </summary>
    Private lineSeqField As AttributeType
    
    Private subSeqField As AttributeType
    
    Private invoiceClassField As AttributeType
    
    Private sortOrderField As AttributeType
    
    Private uomField As AttributeType
    
    ''' <summary>
    ''' ratePercent and amount can both be set at once. No code chooses between them or derives one
    ''' from the other, so a record can carry a percent, an amount, both or neither.
    ''' </summary>
    Private ratePercentField As AttributeType
    
    Private amountField As AttributeType
    
    ''' <summary>
    ''' active is stored as AttributeType without conversion, as in the organisation attributes.
    ''' </summary>
    Private activeField As AttributeType
    
    Private utilityTypeField As AttributeType
    
    Private rateTypeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The element name comes from the property name. Keep it unchanged so that values written to
    ''' the history list can be read back into this class.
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
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    Public Property subSeq() As AttributeType
        Get
            Return Me.subSeqField
        End Get
        Set
            Me.subSeqField = value
            Me.RaisePropertyChanged("subSeq")
        End Set
    End Property
    
    Public Property invoiceClass() As AttributeType
        Get
            Return Me.invoiceClassField
        End Get
        Set
            Me.invoiceClassField = value
            Me.RaisePropertyChanged("invoiceClass")
        End Set
    End Property
    
    ''' <summary>
    ''' sortOrder is only stored. The array in aeUmAssetDistRateHList is neither sorted by it nor
    ''' reordered when it changes.
    ''' </summary>
    Public Property sortOrder() As AttributeType
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("sortOrder")
        End Set
    End Property
    
    Public Property uom() As AttributeType
        Get
            Return Me.uomField
        End Get
        Set
            Me.uomField = value
            Me.RaisePropertyChanged("uom")
        End Set
    End Property
    
    Public Property ratePercent() As AttributeType
        Get
            Return Me.ratePercentField
        End Get
        Set
            Me.ratePercentField = value
            Me.RaisePropertyChanged("ratePercent")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning amount raises "amount" only. ratePercent keeps its value and raises nothing.
    ''' </summary>
    Public Property amount() As AttributeType
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            Me.RaisePropertyChanged("amount")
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
    
    Public Property utilityType() As AttributeType
        Get
            Return Me.utilityTypeField
        End Get
        Set
            Me.utilityTypeField = value
            Me.RaisePropertyChanged("utilityType")
        End Set
    End Property
    
    Public Property rateType() As AttributeType
        Get
            Return Me.rateTypeField
        End Get
        Set
            Me.rateTypeField = value
            Me.RaisePropertyChanged("rateType")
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
    ''' editDate and editClerk are not stamped automatically here, either when a field changes or
    ''' when the object is serialized.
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
    
    ''' <summary>
    ''' A listener that wants changes for a whole history list must attach to each item's attributes
    ''' object, because only these objects raise events for their fields.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The helper is the same as in the other classes; keep any change to it in step across all
        ' of them.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AeUmAssetDistRateHTypeDetails is an anonymous, empty details type. It produces an empty details
''' element inside each rate-history item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateHTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has no data properties, so nothing in it calls RaisePropertyChanged; the event
    ''' exists so the class still meets INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent with no attached handlers returns at once, so calling this helper on an
        ' unobserved instance does no work beyond allocating the argument.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
