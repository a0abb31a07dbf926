' Defines plain data classes that XmlSerializer reads from and writes to XML in a single
' web-service namespace, one class per element level. AeSBldCTypeDetails holds fifteen child
' arrays, among them AeBLocDType records. Each AeBLocDType pairs an AeBLocDTypeAttributes object
' of forty-one values with an AeBLocDTypeDetails object of nine further arrays, one of which holds
' AeBLocContactsType records built the same attributes-then-details way. Every property setter
' stores the reference it is given and then raises PropertyChanged with the property's own name,
' so a bound listener sees each assignment. Nothing here validates, copies or defaults values, and
' each class carries its own event and helper rather than sharing a base.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' XmlType places this class's elements in the given namespace, and AnonymousType:=True maps it to
''' a schema type declared inline within its parent element, so it cannot be referred to by type
''' name. Serializable also permits runtime formatters, DebuggerStepThrough makes the debugger step
''' over these accessors, and DesignerCategory("code") keeps design tools opening the class as code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=True)> _
Public Class AeSBldCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every array field stays Nothing until a caller or the deserializer assigns it. When the
    ''' incoming XML lacks the wrapper element, the field stays unset, so code reading these lists
    ''' must test for Nothing before looping.
    ''' </summary>
    Private aeBLocDListField() As AeBLocDType
    
    Private aeGisBldgListField() As AeGisBldgType
    
    Private aeSBldAccountsListField() As AeSBldAccountsType
    
    Private aeSBldContactsListField() As AeSBldContactsType
    
    Private aeSBldCUdfListField() As AeSBldCUdfType
    
    Private aeSBldCZoneCodeListField() As AeSBldCZoneCodeType
    
    Private aeSBldEListField() As AeSBldEType
    
    Private aeSBldHListField() As AeSBldHType
    
    Private aeSBldPListField() As AeSBldPType
    
    Private aeSBldShpSupListField() As AeSBldShpSupType
    
    Private aeSFlrDListField() As AeSFlrDType
    
    Private aeUtlBldDistListField() As AeUtlBldDistType
    
    Private aeUtlBldDistOffsetListField() As AeUtlBldDistOffsetType
    
    Private aeUmBldDistListField() As AeUmBldDistType
    
    Private aeUmBldDistOffsetListField() As AeUmBldDistOffsetType
    
    ''' <summary>
    ''' XmlArrayItem makes this property serialize as a wrapper element named aeBLocDList, holding
    ''' one aeBLocD child per array entry. IsNullable:=false means entries are never written with
    ''' xsi:nil. The item name must match the schema for round trips to succeed, and the other list
    ''' properties follow the same pattern with their own item names.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocD", IsNullable:=false)>  _
    Public Property aeBLocDList() As AeBLocDType()
        Get
            ' Returns the stored array itself, not a copy. A caller that changes an element
            ' through this reference changes the object's data without any PropertyChanged
            ' notification.
            Return Me.aeBLocDListField
        End Get
        Set
            ' The setter keeps the caller's array reference and does not compare it with the old
            ' one. For example, assigning an array {a, b}, then setting element 0 to c, then
            ' assigning the same array again raises aeBLocDList exactly twice: once per assignment
            ' and none for the element change.
            Me.aeBLocDListField = value
            ' The string must equal the property name exactly, because listeners such as data
            ' bindings match on it, and renaming the property without this literal silently stops
            ' their updates. The event fires after the field is written, so a handler reading the
            ' property already sees the new value.
            Me.RaisePropertyChanged("aeBLocDList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeGisBldg", IsNullable:=false)>  _
    Public Property aeGisBldgList() As AeGisBldgType()
        Get
            Return Me.aeGisBldgListField
        End Get
        Set
            Me.aeGisBldgListField = value
            Me.RaisePropertyChanged("aeGisBldgList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldAccounts", IsNullable:=false)>  _
    Public Property aeSBldAccountsList() As AeSBldAccountsType()
        Get
            Return Me.aeSBldAccountsListField
        End Get
        Set
            Me.aeSBldAccountsListField = value
            Me.RaisePropertyChanged("aeSBldAccountsList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldContacts", IsNullable:=false)>  _
    Public Property aeSBldContactsList() As AeSBldContactsType()
        Get
            Return Me.aeSBldContactsListField
        End Get
        Set
            Me.aeSBldContactsListField = value
            Me.RaisePropertyChanged("aeSBldContactsList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCUdf", IsNullable:=false)>  _
    Public Property aeSBldCUdfList() As AeSBldCUdfType()
        Get
            Return Me.aeSBldCUdfListField
        End Get
        Set
            Me.aeSBldCUdfListField = value
            Me.RaisePropertyChanged("aeSBldCUdfList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCZoneCode", IsNullable:=false)>  _
    Public Property aeSBldCZoneCodeList() As AeSBldCZoneCodeType()
        Get
            Return Me.aeSBldCZoneCodeListField
        End Get
        Set
            Me.aeSBldCZoneCodeListField = value
            Me.RaisePropertyChanged("aeSBldCZoneCodeList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldE", IsNullable:=false)>  _
    Public Property aeSBldEList() As AeSBldEType()
        Get
            Return Me.aeSBldEListField
        End Get
        Set
            Me.aeSBldEListField = value
            Me.RaisePropertyChanged("aeSBldEList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldH", IsNullable:=false)>  _
    Public Property aeSBldHList() As AeSBldHType()
        Get
            Return Me.aeSBldHListField
        End Get
        Set
            Me.aeSBldHListField = value
            Me.RaisePropertyChanged("aeSBldHList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldP", IsNullable:=false)>  _
    Public Property aeSBldPList() As AeSBldPType()
        Get
            Return Me.aeSBldPListField
        End Get
        Set
            Me.aeSBldPListField = value
            Me.RaisePropertyChanged("aeSBldPList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBldShpSup", IsNullable:=false)>  _
    Public Property aeSBldShpSupList() As AeSBldShpSupType()
        Get
            Return Me.aeSBldShpSupListField
        End Get
        Set
            Me.aeSBldShpSupListField = value
            Me.RaisePropertyChanged("aeSBldShpSupList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSFlrD", IsNullable:=false)>  _
    Public Property aeSFlrDList() As AeSFlrDType()
        Get
            Return Me.aeSFlrDListField
        End Get
        Set
            Me.aeSFlrDListField = value
            Me.RaisePropertyChanged("aeSFlrDList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUtlBldDist", IsNullable:=false)>  _
    Public Property aeUtlBldDistList() As AeUtlBldDistType()
        Get
            Return Me.aeUtlBldDistListField
        End Get
        Set
            Me.aeUtlBldDistListField = value
            Me.RaisePropertyChanged("aeUtlBldDistList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUtlBldDistOffset", IsNullable:=false)>  _
    Public Property aeUtlBldDistOffsetList() As AeUtlBldDistOffsetType()
        Get
            Return Me.aeUtlBldDistOffsetListField
        End Get
        Set
            Me.aeUtlBldDistOffsetListField = value
            Me.RaisePropertyChanged("aeUtlBldDistOffsetList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmBldDist", IsNullable:=false)>  _
    Public Property aeUmBldDistList() As AeUmBldDistType()
        Get
            Return Me.aeUmBldDistListField
        End Get
        Set
            Me.aeUmBldDistListField = value
            Me.RaisePropertyChanged("aeUmBldDistList")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the last of fifteen list properties, all following the same store-then-notify
    ''' pattern. Adding another needs a backing array field, an XmlArrayItem with the schema's item
    ''' element name, and a setter raising its exact property name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmBldDistOffset", IsNullable:=false)>  _
    Public Property aeUmBldDistOffsetList() As AeUmBldDistOffsetType()
        Get
            Return Me.aeUmBldDistOffsetListField
        End Get
        Set
            Me.aeUmBldDistOffsetListField = value
            Me.RaisePropertyChanged("aeUmBldDistOffsetList")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged for this class alone. Handlers receive the instance as
    ''' sender and the property name in the event args. A freshly created object has no handlers, so
    ''' the setter calls the deserializer makes while filling it notify no one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so only this class and any subclass can trigger notifications. A subclass adding
    ''' properties can call it with its own property names.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ' Handlers run synchronously on the caller's thread, and an exception thrown by one
        ' propagates out of the property setter after the field has already been changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the details classes, this type is not anonymous, so it maps to a named schema type in the
''' same namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both fields start as Nothing. A record can be serialized with either part unset, in which
    ''' case that element is simply not written.
    ''' </summary>
    Private attributesField As AeBLocDTypeAttributes
    
    Private detailsField As AeBLocDTypeDetails
    
    ''' <summary>
    ''' Order:=0 and Order:=1 force the attributes element to be written before details. Once any
    ''' member of a class uses Order, XmlSerializer requires every serialized member of that class
    ''' to carry one, so a new property here needs an Order value too or building the serializer
    ''' fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBLocDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' With Order 1, details always follows attributes in the output, whatever order a caller
    ''' assigns the two properties in.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBLocDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own copy of this event, so subscribing to an AeBLocDType does not
    ''' surface changes made inside its attributes or details objects. A listener must subscribe to
    ''' those nested instances separately.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the values of one AeBLocDType record, each wrapped in AttributeType rather than a
''' primitive, so every value travels as its own element of that type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=True)> _
Public Class AeBLocDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These members carry no XML attributes, so each property serializes as a child element named
    ''' exactly after the property, in declaration order. Moving a declaration changes the element
    ''' order in the output. Because XML names are case sensitive, renaming a property changes the
    ''' element the serializer reads and writes.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    Private flrIdField As AttributeType
    
    Private locIdField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private locTypeField As AttributeType
    
    Private locStatusField As AttributeType
    
    Private ocCodeField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private usableSqftField As AttributeType
    
    Private grossSqftField As AttributeType
    
    Private polySqftField As AttributeType
    
    Private userGrossField As AttributeType
    
    Private userRentableField As AttributeType
    
    Private userUseableField As AttributeType
    
    Private objectHandleField As AttributeType
    
    Private roomTextHandleField As AttributeType
    
    Private hazmatField As AttributeType
    
    Private confineSpaceField As AttributeType
    
    Private userAssignableField As AttributeType
    
    Private grossObjHandleField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private spaceTypeField As AttributeType
    
    Private parentLocationCodeField As AttributeType
    
    Private parentLocIdField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private longDescField As AttributeType
    
    Private capacityField As AttributeType
    
    Private userNonassignableSqftField As AttributeType
    
    Private surveySqftRollupField As AttributeType
    
    Private gisLayerField As AttributeType
    
    Private latitudeField As AttributeType
    
    Private longitudeField As AttributeType
    
    Private altitudeField As AttributeType
    
    Private usageCodeField As AttributeType
    
    Private assignmentIdField As AttributeType
    
    Private docIdField As AttributeType
    
    ''' <summary>
    ''' Like every member of this class, the setter stores the reference without validation. An
    ''' unset value stays Nothing, and its element is left out of the output rather than written
    ''' empty.
    ''' </summary>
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
    
    Public Property flrId() As AttributeType
        Get
            Return Me.flrIdField
        End Get
        Set
            Me.flrIdField = value
            Me.RaisePropertyChanged("flrId")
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
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Property locType() As AttributeType
        Get
            Return Me.locTypeField
        End Get
        Set
            Me.locTypeField = value
            Me.RaisePropertyChanged("locType")
        End Set
    End Property
    
    Public Property locStatus() As AttributeType
        Get
            Return Me.locStatusField
        End Get
        Set
            Me.locStatusField = value
            Me.RaisePropertyChanged("locStatus")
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
    ''' Sqft-named values such as this one are held as AttributeType objects, not numbers. This
    ''' class therefore performs no arithmetic, rounding or consistency check between, for example,
    ''' usableSqft and grossSqft.
    ''' </summary>
    Public Property usableSqft() As AttributeType
        Get
            Return Me.usableSqftField
        End Get
        Set
            Me.usableSqftField = value
            Me.RaisePropertyChanged("usableSqft")
        End Set
    End Property
    
    Public Property grossSqft() As AttributeType
        Get
            Return Me.grossSqftField
        End Get
        Set
            Me.grossSqftField = value
            Me.RaisePropertyChanged("grossSqft")
        End Set
    End Property
    
    Public Property polySqft() As AttributeType
        Get
            Return Me.polySqftField
        End Get
        Set
            Me.polySqftField = value
            Me.RaisePropertyChanged("polySqft")
        End Set
    End Property
    
    Public Property userGross() As AttributeType
        Get
            Return Me.userGrossField
        End Get
        Set
            Me.userGrossField = value
            Me.RaisePropertyChanged("userGross")
        End Set
    End Property
    
    Public Property userRentable() As AttributeType
        Get
            Return Me.userRentableField
        End Get
        Set
            Me.userRentableField = value
            Me.RaisePropertyChanged("userRentable")
        End Set
    End Property
    
    Public Property userUseable() As AttributeType
        Get
            Return Me.userUseableField
        End Get
        Set
            Me.userUseableField = value
            Me.RaisePropertyChanged("userUseable")
        End Set
    End Property
    
    Public Property objectHandle() As AttributeType
        Get
            Return Me.objectHandleField
        End Get
        Set
            Me.objectHandleField = value
            Me.RaisePropertyChanged("objectHandle")
        End Set
    End Property
    
    Public Property roomTextHandle() As AttributeType
        Get
            Return Me.roomTextHandleField
        End Get
        Set
            Me.roomTextHandleField = value
            Me.RaisePropertyChanged("roomTextHandle")
        End Set
    End Property
    
    Public Property hazmat() As AttributeType
        Get
            Return Me.hazmatField
        End Get
        Set
            Me.hazmatField = value
            Me.RaisePropertyChanged("hazmat")
        End Set
    End Property
    
    Public Property confineSpace() As AttributeType
        Get
            Return Me.confineSpaceField
        End Get
        Set
            Me.confineSpaceField = value
            Me.RaisePropertyChanged("confineSpace")
        End Set
    End Property
    
    Public Property userAssignable() As AttributeType
        Get
            Return Me.userAssignableField
        End Get
        Set
            Me.userAssignableField = value
            Me.RaisePropertyChanged("userAssignable")
        End Set
    End Property
    
    Public Property grossObjHandle() As AttributeType
        Get
            Return Me.grossObjHandleField
        End Get
        Set
            Me.grossObjHandleField = value
            Me.RaisePropertyChanged("grossObjHandle")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate is likewise an AttributeType, so no date conversion happens here; the caller gets
    ''' back whatever AttributeType the deserializer built.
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
    
    Public Property spaceType() As AttributeType
        Get
            Return Me.spaceTypeField
        End Get
        Set
            Me.spaceTypeField = value
            Me.RaisePropertyChanged("spaceType")
        End Set
    End Property
    
    Public Property parentLocationCode() As AttributeType
        Get
            Return Me.parentLocationCodeField
        End Get
        Set
            Me.parentLocationCodeField = value
            Me.RaisePropertyChanged("parentLocationCode")
        End Set
    End Property
    
    Public Property parentLocId() As AttributeType
        Get
            Return Me.parentLocIdField
        End Get
        Set
            Me.parentLocIdField = value
            Me.RaisePropertyChanged("parentLocId")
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
    
    Public Property capacity() As AttributeType
        Get
            Return Me.capacityField
        End Get
        Set
            Me.capacityField = value
            Me.RaisePropertyChanged("capacity")
        End Set
    End Property
    
    Public Property userNonassignableSqft() As AttributeType
        Get
            Return Me.userNonassignableSqftField
        End Get
        Set
            Me.userNonassignableSqftField = value
            Me.RaisePropertyChanged("userNonassignableSqft")
        End Set
    End Property
    
    Public Property surveySqftRollup() As AttributeType
        Get
            Return Me.surveySqftRollupField
        End Get
        Set
            Me.surveySqftRollupField = value
            Me.RaisePropertyChanged("surveySqftRollup")
        End Set
    End Property
    
    Public Property gisLayer() As AttributeType
        Get
            Return Me.gisLayerField
        End Get
        Set
            Me.gisLayerField = value
            Me.RaisePropertyChanged("gisLayer")
        End Set
    End Property
    
    ''' <summary>
    ''' latitude, longitude and altitude are three independent AttributeType values. Setting one
    ''' raises only its own notification, so a listener that needs a consistent position must handle
    ''' all three names.
    ''' </summary>
    Public Property latitude() As AttributeType
        Get
            Return Me.latitudeField
        End Get
        Set
            Me.latitudeField = value
            Me.RaisePropertyChanged("latitude")
        End Set
    End Property
    
    Public Property longitude() As AttributeType
        Get
            Return Me.longitudeField
        End Get
        Set
            Me.longitudeField = value
            Me.RaisePropertyChanged("longitude")
        End Set
    End Property
    
    Public Property altitude() As AttributeType
        Get
            Return Me.altitudeField
        End Get
        Set
            Me.altitudeField = value
            Me.RaisePropertyChanged("altitude")
        End Set
    End Property
    
    Public Property usageCode() As AttributeType
        Get
            Return Me.usageCodeField
        End Get
        Set
            Me.usageCodeField = value
            Me.RaisePropertyChanged("usageCode")
        End Set
    End Property
    
    Public Property assignmentId() As AttributeType
        Get
            Return Me.assignmentIdField
        End Get
        Set
            Me.assignmentIdField = value
            Me.RaisePropertyChanged("assignmentId")
        End Set
    End Property
    
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    ''' <summary>
    ''' Forty-one properties feed this one event, and every assignment to any of them raises it. A
    ''' handler that cares about only some of them should filter on PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called from every setter in this class after the field is assigned. A name that is not a
    ''' property of this class would still be raised, and listeners would match it to nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Groups the nine child arrays of one AeBLocDType record. As in AeSBldCTypeDetails, each list is
''' Nothing until assigned and is emitted as a wrapper element with one named item per entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=True)> _
Public Class AeBLocDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Element types such as AeBLocContactsType are themselves records with attributes and details,
    ''' so these lists can nest records further. Serializing one AeBLocDType walks every non-Nothing
    ''' array beneath it.
    ''' </summary>
    Private aeBLocContactsListField() As AeBLocContactsType
    
    Private aeBLocDUdfListField() As AeBLocDUdfType
    
    Private aeBLocDZoneCodeListField() As AeBLocDZoneCodeType
    
    Private aeGisLocationListField() As AeGisLocationType
    
    Private aeSLocGrantListField() As AeSLocGrantType
    
    Private aeSLocProgramListField() As AeSLocProgramType
    
    Private aeSPcoDListField() As AeSPcoDType
    
    Private aeUmLocDistListField() As AeUmLocDistType
    
    Private aeUmLocDistOffsetListField() As AeUmLocDistOffsetType
    
    ''' <summary>
    ''' Items are written as aeBLocContacts elements inside an aeBLocContactsList wrapper. A
    ''' zero-length array still produces an empty wrapper while Nothing produces no element, so
    ''' callers choose between the two by assigning an empty array or leaving the property unset.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocContacts", IsNullable:=false)>  _
    Public Property aeBLocContactsList() As AeBLocContactsType()
        Get
            Return Me.aeBLocContactsListField
        End Get
        Set
            Me.aeBLocContactsListField = value
            Me.RaisePropertyChanged("aeBLocContactsList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocDUdf", IsNullable:=false)>  _
    Public Property aeBLocDUdfList() As AeBLocDUdfType()
        Get
            Return Me.aeBLocDUdfListField
        End Get
        Set
            Me.aeBLocDUdfListField = value
            Me.RaisePropertyChanged("aeBLocDUdfList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocDZoneCode", IsNullable:=false)>  _
    Public Property aeBLocDZoneCodeList() As AeBLocDZoneCodeType()
        Get
            Return Me.aeBLocDZoneCodeListField
        End Get
        Set
            Me.aeBLocDZoneCodeListField = value
            Me.RaisePropertyChanged("aeBLocDZoneCodeList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeGisLocation", IsNullable:=false)>  _
    Public Property aeGisLocationList() As AeGisLocationType()
        Get
            Return Me.aeGisLocationListField
        End Get
        Set
            Me.aeGisLocationListField = value
            Me.RaisePropertyChanged("aeGisLocationList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocGrant", IsNullable:=false)>  _
    Public Property aeSLocGrantList() As AeSLocGrantType()
        Get
            Return Me.aeSLocGrantListField
        End Get
        Set
            Me.aeSLocGrantListField = value
            Me.RaisePropertyChanged("aeSLocGrantList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocProgram", IsNullable:=false)>  _
    Public Property aeSLocProgramList() As AeSLocProgramType()
        Get
            Return Me.aeSLocProgramListField
        End Get
        Set
            Me.aeSLocProgramListField = value
            Me.RaisePropertyChanged("aeSLocProgramList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSPcoD", IsNullable:=false)>  _
    Public Property aeSPcoDList() As AeSPcoDType()
        Get
            Return Me.aeSPcoDListField
        End Get
        Set
            Me.aeSPcoDListField = value
            Me.RaisePropertyChanged("aeSPcoDList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmLocDist", IsNullable:=false)>  _
    Public Property aeUmLocDistList() As AeUmLocDistType()
        Get
            Return Me.aeUmLocDistListField
        End Get
        Set
            Me.aeUmLocDistListField = value
            Me.RaisePropertyChanged("aeUmLocDistList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmLocDistOffset", IsNullable:=false)>  _
    Public Property aeUmLocDistOffsetList() As AeUmLocDistOffsetType()
        Get
            Return Me.aeUmLocDistOffsetListField
        End Get
        Set
            Me.aeUmLocDistOffsetListField = value
            Me.RaisePropertyChanged("aeUmLocDistOffsetList")
        End Set
    End Property
    
    ''' <summary>
    ''' Changes to the arrays held here, or to any record inside them, do not raise this event; only
    ''' replacing a whole list through its setter does.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Repeats the AeBLocDType shape for a contact entry: a fixed attributes-then-details pair that
''' XmlSerializer maps to a named type in the same namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocContactsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The attributes and details objects are held by reference. One object assigned to two records
    ''' is shared, and a change made through either record is seen by both while only the object
    ''' changed notifies its own listeners.
    ''' </summary>
    Private attributesField As AeBLocContactsTypeAttributes
    
    Private detailsField As AeBLocContactsTypeDetails
    
    ''' <summary>
    ''' Order 0 here and Order 1 below give the same sequencing rule as in AeBLocDType: attributes
    ''' is written first. Adding a serialized member to this class without an Order value would make
    ''' the serializer reject the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBLocContactsTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBLocContactsTypeDetails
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
    ''' Like the other helpers, it passes Me as sender, so a handler shared across many contact
    ''' records can tell which record changed from the sender argument.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
