'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBFacEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the Order 0 element, so the serializer writes it before details. Each element member
    ''' in this class carries an Order, and those Order values have to stay distinct. It stays
    ''' Nothing until a caller or the deserializer assigns it, and a Nothing value is left out of
    ''' the written XML.
    ''' </summary>
    Private attributesField As AeBFacETypeAttributes
    
    ''' <summary>
    ''' Holds the second element (Order 1). Like attributes, it is omitted from the output while
    ''' Nothing, so a record can be sent with only its attributes part.
    ''' </summary>
    Private detailsField As AeBFacETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBFacETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The event is raised after the field is stored, so handlers that read the property
            ' see the new value. There is no equality check, so assigning the same object again
            ' still raises the notification.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBFacETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The string passed here must match the property name exactly, because listeners
            ' compare it against property names. Renaming the property means changing this literal
            ' too.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Data-binding code can observe edits through this event, but only the property setters raise
    ''' it. Writing a backing field directly changes the value with no notification.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when there are no subscribers, so no null check is needed.
        ' Handlers run synchronously, before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBRegEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same attributes-then-details pairing and the same Order 0 and Order 1 sequence as
    ''' AeBFacEType above, typed for the AeBRegE attribute and detail classes. The two classes share
    ''' no state or code.
    ''' </summary>
    Private attributesField As AeBRegETypeAttributes
    
    ''' <summary>
    ''' The details element can hold a list of AeBFacEType records (see AeBRegETypeDetails), so this
    ''' is where nested records hang below an AeBRegE record.
    ''' </summary>
    Private detailsField As AeBRegETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBRegETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Like every setter in these classes, this one stores the value and then notifies,
            ' using the property's own name as the event argument.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBRegETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Only this class's setters raise the event. Changes inside the attributes or details objects
    ''' raise their own events on those objects, not here.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findRegionDocumentByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order 0 element of the request. Its RegionDocumentType wraps a components object that holds
    ''' at most one instance of each record class.
    ''' </summary>
    Private regionDocumentField As RegionDocumentType
    
    ''' <summary>
    ''' Written as a wrapper element named list, with one sortOrder child per array entry. A Nothing
    ''' array leaves the wrapper out entirely, while an empty array writes an empty wrapper.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Serialized as an XML attribute of the request element rather than as a child element, so it
    ''' takes no part in the Order sequence used by the elements.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Pairs with facade by the serializer's Specified naming rule. While this is False, facade is
    ''' not written, whatever its value. On reading it becomes True only when the facade attribute
    ''' was present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The serializer calls this parameterless constructor when reading, so facade starts as
    ''' DOCUMENT even when the incoming XML carries no facade attribute.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' This default alone does not put the attribute into the output. facadeSpecified must also
        ' be True, otherwise DOCUMENT only stays on the object in memory.
        Me.facadeField = FacadeType.DOCUMENT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property regionDocument() As RegionDocumentType
        Get
            Return Me.regionDocumentField
        End Get
        Set
            Me.regionDocumentField = value
            ' Replacing the document object notifies here. Edits made deeper inside it notify only
            ' on the inner objects.
            Me.RaisePropertyChanged("regionDocument")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            ' Only assigning a new array raises the notification. Changing an entry inside the
            ' existing array goes unnoticed by listeners.
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            ' Setting facade does not change facadeSpecified. A caller who wants the value sent
            ' has to assign both properties.
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself. It only steers whether facade is
            ' written.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            ' The flag raises its own notification like any other property, so bound code can
            ' track whether the attribute will be sent.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Every class in this set declares its own copy of this helper. Being Protected, it can be
        ' called from a derived class but not from outside.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBFacETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every member here is an AttributeType, and none carries an Order. Each is written as a child
    ''' element named after its property, and a Nothing field is left out. AnonymousType means the
    ''' class stands for an element declared inline in its parent, not for a named schema type.
    ''' </summary>
    Private facIdField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private stateCodeField As AttributeType
    
    ''' <summary>
    ''' Held as an AttributeType like every other field, not as a date type, so this class does no
    ''' date parsing or formatting.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private activeField As AttributeType
    
    ''' <summary>
    ''' No numeric type is used for this rate either. Any conversion or range check happens outside
    ''' this class.
    ''' </summary>
    Private valuationRateField As AttributeType
    
    Private gisLayerField As AttributeType
    
    Private climateZoneField As AttributeType
    
    '''<remarks/>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            ' Each setter in this class stores first and then notifies, so a handler sees the new
            ' value. Assigning the same value again still notifies.
            Me.RaisePropertyChanged("facId")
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
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property stateCode() As AttributeType
        Get
            Return Me.stateCodeField
        End Get
        Set
            Me.stateCodeField = value
            Me.RaisePropertyChanged("stateCode")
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
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    '''<remarks/>
    Public Property valuationRate() As AttributeType
        Get
            Return Me.valuationRateField
        End Get
        Set
            Me.valuationRateField = value
            Me.RaisePropertyChanged("valuationRate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property gisLayer() As AttributeType
        Get
            Return Me.gisLayerField
        End Get
        Set
            Me.gisLayerField = value
            ' Changing one attribute does not touch any other field. Each property is independent,
            ' and no setter checks values against the others.
            Me.RaisePropertyChanged("gisLayer")
        End Set
    End Property
    
    '''<remarks/>
    Public Property climateZone() As AttributeType
        Get
            Return Me.climateZoneField
        End Get
        Set
            Me.climateZoneField = value
            Me.RaisePropertyChanged("climateZone")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised once per setter call, so filling all ten attributes in turn raises ten separate
        ' notifications.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBFacETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written under a wrapper element named aeBFacEUdfList, with one aeBFacEUdf child per entry.
    ''' There is no XmlArray attribute, so the wrapper takes the property name.
    ''' </summary>
    Private aeBFacEUdfListField() As AeBFacEUdfType
    
    ''' <summary>
    ''' Same wrapper layout, with aeGisFacility children. Neither array here carries an Order,
    ''' unlike the element pair in the parent types.
    ''' </summary>
    Private aeGisFacilityListField() As AeGisFacilityType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBFacEUdf", IsNullable:=false)>  _
    Public Property aeBFacEUdfList() As AeBFacEUdfType()
        Get
            Return Me.aeBFacEUdfListField
        End Get
        Set
            Me.aeBFacEUdfListField = value
            ' Notifies on reassigning the whole array only. Growing a list means building a new
            ' array and assigning it.
            Me.RaisePropertyChanged("aeBFacEUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeGisFacility", IsNullable:=false)>  _
    Public Property aeGisFacilityList() As AeGisFacilityType()
        Get
            Return Me.aeGisFacilityListField
        End Get
        Set
            Me.aeGisFacilityListField = value
            ' A Nothing array omits the aeGisFacilityList wrapper, while an empty array writes it
            ' with no children.
            Me.RaisePropertyChanged("aeGisFacilityList")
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
Public Class AeBRegETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shares most attribute names with AeBFacETypeAttributes but adds docId and has no facId or
    ''' stateCode. The two classes are separate, so a change to one does not carry over to the
    ''' other.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private valuationRateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private activeField As AttributeType
    
    Private gisLayerField As AttributeType
    
    ''' <summary>
    ''' docId is an AttributeType like the rest. Nothing in this class links it to the
    ''' findRegionDocumentByDocument request.
    ''' </summary>
    Private docIdField As AttributeType
    
    Private climateZoneField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            ' Store-then-notify, with the exact property name, as in every other setter here.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property valuationRate() As AttributeType
        Get
            Return Me.valuationRateField
        End Get
        Set
            Me.valuationRateField = value
            Me.RaisePropertyChanged("valuationRate")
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
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    '''<remarks/>
    Public Property gisLayer() As AttributeType
        Get
            Return Me.gisLayerField
        End Get
        Set
            Me.gisLayerField = value
            Me.RaisePropertyChanged("gisLayer")
        End Set
    End Property
    
    '''<remarks/>
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property climateZone() As AttributeType
        Get
            Return Me.climateZoneField
        End Get
        Set
            Me.climateZoneField = value
            Me.RaisePropertyChanged("climateZone")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each notification carries only the property name, not the old or new value. Handlers
        ' that need the value read it back through the getter.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBRegETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The entries are full AeBFacEType records, each with its own attributes and details. One
    ''' deserialized object can therefore nest records at two levels: the outer record's list and
    ''' each entry's own details.
    ''' </summary>
    Private aeBFacEListField() As AeBFacEType
    
    ''' <summary>
    ''' Written under aeBRegEUdfList, with one aeBRegEUdf child per entry. Null entries are not
    ''' written as nil elements, because IsNullable is False.
    ''' </summary>
    Private aeBRegEUdfListField() As AeBRegEUdfType
    
    ''' <summary>
    ''' Same layout again, with aeGisRegion children. The three lists serialize independently, and
    ''' any of them can be absent.
    ''' </summary>
    Private aeGisRegionListField() As AeGisRegionType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBFacE", IsNullable:=false)>  _
    Public Property aeBFacEList() As AeBFacEType()
        Get
            Return Me.aeBFacEListField
        End Get
        Set
            Me.aeBFacEListField = value
            ' Only this whole-array assignment raises a notification. Editing an AeBFacEType
            ' inside the array notifies on that record, not here.
            Me.RaisePropertyChanged("aeBFacEList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBRegEUdf", IsNullable:=false)>  _
    Public Property aeBRegEUdfList() As AeBRegEUdfType()
        Get
            Return Me.aeBRegEUdfListField
        End Get
        Set
            Me.aeBRegEUdfListField = value
            Me.RaisePropertyChanged("aeBRegEUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeGisRegion", IsNullable:=false)>  _
    Public Property aeGisRegionList() As AeGisRegionType()
        Get
            Return Me.aeGisRegionListField
        End Get
        Set
            Me.aeGisRegionListField = value
            Me.RaisePropertyChanged("aeGisRegionList")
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class RegionDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The only member of this type, so the whole payload of a region document sits under
    ''' components. While this is Nothing, the document element is written with no children.
    ''' </summary>
    Private componentsField As RegionDocumentTypeComponents
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property components() As RegionDocumentTypeComponents
        Get
            Return Me.componentsField
        End Get
        Set
            Me.componentsField = value
            ' The event goes to listeners on this object only. A listener on the enclosing request
            ' receives nothing from here.
            Me.RaisePropertyChanged("components")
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBFacEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same two-part shape as the other record types: attributes at Order 0, then details at Order
    ''' 1.
    ''' </summary>
    Private attributesField As AeBFacEUdfTypeAttributes
    
    ''' <summary>
    ''' Left out of the XML while Nothing, so a UDF record can travel with attributes alone.
    ''' </summary>
    Private detailsField As AeBFacEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBFacEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBFacEUdfTypeDetails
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
        ' The same notify helper as in the sibling classes. Each instance raises only its own
        ' event.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class RegionDocumentTypeComponents
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds at most one instance of each of the six record classes, each as a single element with
    ''' no Order. Any field left Nothing is omitted, so a document can carry any subset.
    ''' </summary>
    Private aeBRegEField As AeBRegEType
    
    ''' <summary>
    ''' The AeBFacEType class is used in two places: as this single component and as an entry in
    ''' AeBRegETypeDetails.aeBFacEList.
    ''' </summary>
    Private aeBFacEField As AeBFacEType
    
    Private aeBFacEUdfField As AeBFacEUdfType
    
    Private aeGisFacilityField As AeGisFacilityType
    
    Private aeBRegEUdfField As AeBRegEUdfType
    
    Private aeGisRegionField As AeGisRegionType
    
    '''<remarks/>
    Public Property aeBRegE() As AeBRegEType
        Get
            Return Me.aeBRegEField
        End Get
        Set
            Me.aeBRegEField = value
            ' Assigning one component leaves the other five unchanged, so callers fill or clear
            ' each slot separately.
            Me.RaisePropertyChanged("aeBRegE")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBFacE() As AeBFacEType
        Get
            Return Me.aeBFacEField
        End Get
        Set
            Me.aeBFacEField = value
            Me.RaisePropertyChanged("aeBFacE")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBFacEUdf() As AeBFacEUdfType
        Get
            Return Me.aeBFacEUdfField
        End Get
        Set
            Me.aeBFacEUdfField = value
            Me.RaisePropertyChanged("aeBFacEUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeGisFacility() As AeGisFacilityType
        Get
            Return Me.aeGisFacilityField
        End Get
        Set
            Me.aeGisFacilityField = value
            Me.RaisePropertyChanged("aeGisFacility")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBRegEUdf() As AeBRegEUdfType
        Get
            Return Me.aeBRegEUdfField
        End Get
        Set
            Me.aeBRegEUdfField = value
            Me.RaisePropertyChanged("aeBRegEUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeGisRegion() As AeGisRegionType
        Get
            Return Me.aeGisRegionField
        End Get
        Set
            Me.aeGisRegionField = value
            Me.RaisePropertyChanged("aeGisRegion")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Six independent slots, each notifying under its own name when set.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Again the attributes-then-details pair at Order 0 and Order 1, typed for the AeCApiConD
    ''' classes.
    ''' </summary>
    Private attributesField As AeCApiConDTypeAttributes
    
    ''' <summary>
    ''' Omitted from the output while Nothing, like every other reference element in these classes.
    ''' </summary>
    Private detailsField As AeCApiConDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiConDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiConDTypeDetails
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same pairing for the AeCApiConE classes. findAeCApiConEByKey selects records of this kind
    ''' through AeCApiConEKeyType.
    ''' </summary>
    Private attributesField As AeCApiConETypeAttributes
    
    Private detailsField As AeCApiConETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiConETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiConETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Store then notify. There is no value check, so Nothing can be assigned freely.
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
Public Class findAeCApiConEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The key element of the request, at Order 0. While it is Nothing, the request is written
    ''' without a key element.
    ''' </summary>
    Private aeCApiConEKeyField As AeCApiConEKeyType
    
    ''' <summary>
    ''' This default comes from a field initializer, which runs in the implicit constructor before
    ''' the deserializer assigns anything. As with DOCUMENT on the region request, it is sent only
    ''' when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING
    
    ''' <summary>
    ''' Specified companion of facade. It starts False, so a freshly built request omits the facade
    ''' attribute until the caller sets this flag.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiConEKey() As AeCApiConEKeyType
        Get
            Return Me.aeCApiConEKeyField
        End Get
        Set
            Me.aeCApiConEKeyField = value
            Me.RaisePropertyChanged("aeCApiConEKey")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            ' Setting facade alone leaves facadeSpecified unchanged.
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as an XML attribute with schema type integer but held as a String. The value is
    ''' passed through as text, not converted to a .NET integer type, and this class applies no
    ''' digit check of its own.
    ''' </summary>
    Private tranxNoField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property tranxNo() As String
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            ' Notifies with the name tranxNo whenever the key text is replaced.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised synchronously on the thread that called the setter. Handlers that update a UI
        ' must run on that UI's thread themselves.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
