' Defines the XML data classes for one web-service record: a header attributes class, a details
' container with three arrays, and the employee and asset line classes those arrays hold, each
' split into an attributes part and a details part. XmlSerializer reads and writes these objects
' through their public properties, so element names and nesting come from the property names, the
' array item attributes and the element Order attributes. Every property setter stores the value
' and then raises PropertyChanged through its class's own RaisePropertyChanged, so bound views see
' each assignment. The classes share no state; each instance holds only its own fields and its own
' event subscribers.
Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Header values of one record, each held as an AttributeType. AnonymousType:=true makes the
''' serializer treat this as an unnamed type nested inside its parent element, and the namespace
''' qualifies every child element. No property carries an element attribute, so each is written as
''' an element named exactly like the property; renaming a property changes the XML the service
''' receives and expects back. DebuggerStepThrough makes the debugger step over these accessors
''' instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Private backing fields are never serialized directly, because XmlSerializer works only on
    ''' public members; the properties below are the only path in and out.
    ''' </summary>
    Private moveIdField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private moTypeField As AttributeType
    
    Private reviewDateField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private ocCodeField As AttributeType
    
    Private requestorField As AttributeType
    
    Private contactField As AttributeType
    
    Private contactPhField As AttributeType
    
    Private contactMcField As AttributeType
    
    Private managerCompanyIdField As AttributeType
    
    Private managerDeptIdField As AttributeType
    
    Private managerOcCodeField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private estLaborField As AttributeType
    
    Private estMaterialField As AttributeType
    
    Private estEquipmentField As AttributeType
    
    Private estContractField As AttributeType
    
    Private entDateField As AttributeType
    
    Private entClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The setter assigns first and raises afterwards, so a handler that reads moveId inside the
    ''' event sees the new value. No comparison with the old value is made, so assigning the same
    ''' object again still fires the event.
    ''' </summary>
    Public Property moveId() As AttributeType
        Get
            Return Me.moveIdField
        End Get
        Set
            Me.moveIdField = value
            ' The literal must match the property name exactly, because listeners such as data
            ' bindings match on this string; renaming the property without updating the literal
            ' makes the notification miss its subscribers with no error.
            Me.RaisePropertyChanged("moveId")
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
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property moType() As AttributeType
        Get
            Return Me.moTypeField
        End Get
        Set
            Me.moTypeField = value
            Me.RaisePropertyChanged("moType")
        End Set
    End Property
    
    ''' <summary>
    ''' No conversion or validation happens here; whatever value is assigned, including Nothing, is
    ''' stored as is. A property left as Nothing is omitted from the XML rather than written as an
    ''' empty element.
    ''' </summary>
    Public Property reviewDate() As AttributeType
        Get
            Return Me.reviewDateField
        End Get
        Set
            Me.reviewDateField = value
            Me.RaisePropertyChanged("reviewDate")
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
    
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    Public Property requestor() As AttributeType
        Get
            Return Me.requestorField
        End Get
        Set
            Me.requestorField = value
            Me.RaisePropertyChanged("requestor")
        End Set
    End Property
    
    Public Property contact() As AttributeType
        Get
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
            Me.RaisePropertyChanged("contact")
        End Set
    End Property
    
    Public Property contactPh() As AttributeType
        Get
            Return Me.contactPhField
        End Get
        Set
            Me.contactPhField = value
            Me.RaisePropertyChanged("contactPh")
        End Set
    End Property
    
    Public Property contactMc() As AttributeType
        Get
            Return Me.contactMcField
        End Get
        Set
            Me.contactMcField = value
            Me.RaisePropertyChanged("contactMc")
        End Set
    End Property
    
    ''' <summary>
    ''' The manager* properties are separate from companyId, deptId and ocCode; setting one group
    ''' never fills in the other.
    ''' </summary>
    Public Property managerCompanyId() As AttributeType
        Get
            Return Me.managerCompanyIdField
        End Get
        Set
            Me.managerCompanyIdField = value
            Me.RaisePropertyChanged("managerCompanyId")
        End Set
    End Property
    
    Public Property managerDeptId() As AttributeType
        Get
            Return Me.managerDeptIdField
        End Get
        Set
            Me.managerDeptIdField = value
            Me.RaisePropertyChanged("managerDeptId")
        End Set
    End Property
    
    Public Property managerOcCode() As AttributeType
        Get
            Return Me.managerOcCodeField
        End Get
        Set
            Me.managerOcCodeField = value
            Me.RaisePropertyChanged("managerOcCode")
        End Set
    End Property
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    ''' <summary>
    ''' The four est* properties are independent values; nothing in this class sums them or checks
    ''' them against each other.
    ''' </summary>
    Public Property estLabor() As AttributeType
        Get
            Return Me.estLaborField
        End Get
        Set
            Me.estLaborField = value
            Me.RaisePropertyChanged("estLabor")
        End Set
    End Property
    
    Public Property estMaterial() As AttributeType
        Get
            Return Me.estMaterialField
        End Get
        Set
            Me.estMaterialField = value
            Me.RaisePropertyChanged("estMaterial")
        End Set
    End Property
    
    Public Property estEquipment() As AttributeType
        Get
            Return Me.estEquipmentField
        End Get
        Set
            Me.estEquipmentField = value
            Me.RaisePropertyChanged("estEquipment")
        End Set
    End Property
    
    Public Property estContract() As AttributeType
        Get
            Return Me.estContractField
        End Get
        Set
            Me.estContractField = value
            Me.RaisePropertyChanged("estContract")
        End Set
    End Property
    
    ''' <summary>
    ''' entDate/entClerk and editDate/editClerk are plain settable values; this class does not stamp
    ''' them when other properties change.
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
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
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
    ''' VB's Event syntax creates a hidden delegate field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by every setter in this class after it updates its field; Protected, so a derived
    ''' class can raise notifications for its own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means that if the last handler is removed on
        ' another thread after the Nothing check, the call still goes to the non-null snapshot
        ' instead of failing.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, which is the case during plain construction
        ' and while XmlSerializer fills a new object, so the call is skipped.
        If (Not (handler) Is Nothing) Then
            ' A multicast delegate calls each subscriber in turn; an exception thrown by one
            ' handler propagates back out of the setter, after the field has already been changed.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Container for the three line lists of a record. Each property is an array that the serializer
''' writes as a wrapper element named after the property, holding one child element per entry; the
''' item names come from the XmlArrayItem attributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Arrays are held and returned by reference, so changing an element of the returned array
    ''' alters this object's contents without raising PropertyChanged; the event fires only when a
    ''' whole array is assigned.
    ''' </summary>
    Private aeMoEmployeeDListField() As AeMoEmployeeDType
    
    Private aeMoAssetDListField() As AeMoAssetDType
    
    Private aeMoEUdfListField() As AeMoEUdfType
    
    ''' <summary>
    ''' Sets each entry's element name: for example, an array of two employee lines is written as an
    ''' aeMoEmployeeDList element containing two aeMoEmployeeD elements. IsNullable:=false means a
    ''' Nothing entry is not written as an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEmployeeD", IsNullable:=false)>  _
    Public Property aeMoEmployeeDList() As AeMoEmployeeDType()
        Get
            Return Me.aeMoEmployeeDListField
        End Get
        Set
            Me.aeMoEmployeeDListField = value
            Me.RaisePropertyChanged("aeMoEmployeeDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper-plus-items layout as the employee list, with each entry written as an
    ''' aeMoAssetD element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeMoAssetD", IsNullable:=false)>  _
    Public Property aeMoAssetDList() As AeMoAssetDType()
        Get
            Return Me.aeMoAssetDListField
        End Get
        Set
            Me.aeMoAssetDListField = value
            Me.RaisePropertyChanged("aeMoAssetDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are written as aeMoEUdf elements; AeMoEUdfType is used only as the item type here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEUdf", IsNullable:=false)>  _
    Public Property aeMoEUdfList() As AeMoEUdfType()
        Get
            Return Me.aeMoEUdfListField
        End Get
        Set
            Me.aeMoEUdfListField = value
            Me.RaisePropertyChanged("aeMoEUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by all three array setters; subscribers receive the array property's name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same snapshot-then-invoke sequence as in the header class; a Nothing delegate means no
    ''' listeners, so nothing is called.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' A named XML type in the service namespace, used as the item type of aeMoEmployeeDList. Each
''' entry pairs one attributes element with one details element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoEmployeeDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeMoEmployeeDTypeAttributes
    
    Private detailsField As AeMoEmployeeDTypeDetails
    
    ''' <summary>
    ''' Order values fix attributes before details when writing, and the serializer expects that
    ''' sequence when reading. Once any member uses Order, XmlSerializer requires every serialized
    ''' member of the class to declare one, so a property added here needs its own Order or building
    ''' the serializer throws.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeMoEmployeeDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes; swapping the two numbers would reverse the element
    ''' sequence the service sees.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeMoEmployeeDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised only by the two setters above, each time a whole attributes or details object is
    ''' assigned, not when a property inside that object changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Values for one employee line: moveId and seq, paired from* and to* location properties, and
''' requested, estimated and actual dates. Compared with the asset attributes class it has
''' shopPerson in place of assetTag and adds fromStartDate, fromTranxNo, percentOccupancy and sqft;
''' the other property names match, so code copying between the two has to deal with those
''' differences.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoEmployeeDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' moveId and seq are plain values; nothing here checks that a line's moveId matches the
    ''' header's moveId or that seq values are unique within a list.
    ''' </summary>
    Private moveIdField As AttributeType
    
    Private seqField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' The from* and to* groups are independent; setting one side neither copies nor clears the
    ''' other, so a line can carry a partial origin or destination.
    ''' </summary>
    Private fromRegionCodeField As AttributeType
    
    Private fromFacIdField As AttributeType
    
    Private fromBldgField As AttributeType
    
    Private fromLocationCodeField As AttributeType
    
    Private fromLocIdField As AttributeType
    
    Private toRegionCodeField As AttributeType
    
    Private toFacIdField As AttributeType
    
    Private toBldgField As AttributeType
    
    Private toLocationCodeField As AttributeType
    
    Private toLocIdField As AttributeType
    
    ''' <summary>
    ''' The three date properties are stored separately with no ordering check, so an actual date
    ''' earlier than the requested date is accepted.
    ''' </summary>
    Private requestedDateField As AttributeType
    
    Private estimatedDateField As AttributeType
    
    Private actualDateField As AttributeType
    
    Private fromStartDateField As AttributeType
    
    Private fromTranxNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' No range checks apply; a percentOccupancy above 100 or a negative sqft is stored and
    ''' serialized like any other value.
    ''' </summary>
    Private percentOccupancyField As AttributeType
    
    Private sqftField As AttributeType
    
    ''' <summary>
    ''' Each setter in this class follows the assign-then-notify sequence, and its literal name must
    ''' track the property name.
    ''' </summary>
    Public Property moveId() As AttributeType
        Get
            Return Me.moveIdField
        End Get
        Set
            Me.moveIdField = value
            Me.RaisePropertyChanged("moveId")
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
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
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
    
    Public Property fromRegionCode() As AttributeType
        Get
            Return Me.fromRegionCodeField
        End Get
        Set
            Me.fromRegionCodeField = value
            Me.RaisePropertyChanged("fromRegionCode")
        End Set
    End Property
    
    Public Property fromFacId() As AttributeType
        Get
            Return Me.fromFacIdField
        End Get
        Set
            Me.fromFacIdField = value
            Me.RaisePropertyChanged("fromFacId")
        End Set
    End Property
    
    Public Property fromBldg() As AttributeType
        Get
            Return Me.fromBldgField
        End Get
        Set
            Me.fromBldgField = value
            Me.RaisePropertyChanged("fromBldg")
        End Set
    End Property
    
    Public Property fromLocationCode() As AttributeType
        Get
            Return Me.fromLocationCodeField
        End Get
        Set
            Me.fromLocationCodeField = value
            Me.RaisePropertyChanged("fromLocationCode")
        End Set
    End Property
    
    Public Property fromLocId() As AttributeType
        Get
            Return Me.fromLocIdField
        End Get
        Set
            Me.fromLocIdField = value
            Me.RaisePropertyChanged("fromLocId")
        End Set
    End Property
    
    Public Property toRegionCode() As AttributeType
        Get
            Return Me.toRegionCodeField
        End Get
        Set
            Me.toRegionCodeField = value
            Me.RaisePropertyChanged("toRegionCode")
        End Set
    End Property
    
    Public Property toFacId() As AttributeType
        Get
            Return Me.toFacIdField
        End Get
        Set
            Me.toFacIdField = value
            Me.RaisePropertyChanged("toFacId")
        End Set
    End Property
    
    Public Property toBldg() As AttributeType
        Get
            Return Me.toBldgField
        End Get
        Set
            Me.toBldgField = value
            Me.RaisePropertyChanged("toBldg")
        End Set
    End Property
    
    Public Property toLocationCode() As AttributeType
        Get
            Return Me.toLocationCodeField
        End Get
        Set
            Me.toLocationCodeField = value
            Me.RaisePropertyChanged("toLocationCode")
        End Set
    End Property
    
    Public Property toLocId() As AttributeType
        Get
            Return Me.toLocIdField
        End Get
        Set
            Me.toLocIdField = value
            Me.RaisePropertyChanged("toLocId")
        End Set
    End Property
    
    Public Property requestedDate() As AttributeType
        Get
            Return Me.requestedDateField
        End Get
        Set
            Me.requestedDateField = value
            Me.RaisePropertyChanged("requestedDate")
        End Set
    End Property
    
    Public Property estimatedDate() As AttributeType
        Get
            Return Me.estimatedDateField
        End Get
        Set
            Me.estimatedDateField = value
            Me.RaisePropertyChanged("estimatedDate")
        End Set
    End Property
    
    Public Property actualDate() As AttributeType
        Get
            Return Me.actualDateField
        End Get
        Set
            Me.actualDateField = value
            Me.RaisePropertyChanged("actualDate")
        End Set
    End Property
    
    Public Property fromStartDate() As AttributeType
        Get
            Return Me.fromStartDateField
        End Get
        Set
            Me.fromStartDateField = value
            Me.RaisePropertyChanged("fromStartDate")
        End Set
    End Property
    
    Public Property fromTranxNo() As AttributeType
        Get
            Return Me.fromTranxNoField
        End Get
        Set
            Me.fromTranxNoField = value
            Me.RaisePropertyChanged("fromTranxNo")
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
    
    Public Property percentOccupancy() As AttributeType
        Get
            Return Me.percentOccupancyField
        End Get
        Set
            Me.percentOccupancyField = value
            Me.RaisePropertyChanged("percentOccupancy")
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
    
    ''' <summary>
    ''' Fires once per property assignment; assigning several properties in a row raises one event
    ''' each, in the order they are set.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Invoked only from this class's setters; handlers run on the thread that performed the
    ''' assignment.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Has no data properties, so it is written as an empty details element and RaisePropertyChanged is
''' never called from inside the class. Its PropertyChanged event fires only if a derived class
''' calls RaisePropertyChanged. If the parent's details property is Nothing, the element is omitted
''' altogether.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoEmployeeDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Subscribing is allowed, but with no setters here no notification ever arrives from this
    ''' class itself.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' A named XML type used as the item type of aeMoAssetDList, laid out like the employee line: one
''' attributes element followed by one details element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoAssetDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeMoAssetDTypeAttributes
    
    Private detailsField As AeMoAssetDTypeDetails
    
    ''' <summary>
    ''' The Order rule applies here as in the employee line: every serialized member needs an Order
    ''' value, and 0 puts attributes first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeMoAssetDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes in both writing and reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeMoAssetDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised only when a whole attributes or details object is replaced, not for changes inside
    ''' them.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoAssetDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private moveIdField As AttributeType
    
    Private seqField As AttributeType
    
    ''' <summary>
    ''' assetTag stands where the employee line has shopPerson; it is an ordinary AttributeType with
    ''' no lookup or format check in this class.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' As in the employee line, origin and destination properties are set independently and a
    ''' partial location is accepted.
    ''' </summary>
    Private fromRegionCodeField As AttributeType
    
    Private fromFacIdField As AttributeType
    
    Private fromBldgField As AttributeType
    
    Private fromLocationCodeField As AttributeType
    
    Private fromLocIdField As AttributeType
    
    Private toRegionCodeField As AttributeType
    
    Private toFacIdField As AttributeType
    
    Private toBldgField As AttributeType
    
    Private toLocationCodeField As AttributeType
    
    Private toLocIdField As AttributeType
    
    Private requestedDateField As AttributeType
    
    Private estimatedDateField As AttributeType
    
    Private actualDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property moveId() As AttributeType
        Get
            Return Me.moveIdField
        End Get
        Set
            Me.moveIdField = value
            Me.RaisePropertyChanged("moveId")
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
    
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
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
    
    Public Property fromRegionCode() As AttributeType
        Get
            Return Me.fromRegionCodeField
        End Get
        Set
            Me.fromRegionCodeField = value
            Me.RaisePropertyChanged("fromRegionCode")
        End Set
    End Property
    
    Public Property fromFacId() As AttributeType
        Get
            Return Me.fromFacIdField
        End Get
        Set
            Me.fromFacIdField = value
            Me.RaisePropertyChanged("fromFacId")
        End Set
    End Property
    
    Public Property fromBldg() As AttributeType
        Get
            Return Me.fromBldgField
        End Get
        Set
            Me.fromBldgField = value
            Me.RaisePropertyChanged("fromBldg")
        End Set
    End Property
    
    Public Property fromLocationCode() As AttributeType
        Get
            Return Me.fromLocationCodeField
        End Get
        Set
            Me.fromLocationCodeField = value
            Me.RaisePropertyChanged("fromLocationCode")
        End Set
    End Property
    
    Public Property fromLocId() As AttributeType
        Get
            Return Me.fromLocIdField
        End Get
        Set
            Me.fromLocIdField = value
            Me.RaisePropertyChanged("fromLocId")
        End Set
    End Property
    
    Public Property toRegionCode() As AttributeType
        Get
            Return Me.toRegionCodeField
        End Get
        Set
            Me.toRegionCodeField = value
            Me.RaisePropertyChanged("toRegionCode")
        End Set
    End Property
    
    Public Property toFacId() As AttributeType
        Get
            Return Me.toFacIdField
        End Get
        Set
            Me.toFacIdField = value
            Me.RaisePropertyChanged("toFacId")
        End Set
    End Property
    
    Public Property toBldg() As AttributeType
        Get
            Return Me.toBldgField
        End Get
        Set
            Me.toBldgField = value
            Me.RaisePropertyChanged("toBldg")
        End Set
    End Property
    
    Public Property toLocationCode() As AttributeType
        Get
            Return Me.toLocationCodeField
        End Get
        Set
            Me.toLocationCodeField = value
            Me.RaisePropertyChanged("toLocationCode")
        End Set
    End Property
    
    Public Property toLocId() As AttributeType
        Get
            Return Me.toLocIdField
        End Get
        Set
            Me.toLocIdField = value
            Me.RaisePropertyChanged("toLocId")
        End Set
    End Property
    
    ''' <summary>
    ''' Requested, estimated and actual dates are three separate values with no ordering or presence
    ''' rule enforced here.
    ''' </summary>
    Public Property requestedDate() As AttributeType
        Get
            Return Me.requestedDateField
        End Get
        Set
            Me.requestedDateField = value
            Me.RaisePropertyChanged("requestedDate")
        End Set
    End Property
    
    Public Property estimatedDate() As AttributeType
        Get
            Return Me.estimatedDateField
        End Get
        Set
            Me.estimatedDateField = value
            Me.RaisePropertyChanged("estimatedDate")
        End Set
    End Property
    
    Public Property actualDate() As AttributeType
        Get
            Return Me.actualDateField
        End Get
        Set
            Me.actualDateField = value
            Me.RaisePropertyChanged("actualDate")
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
    ''' Raised once per assignment to any of the properties above, even when the same value is
    ''' assigned again.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Another empty details class: no properties, so it is written as an empty element, and a Nothing
''' reference in the parent means the element is left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoAssetDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Never reached from within this class, since it has no setters; only a derived class could
    ''' call it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
