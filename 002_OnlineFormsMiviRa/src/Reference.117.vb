''' <summary>
''' Maps elements of the web service's XML namespace to objects that XmlSerializer can read and
''' write, and reports each property assignment through INotifyPropertyChanged. The wrapper classes
''' AeAAstFuelTypesType, AeAAstFundType, AeAAstLocHistType, AeAAstOffsetType, AeAAstOrgType,
''' AeAAstVehicleType and AeAAstWarrantyType each hold one attributes object and one details object,
''' serialized in that fixed order. The attributes classes carry one AttributeType per property, the
''' AeAAst details classes here declare no data members, and AeCApiPrjETypeDetails, the first class,
''' instead holds two arrays of child elements. Every setter stores its backing field first and then
''' raises PropertyChanged with the property's literal name, so a listener always reads the new
''' value. No state is shared between instances and no call order is required.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the aeCApiPrjD entries; it stays Nothing until a setter or the deserializer assigns an
    ''' array, so code that loops over aeCApiPrjDList has to test for Nothing first.
    ''' </summary>
    Private aeCApiPrjDListField() As AeCApiPrjDType
    
    ''' <summary>
    ''' Holds the aeCApiPrjEUdf entries under the same rule; because the getter hands back this very
    ''' array, changing one of its elements alters this object without any notification, which fires
    ''' only when a whole array is assigned.
    ''' </summary>
    Private aeCApiPrjEUdfListField() As AeCApiPrjEUdfType
    
    ''' <summary>
    ''' Maps the array to a wrapper element named aeCApiPrjDList with one aeCApiPrjD child per
    ''' entry; IsNullable:=false keeps the serializer from writing an xsi:nil element for a Nothing
    ''' entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjD", IsNullable:=false)>  _
    Public Property aeCApiPrjDList() As AeCApiPrjDType()
        Get
            Return Me.aeCApiPrjDListField
        End Get
        Set
            Me.aeCApiPrjDListField = value
            ' The field is stored before notifying, so a handler that reads aeCApiPrjDList sees
            ' the new array; there is no equality test, so assigning the same array twice raises
            ' the event twice.
            Me.RaisePropertyChanged("aeCApiPrjDList")
        End Set
    End Property
    
    ''' <summary>
    ''' The item name given here is the XML child element name, so renaming aeCApiPrjEUdf would stop
    ''' incoming documents that use the current name from filling this array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjEUdf", IsNullable:=false)>  _
    Public Property aeCApiPrjEUdfList() As AeCApiPrjEUdfType()
        Get
            Return Me.aeCApiPrjEUdfListField
        End Get
        Set
            Me.aeCApiPrjEUdfListField = value
            ' The string must match the property name exactly, because data-binding listeners
            ' compare PropertyChangedEventArgs.PropertyName with it to decide which bound value to
            ' refresh.
            Me.RaisePropertyChanged("aeCApiPrjEUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event gives the class the implicit PropertyChangedEvent delegate field that
    ''' RaisePropertyChanged reads below; that field is Nothing while no handler is attached.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Invoked by both setters right after their field changes; being Protected, it also lets a
    ''' derived class report changes to its own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local before testing it means a handler removed on another
        ' thread between the test and the call cannot leave a Nothing delegate to be invoked.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the notification is skipped, so
        ' assigning properties on an object nobody listens to does no extra work.
        If (Not (propertyChanged) Is Nothing) Then
            ' Each handler receives this instance as sender and a new args object carrying the
            ' name, for example "aeCApiPrjEUdfList" after that setter runs.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Maps one AeAAstFuelTypesType record as a named XML type, since AnonymousType is not set, made of
''' one attributes part and one details part whose own classes are anonymous types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstFuelTypesType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Nothing until assigned; when it is Nothing the serializer omits the attributes element
    ''' instead of writing an empty one.
    ''' </summary>
    Private attributesField As AeAAstFuelTypesTypeAttributes

    Private detailsField As AeAAstFuelTypesTypeDetails

    ''' <summary>
    ''' Order:=0 here and Order:=1 on details make the serializer write attributes before details
    ''' and expect that sequence when reading; once Order appears in a class every serialized public
    ''' member needs one, so a new property here would need, say, Order:=2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAstFuelTypesTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstFuelTypesTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The name passed is the literal property name, so renaming the property also means
            ' changing this string, or listeners will be told about a name that no longer exists.
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so this form needs no explicit
        ' Nothing test, unlike the local-copy form in AeCApiPrjETypeDetails.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same two-part shape as AeAAstFuelTypesType, wrapping AeAAstFundTypeAttributes and
''' AeAAstFundTypeDetails; the element names attributes and details come straight from the property
''' names because no ElementName is given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeAAstFundTypeAttributes

    ''' <summary>
    ''' Holds the details part; AeAAstFundTypeDetails has no data members, so when set it serializes
    ''' as an empty details element.
    ''' </summary>
    Private detailsField As AeAAstFundTypeDetails

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAstFundTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Order:=1 ties details to the second position, so swapping the two Order values would reverse
    ''' the element sequence in every message built from this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstFundTypeDetails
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
    ''' Only the two setters above call this, each passing its own property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps one AeAAstLocHistType record in the same attributes-then-details layout; its attributes
''' part carries the sixteen properties of AeAAstLocHistTypeAttributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstLocHistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeAAstLocHistTypeAttributes

    ''' <summary>
    ''' Its type, AeAAstLocHistTypeDetails, defines no fields, so this part adds no data beyond
    ''' whether a details element was present: after reading, it is an instance if the element
    ''' appeared and Nothing if it did not.
    ''' </summary>
    Private detailsField As AeAAstLocHistTypeDetails

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAstLocHistTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstLocHistTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' A handler listening here is told only about replacing the whole details object;
            ' since the details class has no settable members, no finer notifications can come
            ' from it.
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps one AeAAstOffsetType record using the same pair of ordered elements as the other wrapper
''' types in this document.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstOffsetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The getter returns the same instance this field holds, so edits made through that object's
    ''' own setters raise events on that object, not on this wrapper.
    ''' </summary>
    Private attributesField As AeAAstOffsetTypeAttributes

    Private detailsField As AeAAstOffsetTypeDetails

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAstOffsetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstOffsetTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Replacing details raises PropertyChanged on this wrapper only; listeners attached to
            ' the previous details object stay attached to it.
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous XML type for the attributes element of AeAAstFuelTypesType: four AttributeType
''' properties, none with an XmlElementAttribute, so each child element is named exactly after its
''' property, such as fuelType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstFuelTypesTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each of the four fields starts as Nothing; a record built in code with only assetTag and
    ''' fuelType set would serialize just those two children.
    ''' </summary>
    Private assetTagField As AttributeType

    Private fuelTypeField As AttributeType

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

    ''' <summary>
    ''' The property name doubles as the XML element name, so renaming fuelType changes the message
    ''' format as well as the code.
    ''' </summary>
    Public Property fuelType() As AttributeType
        Get
            Return Me.fuelTypeField
        End Get
        Set
            Me.fuelTypeField = value
            Me.RaisePropertyChanged("fuelType")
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
''' Anonymous XML type for the details element of AeAAstFuelTypesType; it declares no data members,
''' so it serializes as an empty element and nothing inside the class calls RaisePropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstFuelTypesTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The event is still declared because the Implements clause of INotifyPropertyChanged requires
    ''' it, even though nothing here raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous XML type for the attributes element of AeAAstFundType, with thirteen AttributeType
''' properties; the setters store whatever they are given, so percentSplit and fundAmount are
''' neither range-checked nor summed in this class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstFundTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private assetTagField As AttributeType

    ''' <summary>
    ''' Nothing in this class checks the pair of assetTag and seq for duplicates across records;
    ''' both values pass through exactly as assigned.
    ''' </summary>
    Private seqField As AttributeType

    Private fundTypeField As AttributeType

    Private fundField As AttributeType

    Private percentSplitField As AttributeType

    Private startDateField As AttributeType

    Private endDateField As AttributeType

    Private activeField As AttributeType

    Private fundAmountField As AttributeType

    Private entDateField As AttributeType

    Private entClerkField As AttributeType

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
            ' Each setter raises exactly once per assignment, so setting all thirteen properties
            ' in turn produces thirteen PropertyChanged events, one per name.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property

    Public Property fundType() As AttributeType
        Get
            Return Me.fundTypeField
        End Get
        Set
            Me.fundTypeField = value
            Me.RaisePropertyChanged("fundType")
        End Set
    End Property

    Public Property fund() As AttributeType
        Get
            Return Me.fundField
        End Get
        Set
            Me.fundField = value
            Me.RaisePropertyChanged("fund")
        End Set
    End Property

    Public Property percentSplit() As AttributeType
        Get
            Return Me.percentSplitField
        End Get
        Set
            Me.percentSplitField = value
            Me.RaisePropertyChanged("percentSplit")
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

    ''' <summary>
    ''' Stored as an AttributeType like its neighbours; this class attaches no meaning to the value
    ''' and does not tie it to startDate or endDate.
    ''' </summary>
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property

    Public Property fundAmount() As AttributeType
        Get
            Return Me.fundAmountField
        End Get
        Set
            Me.fundAmountField = value
            Me.RaisePropertyChanged("fundAmount")
        End Set
    End Property

    ''' <summary>
    ''' entDate and entClerk occur only in this attributes class, next to the editDate and editClerk
    ''' pair that all four attributes classes in this document carry.
    ''' </summary>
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
    ''' Called from all thirteen setters; a listener can tell which field changed only from the name
    ''' in the event args.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous XML type for the details element of AeAAstFundType; with no data members an instance
''' adds only an empty details element to the message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstFundTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous XML type for the attributes element of AeAAstLocHistType, holding sixteen
''' AttributeType properties; stagingArea comes last among both the fields and the properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstLocHistTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private transNumField As AttributeType

    Private assetTagField As AttributeType

    Private dateCreatedField As AttributeType

    Private createdByField As AttributeType

    Private instReadingField As AttributeType

    Private removeReadingField As AttributeType

    Private regionCodeField As AttributeType

    Private facIdField As AttributeType

    Private bldgField As AttributeType

    Private locationCodeField As AttributeType

    Private locIdField As AttributeType

    Private warehouseField As AttributeType

    Private binLocationField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Private stagingAreaField As AttributeType

    Public Property transNum() As AttributeType
        Get
            Return Me.transNumField
        End Get
        Set
            Me.transNumField = value
            Me.RaisePropertyChanged("transNum")
        End Set
    End Property

    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property

    Public Property dateCreated() As AttributeType
        Get
            Return Me.dateCreatedField
        End Get
        Set
            Me.dateCreatedField = value
            Me.RaisePropertyChanged("dateCreated")
        End Set
    End Property

    Public Property createdBy() As AttributeType
        Get
            Return Me.createdByField
        End Get
        Set
            Me.createdByField = value
            Me.RaisePropertyChanged("createdBy")
        End Set
    End Property

    ''' <summary>
    ''' instReading and removeReading are independent; nothing here compares them or requires one to
    ''' be set together with the other.
    ''' </summary>
    Public Property instReading() As AttributeType
        Get
            Return Me.instReadingField
        End Get
        Set
            Me.instReadingField = value
            Me.RaisePropertyChanged("instReading")
        End Set
    End Property

    Public Property removeReading() As AttributeType
        Get
            Return Me.removeReadingField
        End Get
        Set
            Me.removeReadingField = value
            Me.RaisePropertyChanged("removeReading")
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

    ''' <summary>
    ''' facId, bldg, locationCode, locId, warehouse and binLocation are separate values; setting one
    ''' never clears or changes another.
    ''' </summary>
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

    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property

    Public Property binLocation() As AttributeType
        Get
            Return Me.binLocationField
        End Get
        Set
            Me.binLocationField = value
            Me.RaisePropertyChanged("binLocation")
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

    Public Property stagingArea() As AttributeType
        Get
            Return Me.stagingAreaField
        End Get
        Set
            Me.stagingAreaField = value
            Me.RaisePropertyChanged("stagingArea")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Handles all sixteen setters in this class, so a bound view receives one event per field that
    ''' is assigned.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous XML type for the details element of AeAAstLocHistType; its attributes are listed in a
''' different order from the other classes, which has no effect because attribute order carries no
''' meaning.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAstLocHistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Declared for the interface only; no member of this class raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous XML type AeAAstAccountsTypeAttributes with eleven AttributeType properties, each
''' stored as given and announced under its own name after the store.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstAccountsTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private assetTagField As AttributeType

    Private seqField As AttributeType

    Private subLedgerField As AttributeType

    Private fundingCodeField As AttributeType

    Private subCodeField As AttributeType

    ''' <summary>
    ''' subPercent is stored without validation, so no limit on it is enforced in this class.
    ''' </summary>
    Private subPercentField As AttributeType

    Private startDateField As AttributeType

    Private endDateField As AttributeType

    Private lockedDistField As AttributeType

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

    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            Me.RaisePropertyChanged("subLedger")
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

    Public Property subPercent() As AttributeType
        Get
            Return Me.subPercentField
        End Get
        Set
            Me.subPercentField = value
            Me.RaisePropertyChanged("subPercent")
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

    ''' <summary>
    ''' Like subPercent, lockedDist is held as an opaque AttributeType; no setter here reacts to its
    ''' value or blocks other assignments because of it.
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
''' Anonymous XML type AeAAstAccountsTypeDetails with no data members; an instance serializes as an
''' empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstAccountsTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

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
Partial Public Class AeAAstOrgType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed as AeAAstOrgTypeAttributes; AeAAstOrgType follows the same attributes-then-details
    ''' pattern, with Order values 0 and 1 fixing the element sequence.
    ''' </summary>
    Private attributesField As AeAAstOrgTypeAttributes
    
    ''' <summary>
    ''' Nothing until assigned, in which case the details element is left out of the serialized
    ''' AeAAstOrgType.
    ''' </summary>
    Private detailsField As AeAAstOrgTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAstOrgTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstOrgTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by both setters of AeAAstOrgType, passing "attributes" or "details" as the changed
    ''' name.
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
Partial Public Class AeAAstVehicleType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes part of AeAAstVehicleType, written first because of the Order:=0 below.
    ''' </summary>
    Private attributesField As AeAAstVehicleTypeAttributes
    
    Private detailsField As AeAAstVehicleTypeDetails
    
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
    ''' The second element of AeAAstVehicleType; a new member added to this class would need an
    ''' Order value of its own to keep serialization working.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstVehicleTypeDetails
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeAAstWarrantyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes part of AeAAstWarrantyType; the wrapper adds no checks of its own, so
    ''' either part may be Nothing when the object is serialized.
    ''' </summary>
    Private attributesField As AeAAstWarrantyTypeAttributes
    
    Private detailsField As AeAAstWarrantyTypeDetails
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAstWarrantyTypeDetails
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
        ' Same RaiseEvent form as the other wrappers; when no handler is attached the call does
        ' nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
