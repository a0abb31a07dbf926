''' <summary>
''' Named schema type, unlike the anonymous request types, so other elements in the same
''' namespace can reuse it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' assetTagField holds the key's only value and starts at Nothing. When a key is read,
    ''' XmlSerializer fills it only from an attribute spelled exactly assetTag, because XML names
    ''' are case-sensitive: an attribute written as AssetTag is treated as unknown and skipped, and
    ''' the field keeps Nothing. This class applies no parsing, trimming or length rule, so the tag
    ''' travels as plain text in both directions.
    ''' </summary>
    Private assetTagField As String
    
    ''' <summary>
    ''' Written as an attribute on the key element. A Nothing tag leaves the attribute out
    ''' entirely, so the service receives no tag.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property assetTag() As String
        Get
            ' The getter hands back the stored String as is. .NET strings cannot be changed in
            ' place, so a caller holding the returned value cannot alter this key through it. The
            ' setter is the only route that changes the tag, and so the only one that raises
            ' PropertyChanged. Reading has no side effects and may be done from inside a handler.
            Return Me.assetTagField
        End Get
        Set
            ' Whatever string arrives is stored, with no check of length, characters or format.
            ' When the attribute is written, characters such as an ampersand, a less-than sign or
            ' a double quote are escaped by the XML writer. A tag containing them still yields
            ' well-formed XML and comes back as the same text when the key is read again.
            Me.assetTagField = value
            ' The literal "assetTag" serves two readers. XmlSerializer takes the attribute name
            ' from the property, and listeners take the changed name from this string. Within this
            ' class it is the sole call to RaisePropertyChanged, so a handler attached to an
            ' instance of exactly this type can treat any notice as a change of the tag.
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event this way also gives the class a hidden backing field named
    ''' PropertyChangedEvent, which holds the combined handler delegate. The Implements clause maps
    ''' the event onto INotifyPropertyChanged. Code that only knows the interface, a data-binding
    ''' layer for instance, can then subscribe with AddHandler and receive the same notices as code
    ''' that knows this class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected access lets this class and classes derived from it raise the event, but not
    ''' unrelated code. Nothing outside can announce a change to assetTag without actually assigning
    ''' it through the property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Me is passed as sender so that one handler attached to many keys can tell which key
        ' changed. The arguments carry only the property name, not the old or new value. A handler
        ' that needs the new tag reads it back from the sender, which already holds it because the
        ' setter stored it before calling here.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Flat set of location fields. No member has XML markup, so each is written as a child element
''' named after its property, and a Nothing member is left out of the output. Renaming any
''' property changes the element the service receives.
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
    ''' Every field here is AttributeType, including square footage, latitude, longitude,
    ''' altitude, capacity and editDate. This class does no parsing, unit handling or range
    ''' check on any of them.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    ''' <summary>
    ''' facId, bldg, flrId and locId are four unrelated slots as far as this class is concerned.
    ''' Nothing derives a floor from a building, looks up a building for a facility or checks that a
    ''' locId belongs to the facId. A caller moving a record to another facility must reassign the
    ''' dependent values too, or the old ones are sent alongside the new facility.
    ''' </summary>
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    ''' <summary>
    ''' With no Order values on these members, element sequence follows member order as reflected.
    ''' That makes regionCode, facId, bldg, locationCode, flrId and locId the first six child
    ''' elements, in that order. Moving a declaration therefore moves its element relative to its
    ''' neighbours even though no value changes.
    ''' </summary>
    Private locationCodeField As AttributeType
    
    Private flrIdField As AttributeType
    
    Private locIdField As AttributeType
    
    ''' <summary>
    ''' description and longDesc, which is declared much later, are separate fields. Setting one
    ''' neither copies into the other nor shortens it to fit, so a caller that wants the short and
    ''' long text to agree has to assign both.
    ''' </summary>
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
    
    ''' <summary>
    ''' hazmat and confineSpace are held as AttributeType rather than Boolean, so this class applies
    ''' no True or False conversion and no default of False. A hazmat value left at Nothing produces
    ''' no hazmat element at all, which is not the same as sending an explicit value.
    ''' </summary>
    Private hazmatField As AttributeType
    
    Private confineSpaceField As AttributeType
    
    Private userAssignableField As AttributeType
    
    Private grossObjHandleField As AttributeType
    
    ''' <summary>
    ''' In the custom-slot attribute classes, editDate and editClerk close the sequence. Here they
    ''' sit in the middle: of the 41 fields, editDate is 25th and editClerk 26th, ahead of
    ''' spaceType, the parent values and the coordinates. Moving these declarations to the end would
    ''' move their elements with them.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private spaceTypeField As AttributeType
    
    Private parentLocationCodeField As AttributeType
    
    Private parentLocIdField As AttributeType
    
    ''' <summary>
    ''' linkTranxNum is stored as a plain value. Nothing here looks up, validates or follows the
    ''' transaction it refers to, and changing it alters no other field.
    ''' </summary>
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
    
    ''' <summary>
    ''' docId is the 41st and last field. With member order deciding, its element is the final child
    ''' written inside the attributes element.
    ''' </summary>
    Private docIdField As AttributeType
    
    ''' <summary>
    ''' The property name does three jobs: element name, PropertyChanged name and accessor. All
    ''' three change together only if the string literal in the setter is updated too.
    ''' </summary>
    Public Property regionCode() As AttributeType
        Get
            ' The getter has no lazy creation or fallback. An instance built with New reports the
            ' field's default for regionCode until a caller or XmlSerializer assigns it. Reading
            ' it never changes state or raises an event, so it can be called freely from inside a
            ' handler.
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
            ' Assigning facId does not clear bldg, flrId or locId. Values left over from an
            ' earlier facility stay in place and are serialized alongside the new facId unless
            ' they are reassigned as well.
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            ' Only the name "bldg" is raised. A view that shows a combined building-and-floor
            ' label has to listen for both "bldg" and "flrId", because neither setter announces
            ' the other's value.
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            ' locationCode and locId are filled independently. Setting locationCode does not look
            ' up or fill in locId, so a caller whose own lookups are keyed on one of them must
            ' keep the other consistent by hand.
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
            ' Handlers that tell properties apart by name should compare against the exact
            ' literal, case included. "locId", "parentLocId" and "locationCode" are distinct
            ' strings, and a handler testing for "LocId" with an ordinal comparison never matches
            ' this notice.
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
            ' locType, locStatus and spaceType accept any value. No list of permitted codes is
            ' consulted in this class, so an unknown or misspelled code is stored and serialized
            ' exactly as given.
            Me.locTypeField = value
            Me.RaisePropertyChanged("locType")
        End Set
    End Property
    
    Public Property locStatus() As AttributeType
        Get
            Return Me.locStatusField
        End Get
        Set
            ' A status change is just a stored value. Nothing else on the record moves with it:
            ' editDate, for one, keeps its old value until the caller assigns it.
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
            ' companyId and deptId are not related in any way here. A department from a different
            ' company is stored without complaint, so getting the pairing right is up to the
            ' caller.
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
    ''' usableSqft, grossSqft, polySqft and the user area fields are independent values. Setting
    ''' one does not recompute or notify any other.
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
            ' Area values are never compared with one another. With usableSqft set to 800 and
            ' grossSqft to 1000, nothing here works out the 200 difference. Setting usableSqft to
            ' 1200 instead, larger than the gross figure, is stored just the same.
            Me.grossSqftField = value
            Me.RaisePropertyChanged("grossSqft")
        End Set
    End Property
    
    Public Property polySqft() As AttributeType
        Get
            Return Me.polySqftField
        End Get
        Set
            ' polySqft is stored as given. No handle, coordinate or other area field in this class
            ' is used to compute it, and none is updated from it.
            Me.polySqftField = value
            Me.RaisePropertyChanged("polySqft")
        End Set
    End Property
    
    Public Property userGross() As AttributeType
        Get
            Return Me.userGrossField
        End Get
        Set
            ' userGross, userRentable and userUseable are independent slots beside grossSqft and
            ' usableSqft. Assigning one of them does not overwrite the corresponding non-user
            ' field, and assigning the non-user field does not overwrite it either.
            Me.userGrossField = value
            Me.RaisePropertyChanged("userGross")
        End Set
    End Property
    
    Public Property userRentable() As AttributeType
        Get
            Return Me.userRentableField
        End Get
        Set
            ' userRentable is not derived from the other user areas. With userGross at 1000 and
            ' userUseable at 850, userRentable stays at whatever was last assigned, and no 150
            ' difference is computed or stored.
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
            ' objectHandle, roomTextHandle and grossObjHandle are three separate values. Setting
            ' one leaves the other two untouched, so a caller changing what one handle refers to
            ' must decide for itself whether the other two have to change as well.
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
            ' userAssignable and userNonassignableSqft are stored apart, and no total is kept
            ' between them. Raising one by 50 does not lower the other by 50, and both are sent as
            ' assigned.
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
    
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            ' No other setter stamps editDate. Changing any of the other 40 properties leaves it
            ' as it was, so a caller that wants the record to show a new edit time must assign
            ' editDate itself.
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            ' editClerk changes only here. Assigning editDate does not fill editClerk, and
            ' assigning editClerk does not fill editDate, so if only one is updated the two can
            ' describe different edits.
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Property spaceType() As AttributeType
        Get
            Return Me.spaceTypeField
        End Get
        Set
            ' spaceType is stored apart from locType. The two are not cross-checked, so any
            ' combination of them is kept and sent.
            Me.spaceTypeField = value
            Me.RaisePropertyChanged("spaceType")
        End Set
    End Property
    
    ''' <summary>
    ''' parentLocationCode and parentLocId are stored separately. Nothing here keeps them
    ''' consistent with each other or with locationCode and locId.
    ''' </summary>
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
            ' parentLocId is not compared with locId. A value equal to this location's own locId
            ' is stored and sent like any other, and no chain of parents is followed or checked
            ' from here.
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
            ' longDesc has no length limit in this class. A description of any length is stored
            ' and serialized in full, and no size rule is applied here.
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    Public Property capacity() As AttributeType
        Get
            Return Me.capacityField
        End Get
        Set
            ' capacity is independent of the area fields. Doubling usableSqft from 500 to 1000
            ' leaves capacity at the value it already had.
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
            ' The setter stores only the value passed in. No area field in this class is added
            ' into surveySqftRollup or refreshed from it, so it reflects just what the caller last
            ' assigned.
            Me.surveySqftRollupField = value
            Me.RaisePropertyChanged("surveySqftRollup")
        End Set
    End Property
    
    Public Property gisLayer() As AttributeType
        Get
            Return Me.gisLayerField
        End Get
        Set
            ' gisLayer has no tie to latitude, longitude or altitude. Changing the layer does not
            ' clear or convert the coordinates, and changing the coordinates does not change the
            ' layer.
            Me.gisLayerField = value
            Me.RaisePropertyChanged("gisLayer")
        End Set
    End Property
    
    ''' <summary>
    ''' latitude, longitude and altitude are separate values with no link between them. Setting
    ''' one raises only its own name, so a listener needing a full position must wait for all
    ''' three.
    ''' </summary>
    Public Property latitude() As AttributeType
        Get
            Return Me.latitudeField
        End Get
        Set
            ' No range check is made. A latitude outside -90 to 90, or a longitude outside -180 to
            ' 180, is stored and sent exactly as given, so any validation has to happen before the
            ' value is assigned.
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
            ' altitude carries no unit in this class. The value is sent as assigned, and any
            ' conversion between units has to happen before assignment.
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
            ' assignmentId is held like the other identifiers. Assigning it does not create, look
            ' up or check the assignment it names.
            Me.assignmentIdField = value
            Me.RaisePropertyChanged("assignmentId")
        End Set
    End Property
    
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            ' Setters can be called in any sequence. The order of elements in the output is fixed
            ' by member order, not by the order of assignment, so setting docId first still leaves
            ' it as the last element.
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    ''' <summary>
    ''' One event serves all 41 properties. A handler attached here hears every assignment,
    ''' including ones that store the value already held, and has to filter on PropertyName if it
    ''' cares about only some fields.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' A handler reacting to one property that reads another sees whatever that other property
    ''' holds at that instant. If a caller sets latitude and then longitude, the handler for
    ''' "latitude" still sees the old longitude. Code needing a consistent pair should act on the
    ''' later of the two notices.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run one after another, in the order they were attached, before the setter
        ' returns. A slow handler therefore slows every assignment of every property on this
        ' object.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Child lists of a single location. Same rules as the building lists: the wrapper is named
''' after the property, entries use the XmlArrayItem name, Nothing lists are omitted, empty
''' lists are written as empty wrappers, and Nothing entries are skipped.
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
    ''' The nine list fields start as Nothing. A location that came back without a given wrapper
    ''' keeps that list as Nothing, not as an empty array.
    ''' </summary>
    Private aeBLocContactsListField() As AeBLocContactsType
    
    ''' <summary>
    ''' Each list is a plain array, whose length is fixed once created. Growing a list from 3
    ''' entries to 4, for example with ReDim Preserve, builds a new array. The longer list reaches
    ''' this object only by assignment through the property, and that assignment is also what raises
    ''' the notice.
    ''' </summary>
    Private aeBLocDUdfListField() As AeBLocDUdfType
    
    Private aeBLocDZoneCodeListField() As AeBLocDZoneCodeType
    
    Private aeGisLocationListField() As AeGisLocationType
    
    Private aeSLocGrantListField() As AeSLocGrantType
    
    Private aeSLocProgramListField() As AeSLocProgramType
    
    Private aeSPcoDListField() As AeSPcoDType
    
    Private aeUmLocDistListField() As AeUmLocDistType
    
    ''' <summary>
    ''' The nine fields are declared in the order their wrapper elements are written, from
    ''' aeBLocContactsList first to aeUmLocDistOffsetList last, because no Order values are given
    ''' and member order decides.
    ''' </summary>
    Private aeUmLocDistOffsetListField() As AeUmLocDistOffsetType
    
    ''' <summary>
    ''' Item elements are named aeBLocContacts. Changing the item name here without the schema
    ''' changing makes the service ignore or reject the entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBLocContacts", IsNullable:=false)>  _
    Public Property aeBLocContactsList() As AeBLocContactsType()
        Get
            ' The getter returns the live array, not a copy. Storing a new entry into an index of
            ' the returned array changes what this object will serialize. No PropertyChanged is
            ' raised for that write, because only the setter raises one.
            Return Me.aeBLocContactsListField
        End Get
        Set
            ' The array reference is stored as given. A caller that keeps its own reference to the
            ' same array and edits it later is editing this object's list too.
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
            ' When reading, XmlSerializer collects the aeBLocDUdf items inside the wrapper and
            ' then assigns the finished array through this setter in one step. A wrapper with
            ' three entries therefore yields a three-element array, and the setter runs once for
            ' the list rather than once per entry.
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
            ' Array order is kept in the XML. Index 0 becomes the first aeBLocDZoneCode element
            ' and index 1 the second, and reading the document back restores the same order.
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
            ' A wrapper that is present but has no entries reads back as a zero-length array, not
            ' Nothing. Code that loops over the list therefore has to handle both an empty array
            ' and Nothing.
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
            ' Each list setter raises only its own name. Replacing aeSLocGrantList tells listeners
            ' nothing about aeSLocProgramList, even when a caller changes the two together.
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
    
    ''' <summary>
    ''' Replacing this array raises aeSPcoDList. Editing an existing aeSPcoD entry raises only
    ''' that entry's own event, if it has one.
    ''' </summary>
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
            ' Entries are written under the item name given by XmlArrayItem, not under their class
            ' name. The element name aeUmLocDist depends on that string, not on what the entry
            ' class is called.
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
            ' aeUmLocDistOffsetList is the last of the nine lists. When it is present, its wrapper
            ' is the final child written inside the details element.
            Me.aeUmLocDistOffsetListField = value
            Me.RaisePropertyChanged("aeUmLocDistOffsetList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so only this class and derived classes can announce that a list was replaced.
    ''' Outside code must assign a list to produce a notice.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Values of one user-defined field set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class carries tranxNo and lineSeq under the same element names as the header
    ''' attributes class. Both sets are sent as written; nothing here keeps them equal.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    ''' <summary>
    ''' lineSeq sits beside tranxNo as the second element. Two instances carrying the same tranxNo
    ''' and lineSeq are not detected as duplicates here, and each is serialized as a set of its own.
    ''' </summary>
    Private lineSeqField As AttributeType
    
    ''' <summary>
    ''' Sixty numbered slots, custom001 through custom060. The three-digit zero-padded suffix is
    ''' part of each element name, so custom1 would not match custom001.
    ''' </summary>
    Private custom001Field As AttributeType
    
    ''' <summary>
    ''' The zero padding keeps text order and numeric order the same. As text, custom009 sorts
    ''' before custom010, whereas unpadded names would put custom10 before custom9. The declarations
    ''' also run in numeric order, so the elements come out custom001, custom002 and onward.
    ''' </summary>
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    ''' <summary>
    ''' custom060Field is the last slot. With tranxNo and lineSeq ahead of the sixty slots,
    ''' custom060 is the 62nd of 64 elements in the output.
    ''' </summary>
    Private custom060Field As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk come after the sixty custom slots. Without Order values, element
    ''' sequence follows member order as reflected, so moving these declarations can change the
    ''' XML order.
    ''' </summary>
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' editClerk is declared last, so it is the 64th and final element of the set.
    ''' </summary>
    Private editClerkField As AttributeType
    
    Public Property tranxNo() As AttributeType
        Get
            ' The getter returns the stored value without fallback. Reading tranxNo on a fresh
            ' instance gives the field's default, and no value is borrowed from another object.
            Return Me.tranxNoField
        End Get
        Set
            ' Assigning tranxNo leaves lineSeq and all sixty custom slots untouched. A caller
            ' moving the set to another transaction must decide separately whether those values
            ' still apply.
            Me.tranxNoField = value
            ' Same name-matching rule as every setter. The literal must track any rename of
            ' this property.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            ' lineSeq raises its own name only. Changing it does not renumber any other set or
            ' notify anything beyond this object's handlers.
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    ''' <summary>
    ''' custom001 follows tranxNo and lineSeq, so it is the third of the 64 elements. Adding two to
    ''' a slot number gives its element position: custom030 is the 32nd and custom060 the 62nd.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' The notification string keeps the padded number. Listeners must use custom001,
            ' not custom1.
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    ''' <summary>
    ''' Each slot has its own field, so assigning Nothing to custom002 leaves custom001 and
    ''' custom003 as they were. Later values are never shifted down to fill the gap, and slot
    ''' numbers stay fixed.
    ''' </summary>
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    ''' <summary>
    ''' A handler that watches all sixty slots can recover the number from the name. For
    ''' "custom045", PropertyName.Substring(6) is "045", and Integer.Parse of that gives 45. The
    ''' same code throws for "tranxNo", "lineSeq", "editDate" and "editClerk", so those names must
    ''' be filtered out first, for example by testing StartsWith("custom").
    ''' </summary>
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' Last custom slot. There is no custom061, and a received custom061 element would
            ' be ignored.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate is the 63rd of the 64 elements, after the last custom slot. Changing a custom value
    ''' does not touch it, so it keeps whatever edit time was last assigned.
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
    
    ''' <summary>
    ''' Stored as given, with no lookup or check of the clerk it names. Assigning it does not
    ''' refresh editDate, and assigning editDate does not refresh it.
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
    ''' Handlers are kept in the hidden PropertyChangedEvent field of this one instance. A second
    ''' instance describing the same tranxNo and lineSeq has its own separate list, so subscribing
    ''' to one does not cover the other.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Within this class the only callers are the 64 setters, each passing its own property name. A
    ''' handler on an instance of exactly this type therefore receives one of those 64 names.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A handler that assigns the same property again re-enters that setter, which raises the
        ' event again. Nothing here stops that repetition, so handlers should write only to other
        ' properties or other objects.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details element of a user-defined field set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Still implements the notification interface like its siblings. With no properties, no
    ''' notification is raised from within this class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Available to subclasses that add members. This class itself never calls it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' When a derived class calls this, Me is the derived object. Handlers receive that
        ' instance as sender and can cast it to the derived type to read the member that changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The XML namespace fixed here must match the service's schema exactly. Elements in any other
''' namespace are treated as unknown and never reach these properties. AnonymousType:=true means
''' the schema declares this type inline inside its parent element, so it has no global type
''' name of its own. Because the properties carry no XmlElement attributes, each one serializes
''' as a child element named exactly like the property, letter case included. Renaming a
''' property therefore changes the element name sent and expected. DebuggerStepThrough makes the
''' debugger step over these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' tranxNo and lineSeq are plain AttributeType values like the custom fields. This class
    ''' does not check that they are present, unique or in range before the object is
    ''' serialized.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    ''' <summary>
    ''' lineSeq follows tranxNo in declaration order, which places it second in the element
    ''' sequence, ahead of the sixty custom slots.
    ''' </summary>
    Private lineSeqField As AttributeType
    
    ''' <summary>
    ''' custom001 through custom060 are sixty separate properties, not a collection, so each
    ''' maps to its own element. The zero-padded three-digit suffix is part of that element
    ''' name, so custom1 and custom001 would not match. No property exists beyond custom060, so
    ''' a value for a higher number has nowhere to be stored.
    ''' </summary>
    Private custom001Field As AttributeType
    
    ''' <summary>
    ''' This class and AeCApiConDUdfTypeAttributes have the same 64 member names but are unrelated
    ''' types, each inheriting only from Object. Copying one into the other therefore takes 64
    ''' separate property assignments, and each assignment raises its own notice on the target.
    ''' </summary>
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    Private custom060Field As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are ordinary settable values. Assigning any other property does
    ''' not update them, so a caller that needs them current must set them explicitly before
    ''' sending.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            ' Reading tranxNo has no side effect and raises nothing, so it can be called from
            ' within a PropertyChanged handler without causing a further notice.
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            ' The string passed to RaisePropertyChanged is a literal copy of the property
            ' name. If the property is renamed and this string is not, listeners that match on
            ' the name receive the old name and miss the change. The field is assigned before
            ' the event is raised, so a handler reading the property sees the new value.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            ' A handler for "lineSeq" that also reads tranxNo sees whatever tranxNo holds at that
            ' moment. If a caller sets lineSeq first and tranxNo afterwards, that handler sees the
            ' old tranxNo.
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            ' There is no bulk reset member. Clearing all sixty slots takes sixty assignments,
            ' custom001 through custom060, and raises sixty separate notices, one per name.
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            ' custom015 is written as the 17th child element, after tranxNo, lineSeq and slots 1
            ' to 14.
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' Like the other fifty-nine slots, this raises only its own name. A handler that
            ' refreshes a whole form on any custom change must treat all sixty names, custom001
            ' through custom060, as triggers.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            ' Assigning editDate raises "editDate" only and leaves editClerk alone, so a handler
            ' that audits edits has to watch both names.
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
    ''' Every setter raises this event, even when the value assigned equals the current one or
    ''' is Nothing, because no comparison is made first. XmlSerializer fills a freshly created
    ''' instance through these same public setters, but no handler can be attached to that
    ''' instance yet. Deserialization itself is therefore never observed through this event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected rather than Private, and the class is not NotInheritable, so a derived class
    ''' can raise change notices for its own members through this method. It builds a new
    ''' PropertyChangedEventArgs on every call, whether or not any handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent in Visual Basic does nothing when no handler is attached, so no null
        ' check is needed before it. Handlers run synchronously on the thread that called the
        ' setter. If a handler throws, the new value has already been stored, and the
        ' exception propagates out of the setter to the caller.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This type declares no properties, so it always serializes as an empty element. Child
    ''' elements found inside it in incoming XML are skipped by XmlSerializer's default handling
    ''' of unknown content rather than raising an error, so whatever they held is dropped. The
    ''' event and RaisePropertyChanged exist only to satisfy the interface; nothing inside the
    ''' class calls them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected access keeps callers outside this class hierarchy from raising PropertyChanged on
    ''' a details object they did not change.
    ''' </summary>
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
Public Class AeCApiPrjSubTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every value here, the amounts included, is typed AttributeType, so this class does no
    ''' parsing, range checking or arithmetic. Nothing relates invoiceAmount, acceptedAmount,
    ''' markupAmount, retainedAmount and retainagePaid to one another. Any rule such as an
    ''' accepted amount not exceeding the invoice amount must be enforced outside this class.
    ''' The same namespace and AnonymousType rules as the other Attributes type apply: each
    ''' property becomes an element with the property's exact name.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    ''' <summary>
    ''' tranxNo, lineSeq and subLineSeq are independent properties. Setting one never changes or
    ''' validates the others, and duplicates across instances are not detected here.
    ''' </summary>
    Private lineSeqField As AttributeType
    
    ''' <summary>
    ''' subLineSeq is third, after tranxNo and lineSeq. Three instances that share tranxNo and
    ''' lineSeq and carry subLineSeq 1, 2 and 3 are simply three objects to this class, which
    ''' neither numbers them nor orders them.
    ''' </summary>
    Private subLineSeqField As AttributeType
    
    ''' <summary>
    ''' invoiceNo is held apart from tranxNo. Nothing links an invoice to the transaction, and
    ''' nothing checks that two sub-lines do not carry the same invoice number.
    ''' </summary>
    Private invoiceNoField As AttributeType
    
    Private markupAmountField As AttributeType
    
    ''' <summary>
    ''' In numbers: if invoiceAmount is 1000 and acceptedAmount is 900, nothing here produces the
    ''' 100 not accepted. A retained figure such as 10 percent of 900, that is 90, has to be
    ''' computed by the caller and assigned to retainedAmount.
    ''' </summary>
    Private invoiceAmountField As AttributeType
    
    Private acceptedAmountField As AttributeType
    
    ''' <summary>
    ''' retainagePaid is declared 8th and retainedAmount 10th, with subLedger between them, so the
    ''' two retainage values are not adjacent elements in the output. Moving either declaration
    ''' changes that sequence.
    ''' </summary>
    Private retainagePaidField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private retainedAmountField As AttributeType
    
    ''' <summary>
    ''' As in the other Attributes type, editDate and editClerk are never stamped automatically.
    ''' Changing an amount or the invoice number leaves them as they were until the caller sets
    ''' them.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subLineSeq() As AttributeType
        Get
            Return Me.subLineSeqField
        End Get
        Set
            Me.subLineSeqField = value
            ' subLineSeq is stored without any check against lineSeq, so a sub-line can carry a
            ' lineSeq that no other object in the request uses.
            Me.RaisePropertyChanged("subLineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceNo() As AttributeType
        Get
            Return Me.invoiceNoField
        End Get
        Set
            Me.invoiceNoField = value
            Me.RaisePropertyChanged("invoiceNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markupAmount() As AttributeType
        Get
            Return Me.markupAmountField
        End Get
        Set
            Me.markupAmountField = value
            ' markupAmount is kept apart from invoiceAmount. A markup of 50 on an invoice of 1000
            ' does not turn invoiceAmount into 1050, and the markup is not applied anywhere in
            ' this class.
            Me.RaisePropertyChanged("markupAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceAmount() As AttributeType
        Get
            Return Me.invoiceAmountField
        End Get
        Set
            Me.invoiceAmountField = value
            ' Replacing invoiceAmount does not revisit acceptedAmount. An accepted amount set
            ' earlier stays as it was, even if it now exceeds the new invoice figure.
            Me.RaisePropertyChanged("invoiceAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property acceptedAmount() As AttributeType
        Get
            Return Me.acceptedAmountField
        End Get
        Set
            Me.acceptedAmountField = value
            Me.RaisePropertyChanged("acceptedAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainagePaid() As AttributeType
        Get
            Return Me.retainagePaidField
        End Get
        Set
            Me.retainagePaidField = value
            ' Setting retainagePaid does not reduce or otherwise change retainedAmount. Each of
            ' the two is raised only by its own setter.
            Me.RaisePropertyChanged("retainagePaid")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            ' Any subLedger value is stored. No ledger is looked up or checked here.
            Me.RaisePropertyChanged("subLedger")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainedAmount() As AttributeType
        Get
            Return Me.retainedAmountField
        End Get
        Set
            Me.retainedAmountField = value
            Me.RaisePropertyChanged("retainedAmount")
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
    ''' Twelve properties share this event. A handler that recalculates figures from the money
    ''' values has to react to "markupAmount", "invoiceAmount", "acceptedAmount", "retainagePaid"
    ''' and "retainedAmount", and no single notice covers them all.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each setter in this class calls this after storing its value, passing its own property
    ''' name as a literal string. That literal must be kept in step with the property name.
    ''' </summary>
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
Public Class AeCApiPrjSubTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like AeCApiPrjDUdfTypeDetails, this type has no properties. It serializes as an empty
    ''' element, and any child content in incoming XML is skipped without error. The event is
    ''' never raised by the class itself.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds sixty numbered custom values for one line, plus contractNo and lineSeq of its own.
''' Nothing in this class keeps those two in step with the values of the same name on the line
''' attributes, so any agreement between them is up to the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' contractNo takes the first position where the two Api custom-field classes carry tranxNo.
    ''' The slot layout after it is the same, so custom001 is again the third element and custom060
    ''' the 62nd.
    ''' </summary>
    Private contractNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    ''' <summary>
    ''' The numbers are zero-padded to three digits and are part of the element name: custom007
    ''' is sent as an element named custom007, not custom7. There is no collection form. Code
    ''' that walks the sixty values has to go by name, for example "custom" &amp;
    ''' n.ToString("000") for n from 1 to 60.
    ''' </summary>
    Private custom001Field As AttributeType
    
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    Private custom060Field As AttributeType
    
    ''' <summary>
    ''' As on the line attributes, editDate and editClerk here are set only by whoever assigns
    ''' them. Changing a custom value does not touch them.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property contractNo() As AttributeType
        Get
            ' The getter has no fallback. An unset contractNo reads back as the field's default,
            ' not as a contract number from any other object.
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            ' Handlers that match on "tranxNo" in the Api custom-field classes will not match
            ' here, because this class raises "contractNo" for its leading key.
            Me.RaisePropertyChanged("contractNo")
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
    
    ''' <summary>
    ''' Like every setter in this class, assigning custom001 raises PropertyChanged under its
    ''' own name even when the value is unchanged. A single handler watching all sixty must
    ''' branch on PropertyName.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            ' For slot 12 the raised name is "custom012". A handler that builds expected names
            ' with "custom" & n.ToString("000") gets the same string for n = 12. "custom" & n
            ' gives "custom12", which never matches.
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            ' With no handlers attached, RaiseEvent does nothing. Filling all sixty slots on an
            ' object nobody watches performs sixty stores and no handler calls.
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    ''' <summary>
    ''' custom060 is the highest number. A custom value beyond sixty has no property and cannot
    ''' be carried by this type.
    ''' </summary>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            Me.RaisePropertyChanged("custom060")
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
    ''' Handlers are held per instance, and notices do not pass up to any object that contains this
    ''' one. A container that needs to know about a custom change must subscribe to this object
    ''' itself.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, so an instance serializes as an empty details element, and reading one
''' yields an object with nothing set. Leaving details as Nothing on the parent omits the
''' element entirely instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType means the schema defines this type inline inside its parent element, so the
''' class name never appears in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConPnchTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These members carry no XmlElement attribute, so each property serializes as an element
    ''' named after the property. Renaming a property changes the element name the service
    ''' receives.
    ''' </summary>
    Private contractNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    ''' <summary>
    ''' sequence and lineSeq are separate values, and nothing assigns sequence automatically. Adding
    ''' a third entry for a line does not give it sequence 3 unless the caller sets it.
    ''' </summary>
    Private sequenceField As AttributeType
    
    Private proposalField As AttributeType
    
    ''' <summary>
    ''' sortCode is stored only, and this class sorts nothing. Entries in any list that holds them
    ''' stay in whatever order the list was built in.
    ''' </summary>
    Private sortCodeField As AttributeType
    
    ''' <summary>
    ''' dateCompleted is an AttributeType, not a Date, so no date parsing, time zone handling or
    ''' comparison with editDate takes place here.
    ''' </summary>
    Private dateCompletedField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            ' Each setter raises PropertyChanged with its own name as a string, even when the
            ' new value equals the old one. The string must match the property name exactly,
            ' or bound views miss the update.
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            ' Two entries with the same sequence are both accepted. Duplicates are not detected at
            ' this level.
            Me.RaisePropertyChanged("sequence")
        End Set
    End Property
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            ' proposal is stored as given. Nothing here links it to contractNo or checks it.
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dateCompleted() As AttributeType
        Get
            Return Me.dateCompletedField
        End Get
        Set
            Me.dateCompletedField = value
            ' Setting dateCompleted does not touch editDate. A completion recorded now can leave
            ' editDate showing an older time until it is assigned as well.
            Me.RaisePropertyChanged("dateCompleted")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            ' description belongs to this entry only. Nothing copies it to or from other entries
            ' for the same contract line.
            Me.RaisePropertyChanged("description")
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
    ''' With no subscribers, RaiseEvent does nothing, so setters called during deserialization
    ''' raise no handlers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is Protected so a derived class can raise change notifications for members it adds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Nine setters in this class call this, each after storing its own field and passing its
        ' own name, so a handler can receive any of nine distinct names.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConPnchTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has no members, so it serializes as an empty element. Nothing in this class
    ''' calls RaisePropertyChanged, so the event exists only to satisfy INotifyPropertyChanged.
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
Public Class AeHEmpEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' shopPerson is serialized as an attribute of the key element. When it is Nothing, the
    ''' attribute is omitted, and the request carries a key element with no key value.
    ''' </summary>
    Private shopPersonField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property shopPerson() As String
        Get
            ' shopPerson comes back exactly as it was last set or read from the attribute. No
            ' trimming or case change is applied on the way in or out.
            Return Me.shopPersonField
        End Get
        Set
            ' No format or length check is made, so any text is accepted as the key value.
            Me.shopPersonField = value
            ' "shopPerson" is both the notice name and, through the property name, the attribute
            ' name XmlSerializer writes. Renaming the property changes the attribute on the wire
            ' and requires this literal to change too.
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is the key object itself, so a handler watching several keys can tell which
        ' one changed by reference, not only by the name "shopPerson".
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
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
    ''' None of these properties has an XmlElement attribute, so each is written as a child
    ''' element named exactly after the property, in the class namespace. Renaming a property,
    ''' or changing its casing (markUp against markupFundingCode), changes the element name on
    ''' the wire, and incoming values for the old name are no longer read. No setter validates
    ''' its value, and Nothing is accepted and stored.
    ''' </summary>
    Private partField As AttributeType
    
    ''' <summary>
    ''' part and warehouse are separate slots. Nothing relates the part to the warehouse, and the
    ''' pair is not treated as a combined key here.
    ''' </summary>
    Private warehouseField As AttributeType
    
    ''' <summary>
    ''' specCdFlag is an AttributeType rather than a Boolean, so no True or False default applies. A
    ''' flag left at Nothing is simply absent from the output.
    ''' </summary>
    Private specCdFlagField As AttributeType
    
    Private markUpField As AttributeType
    
    Private markupFundingCodeField As AttributeType
    
    ''' <summary>
    ''' whseCost is not combined with markUp here. A cost of 20 with a markup meant as 10 percent
    ''' does not produce 22 anywhere in this class.
    ''' </summary>
    Private whseCostField As AttributeType
    
    Private markupSubCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' linkTranxNum is declared last, so its element comes after editDate and editClerk. In the
    ''' custom-slot classes, by contrast, the two edit values close the sequence.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    '''<remarks/>
    Public Property part() As AttributeType
        Get
            Return Me.partField
        End Get
        Set
            ' The part value is stored without any check. Duplicate or empty part values
            ' across records are neither detected nor rejected in this class.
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
            ' Changing warehouse leaves part, whseCost and the markup values as they were. Figures
            ' set for the previous warehouse are sent with the new one unless reassigned.
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    '''<remarks/>
    Public Property specCdFlag() As AttributeType
        Get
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
            Return Me.markUpField
        End Get
        Set
            Me.markUpField = value
            ' The notice name is "markUp" with a capital U. A handler that compares against
            ' "markup" with an ordinal, case-sensitive test misses it.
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
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared the same way as in the other classes. Only the body of RaisePropertyChanged below
    ''' differs, and it reads this event's hidden backing field directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The body spells out by hand what RaiseEvent does in the other classes: take the current
    ''' handler list, test it for Nothing, then invoke it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The hidden PropertyChangedEvent field, created by the event declaration, is copied into
        ' a local. AddHandler and RemoveHandler replace that field with a new combined delegate
        ' instead of changing the old one, so the local holds one unchanging list for both the
        ' test and the call.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Nothing means no handler is attached. Skipping the call then avoids a
        ' NullReferenceException from invoking a missing delegate.
        If (Not (propertyChanged) Is Nothing) Then
            ' Invokes each attached handler in the order it was added. If one throws, the handlers
            ' after it in the list do not run, and the exception leaves through the setter.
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
    ''' This class holds the part-distribution and specification lists of one stock record. Each
    ''' list follows the same rules as the lists in AeIWhsETypeDetails: Nothing omits the
    ''' wrapper element and Nothing entries are skipped.
    ''' </summary>
    Private aeIPartDistListField() As AeIPartDistType
    
    ''' <summary>
    ''' aeISpcWList follows aeIPartDistList, so its wrapper is written second when both are present.
    ''' </summary>
    Private aeISpcWListField() As AeISpcWType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPartDist", IsNullable:=false)>  _
    Public Property aeIPartDistList() As AeIPartDistType()
        Get
            ' The same array comes back on every read, so callers share it. One caller sorting it
            ' in place with Array.Sort reorders what every other reader sees and the order in
            ' which the entries are serialized, and no notice is raised.
            Return Me.aeIPartDistListField
        End Get
        Set
            ' Assigning the same array instance again still stores it and raises the notice. A
            ' caller that edited entries in place can announce that by assigning the list to
            ' itself.
            Me.aeIPartDistListField = value
            Me.RaisePropertyChanged("aeIPartDistList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeISpcW", IsNullable:=false)>  _
    Public Property aeISpcWList() As AeISpcWType()
        Get
            Return Me.aeISpcWListField
        End Get
        Set
            Me.aeISpcWListField = value
            Me.RaisePropertyChanged("aeISpcWList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same snapshot-then-test sequence as in the attributes class. A handler removed on
        ' another thread after this read can still receive this one notice, since the local copy
        ' still lists it.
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
Public Class AeIReleaseDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' One line item: its attribute block followed by its details block. The Order values fix
    ''' attributes before details in the XML. Once any element member of a class carries an
    ''' Order, the serializer requires every element member to carry one. A new element property
    ''' added here without an Order makes building the serializer fail.
    ''' </summary>
    Private attributesField As AeIReleaseDTypeAttributes
    
    ''' <summary>
    ''' Left Nothing, the details element is omitted, and only the attributes block is sent for
    ''' this line.
    ''' </summary>
    Private detailsField As AeIReleaseDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIReleaseDTypeAttributes
        Get
            ' Nothing until assigned or deserialized, because no constructor creates it.
            ' Callers must create the attributes object before setting fields on it.
            Return Me.attributesField
        End Get
        Set
            ' Replacing the attributes object drops the old one from this line. Handlers attached
            ' to the old object stay attached to it and hear nothing from the new one, so a view
            ' bound to the line's fields must subscribe again after this assignment.
            Me.attributesField = value
            ' The "attributes" notice says the whole block was swapped, not that a field inside it
            ' changed. Changes inside the block are announced, if at all, by the attributes object
            ' itself.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIReleaseDTypeDetails
        Get
            ' Returns details as stored, which is Nothing until it is assigned or read, so callers
            ' test for Nothing before reaching into it.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Raised after storing, so a handler reacting to "details" can walk the new block
            ' straight away.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as a String, so a document number of any length fits without overflow. The
    ''' attribute is declared as the XML Schema integer type, so the service expects an integer
    ''' literal, such as "1042", rather than arbitrary text.
    ''' </summary>
    Private docNoField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property docNo() As String
        Get
            ' docNo is returned as text, so ordering or arithmetic needs an explicit parse.
            ' Compared as strings, "10" sorts before "9", the reverse of their numeric order.
            Return Me.docNoField
        End Get
        Set
            ' No digits-only check is made here. "1042" parses with Long.Parse to 1042. A 20-digit
            ' value such as 99999999999999999999 is larger than Long.MaxValue,
            ' 9223372036854775807, so Long.Parse throws OverflowException, while Decimal.Parse
            ' still accepts it.
            Me.docNoField = value
            ' The notice name "docNo" matches the attribute name XmlSerializer writes.
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Key for the contract lookup. contractNo is written as an attribute, and when it is Nothing
''' the attribute is left out.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSCtrEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private contractNoField As String
    
    ''' <summary>
    ''' No DataType is given here, unlike docNo on the request key. contractNo is written and read
    ''' as plain string data with no integer typing, and text such as leading zeros is kept exactly.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property contractNo() As String
        Get
            Return Me.contractNoField
        End Get
        Set
            ' Any string is stored, including one that differs only in letter case from the
            ' previous value, and the notice is raised either way.
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The arguments carry only the name "contractNo", so a handler reads the new value back
        ' from the sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The type is anonymous in the schema, so its XML element takes its name from the property
''' that holds it (attributes), not from this class name. Renaming the class leaves the XML
''' unchanged. Its members carry no XML attributes, so each one is written as a child element
''' named exactly like its property. The element order follows the order reflection reports the
''' properties, which in practice is their declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndCUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The fields form a fixed sequence: fundingCode, then custom001 through custom060, then
    ''' editDate and editClerk. Slot n is named "custom" plus n padded to three digits. For
    ''' example, slot 7 is custom007 and slot 60 is custom060. A name built with other padding,
    ''' such as custom7, matches no property here.
    ''' </summary>
    Private fundingCodeField As AttributeType
    
    ''' <summary>
    ''' With fundingCode first and no second key value, the slots start one place earlier than in
    ''' the classes keyed by two values. custom001 is the 2nd element, custom060 the 61st, editDate
    ''' the 62nd and editClerk the 63rd.
    ''' </summary>
    Private custom001Field As AttributeType
    
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    Private custom060Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' A value of Nothing is left out of the XML entirely, because no nullable setting asks for
    ''' a nil element. On reading, a missing element leaves the property Nothing. This holds for
    ''' every property of this class.
    ''' </summary>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            ' This string must stay equal to the property name. Renaming one without the other
            ' stops bound controls from refreshing for that field, and no error is reported.
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            ' There is no indexer over the slots, so a helper setting slot n by number has to go
            ' through the name, for example CallByName(obj, "custom" & n.ToString("000"),
            ' CallType.Set, value). For n = 8 that targets custom008 and runs this setter, notice
            ' included.
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' custom060 is the last slot, and only editDate and editClerk come after it. A loop
            ' over n from 1 to 60 that builds slot names covers every custom value in this class
            ' and nothing else.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk come after custom060 in the element sequence. Moving these
    ''' declarations changes the order in which the elements are written.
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
    ''' A handler here can tell slot notices from the rest by prefix: 60 of the 63 names start with
    ''' "custom", and only fundingCode, editDate and editClerk do not.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This type declares no data members, so it serializes as an empty details element. Nothing in
''' this class raises its PropertyChanged event. As with the attributes type, it is anonymous in
''' the schema, so the element name comes from the holding property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndCUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class OrganizationDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the document's only child element. No constructor creates it, so a new document
    ''' serializes with no components element until one is assigned.
    ''' </summary>
    Private componentsField As OrganizationDocumentTypeComponents
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property components() As OrganizationDocumentTypeComponents
        Get
            Return Me.componentsField
        End Get
        Set
            ' Swapping in a different components object leaves handlers attached to the old one
            ' behind. Listeners interested in changes inside the components must subscribe to the
            ' new object.
            Me.componentsField = value
            Me.RaisePropertyChanged("components")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no handlers attached, RaiseEvent does nothing. Handlers run synchronously on
        ' the setter's thread.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<summary>
'''Document model
'''</summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class PropertyProfileDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the request types above, this is a named schema type, not an anonymous one, so
    ''' other schema types can refer to it by name.
    ''' </summary>
    Private componentsField As PropertyProfileDocumentTypeComponents
    
    ''' <summary>
    ''' Order 0 makes components the only child element. A Nothing value leaves it out of the
    ''' XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property components() As PropertyProfileDocumentTypeComponents
        Get
            ' Returns the stored components object, which is Nothing on a new instance, so callers
            ' test for Nothing before reading into it.
            Return Me.componentsField
        End Get
        Set
            Me.componentsField = value
            Me.RaisePropertyChanged("components")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' These members carry no Order, so their element order comes from member order as
''' XmlSerializer reflects it. Keep aePWkaE before aePWkaD. If either member gets an Order, the
''' other needs one too.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class TimeCardDocumentDTOTypeComponents
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' aePWkaE is declared first, so with member order deciding, it is written before aePWkaD when
    ''' both are set.
    ''' </summary>
    Private aePWkaEField As AePWkaEType
    
    Private aePWkaDField As AePWkaDType
    
    ''' <summary>
    ''' Both children are optional. A Nothing value leaves its element out instead of sending it
    ''' as nil.
    ''' </summary>
    Public Property aePWkaE() As AePWkaEType
        Get
            Return Me.aePWkaEField
        End Get
        Set
            ' Setting aePWkaE does not touch aePWkaD. The object can carry either, both or
            ' neither, and nothing here checks that the two belong together.
            Me.aePWkaEField = value
            Me.RaisePropertyChanged("aePWkaE")
        End Set
    End Property
    
    Public Property aePWkaD() As AePWkaDType
        Get
            Return Me.aePWkaDField
        End Get
        Set
            ' Assigning aePWkaD raises only its own name, so a handler waiting for a complete pair
            ' has to check both properties itself.
            Me.aePWkaDField = value
            Me.RaisePropertyChanged("aePWkaD")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
