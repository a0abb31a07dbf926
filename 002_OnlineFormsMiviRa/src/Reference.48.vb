' Defines data classes for an asset detail payload that XmlSerializer reads and writes through
' their public properties. A container class holds one array per record kind, and each record
' class pairs an attributes object with a details object. Every setter stores its value and then
' raises PropertyChanged with the property's own name. As a result, listeners hear about values
' set by deserialization just as they hear about edits made in code. None of the classes validate,
' copy or compare the values they hold.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' AnonymousType:=true maps this class to a complex type declared inline in the schema rather than
''' to a named type, so it only ever appears as the content of the element that uses it.
''' DebuggerStepThrough makes the debugger step over its property bodies, and
''' DesignerCategory("code") keeps the class opening in the code view.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Private backing array for aeAAssetAttrList, which is Nothing until a value is assigned or a
    ''' matching wrapper element is read. Callers must test for Nothing before looping or indexing,
    ''' and the same holds for every list field below.
    ''' </summary>
    Private aeAAssetAttrListField() As AeAAssetAttrType
    
    Private aeAAssetBListField() As AeAAssetBType
    
    Private aeAAssetChildListField() As AeAAssetChildType
    
    Private aeAAssetVirtualChildListField() As AeAAssetVirtualChildType
    
    Private aeAAssetDurableListField() As AeAAssetDurableType
    
    Private aeAAssetEquipListField() As AeAAssetEquipType
    
    Private aeAAssetEPriceListField() As AeAAssetEPriceType
    
    Private aeAAssetEUdfListField() As AeAAssetEUdfType
    
    Private aeAAssetPartsListListField() As AeAAssetPartsListType
    
    Private aeAAssetProcItemsListField() As AeAAssetProcItemsType
    
    Private aeAAstAccountsListField() As AeAAstAccountsType
    
    Private aeAAstFuelTypesListField() As AeAAstFuelTypesType
    
    Private aeAAstFundListField() As AeAAstFundType
    
    Private aeAAstLocHistListField() As AeAAstLocHistType
    
    Private aeAAstOffsetListField() As AeAAstOffsetType
    
    Private aeAAstOrgListField() As AeAAstOrgType
    
    Private aeAAstVehicleListField() As AeAAstVehicleType
    
    Private aeAAstWarrantyListField() As AeAAstWarrantyType
    
    Private aeGisAssetListField() As AeGisAssetType
    
    Private aeRmAssetAttrListField() As AeRmAssetAttrType
    
    Private aeRmAssetDListField() As AeRmAssetDType
    
    Private aeUmAssetDistListField() As AeUmAssetDistType
    
    Private aeUmAssetDistOffsetListField() As AeUmAssetDistOffsetType
    
    ''' <summary>
    ''' The fields themselves are private and never serialized. All XML for this class comes from
    ''' the public properties that follow.
    ''' </summary>
    Private aeAAssetEClassListField() As AeAAssetEClassType
    
    ''' <summary>
    ''' Serialized as a wrapper element named aeAAssetAttrList that holds one aeAAssetAttr child per
    ''' array entry. Because IsNullable:=false, Nothing entries are left out rather than written as
    ''' nil elements. For example, an array of three with one Nothing writes two children, and
    ''' reading that XML back yields a two-element array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetAttr", IsNullable:=false)>  _
    Public Property aeAAssetAttrList() As AeAAssetAttrType()
        Get
            ' Returns the stored array itself, so changing an element through the result alters
            ' this object without raising PropertyChanged.
            Return Me.aeAAssetAttrListField
        End Get
        Set
            ' Keeps the caller's array reference, not a copy, so later changes the caller makes to
            ' that array show through here.
            Me.aeAAssetAttrListField = value
            ' Raised after the store, so a handler that reads the property sees the new array.
            ' There is no equality check, so reassigning the same array still fires the event.
            Me.RaisePropertyChanged("aeAAssetAttrList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as aeAAssetAttrList: a wrapper named aeAAssetBList with one aeAAssetB child per
    ''' AeAAssetBType entry. AeAAssetBType is declared further down in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetB", IsNullable:=false)>  _
    Public Property aeAAssetBList() As AeAAssetBType()
        Get
            Return Me.aeAAssetBListField
        End Get
        Set
            Me.aeAAssetBListField = value
            ' This literal must match the property name exactly, because binding listeners filter
            ' on it. If the property is renamed without updating the string, bindings stop
            ' updating and no error is raised.
            Me.RaisePropertyChanged("aeAAssetBList")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds AeAAssetChildType records inside an aeAAssetChildList wrapper, with one aeAAssetChild
    ''' element per entry. That record type appears at the end of this file.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetChild", IsNullable:=false)>  _
    Public Property aeAAssetChildList() As AeAAssetChildType()
        Get
            Return Me.aeAAssetChildListField
        End Get
        Set
            Me.aeAAssetChildListField = value
            ' During deserialization each list property is set once per wrapper element found. A
            ' payload carrying three lists therefore raises three events here, and lists missing
            ' from the input raise none and stay Nothing.
            Me.RaisePropertyChanged("aeAAssetChildList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetVirtualChild", IsNullable:=false)>  _
    Public Property aeAAssetVirtualChildList() As AeAAssetVirtualChildType()
        Get
            Return Me.aeAAssetVirtualChildListField
        End Get
        Set
            Me.aeAAssetVirtualChildListField = value
            Me.RaisePropertyChanged("aeAAssetVirtualChildList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetDurable", IsNullable:=false)>  _
    Public Property aeAAssetDurableList() As AeAAssetDurableType()
        Get
            Return Me.aeAAssetDurableListField
        End Get
        Set
            Me.aeAAssetDurableListField = value
            Me.RaisePropertyChanged("aeAAssetDurableList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEquip", IsNullable:=false)>  _
    Public Property aeAAssetEquipList() As AeAAssetEquipType()
        Get
            Return Me.aeAAssetEquipListField
        End Get
        Set
            Me.aeAAssetEquipListField = value
            Me.RaisePropertyChanged("aeAAssetEquipList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEPrice", IsNullable:=false)>  _
    Public Property aeAAssetEPriceList() As AeAAssetEPriceType()
        Get
            Return Me.aeAAssetEPriceListField
        End Get
        Set
            Me.aeAAssetEPriceListField = value
            Me.RaisePropertyChanged("aeAAssetEPriceList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEUdf", IsNullable:=false)>  _
    Public Property aeAAssetEUdfList() As AeAAssetEUdfType()
        Get
            Return Me.aeAAssetEUdfListField
        End Get
        Set
            Me.aeAAssetEUdfListField = value
            Me.RaisePropertyChanged("aeAAssetEUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' The doubled word in the name is deliberate to the mapping: the wrapper is
    ''' aeAAssetPartsListList and each item is aeAAssetPartsList. Renaming either the property or
    ''' the item name would stop the serializer from matching existing XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetPartsList", IsNullable:=false)>  _
    Public Property aeAAssetPartsListList() As AeAAssetPartsListType()
        Get
            Return Me.aeAAssetPartsListListField
        End Get
        Set
            Me.aeAAssetPartsListListField = value
            ' As with every setter here, the name passed is the property's own name, including the
            ' doubled List.
            Me.RaisePropertyChanged("aeAAssetPartsListList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetProcItems", IsNullable:=false)>  _
    Public Property aeAAssetProcItemsList() As AeAAssetProcItemsType()
        Get
            Return Me.aeAAssetProcItemsListField
        End Get
        Set
            Me.aeAAssetProcItemsListField = value
            Me.RaisePropertyChanged("aeAAssetProcItemsList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstAccounts", IsNullable:=false)>  _
    Public Property aeAAstAccountsList() As AeAAstAccountsType()
        Get
            Return Me.aeAAstAccountsListField
        End Get
        Set
            Me.aeAAstAccountsListField = value
            Me.RaisePropertyChanged("aeAAstAccountsList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstFuelTypes", IsNullable:=false)>  _
    Public Property aeAAstFuelTypesList() As AeAAstFuelTypesType()
        Get
            Return Me.aeAAstFuelTypesListField
        End Get
        Set
            Me.aeAAstFuelTypesListField = value
            Me.RaisePropertyChanged("aeAAstFuelTypesList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstFund", IsNullable:=false)>  _
    Public Property aeAAstFundList() As AeAAstFundType()
        Get
            Return Me.aeAAstFundListField
        End Get
        Set
            Me.aeAAstFundListField = value
            Me.RaisePropertyChanged("aeAAstFundList")
        End Set
    End Property
    
    ''' <summary>
    ''' The element names come from the property name and the XmlArrayItem value, not from the item
    ''' type's name. Changing the type of this list leaves the XML shape the same as long as both
    ''' names stay.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstLocHist", IsNullable:=false)>  _
    Public Property aeAAstLocHistList() As AeAAstLocHistType()
        Get
            Return Me.aeAAstLocHistListField
        End Get
        Set
            Me.aeAAstLocHistListField = value
            Me.RaisePropertyChanged("aeAAstLocHistList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstOffset", IsNullable:=false)>  _
    Public Property aeAAstOffsetList() As AeAAstOffsetType()
        Get
            Return Me.aeAAstOffsetListField
        End Get
        Set
            Me.aeAAstOffsetListField = value
            Me.RaisePropertyChanged("aeAAstOffsetList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstOrg", IsNullable:=false)>  _
    Public Property aeAAstOrgList() As AeAAstOrgType()
        Get
            Return Me.aeAAstOrgListField
        End Get
        Set
            Me.aeAAstOrgListField = value
            Me.RaisePropertyChanged("aeAAstOrgList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstVehicle", IsNullable:=false)>  _
    Public Property aeAAstVehicleList() As AeAAstVehicleType()
        Get
            Return Me.aeAAstVehicleListField
        End Get
        Set
            Me.aeAAstVehicleListField = value
            Me.RaisePropertyChanged("aeAAstVehicleList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAstWarranty", IsNullable:=false)>  _
    Public Property aeAAstWarrantyList() As AeAAstWarrantyType()
        Get
            Return Me.aeAAstWarrantyListField
        End Get
        Set
            Me.aeAAstWarrantyListField = value
            Me.RaisePropertyChanged("aeAAstWarrantyList")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same Nothing-skipping array rule as the lists above, so a gap in the array is not
    ''' preserved through a round trip.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeGisAsset", IsNullable:=false)>  _
    Public Property aeGisAssetList() As AeGisAssetType()
        Get
            Return Me.aeGisAssetListField
        End Get
        Set
            Me.aeGisAssetListField = value
            Me.RaisePropertyChanged("aeGisAssetList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeRmAssetAttr", IsNullable:=false)>  _
    Public Property aeRmAssetAttrList() As AeRmAssetAttrType()
        Get
            Return Me.aeRmAssetAttrListField
        End Get
        Set
            Me.aeRmAssetAttrListField = value
            Me.RaisePropertyChanged("aeRmAssetAttrList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeRmAssetD", IsNullable:=false)>  _
    Public Property aeRmAssetDList() As AeRmAssetDType()
        Get
            Return Me.aeRmAssetDListField
        End Get
        Set
            Me.aeRmAssetDListField = value
            Me.RaisePropertyChanged("aeRmAssetDList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDist", IsNullable:=false)>  _
    Public Property aeUmAssetDistList() As AeUmAssetDistType()
        Get
            Return Me.aeUmAssetDistListField
        End Get
        Set
            Me.aeUmAssetDistListField = value
            Me.RaisePropertyChanged("aeUmAssetDistList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDistOffset", IsNullable:=false)>  _
    Public Property aeUmAssetDistOffsetList() As AeUmAssetDistOffsetType()
        Get
            Return Me.aeUmAssetDistOffsetListField
        End Get
        Set
            Me.aeUmAssetDistOffsetListField = value
            Me.RaisePropertyChanged("aeUmAssetDistOffsetList")
        End Set
    End Property
    
    ''' <summary>
    ''' Like every list here, this has no XmlArray attribute, so the wrapper element's name is taken
    ''' straight from the property name, aeAAssetEClassList.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetEClass", IsNullable:=false)>  _
    Public Property aeAAssetEClassList() As AeAAssetEClassType()
        Get
            Return Me.aeAAssetEClassListField
        End Get
        Set
            Me.aeAAssetEClassListField = value
            Me.RaisePropertyChanged("aeAAssetEClassList")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged. When no handler is attached, VB's RaiseEvent does
    ''' nothing, so objects used only for serialization pay little for the notifications.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that a subclass can announce its own properties, while every setter in this
    ''' class calls it with a literal name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the setter's thread. A handler that throws therefore
        ' surfaces in the setter after the field has already changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the container, this is a named schema type and serves as the element type for each
''' aeAAssetAttr item in aeAAssetAttrList. Each instance pairs one attributes block with one details
''' block.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetAttrType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Either block may be Nothing. The serializer then writes no element for it, and reading XML
    ''' that lacks the element leaves the field Nothing.
    ''' </summary>
    Private attributesField As AeAAssetAttrTypeAttributes
    
    Private detailsField As AeAAssetAttrTypeDetails
    
    ''' <summary>
    ''' Order:=0 and Order:=1 fix attributes before details in the XML. Once any public member
    ''' carries Order, XmlSerializer requires every serialized member of the class to carry it, so a
    ''' property added here needs its own Order value or the serializer fails to build.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetAttrTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' The second element in sequence; it is set by the serializer only after attributes when
    ''' reading XML in that order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetAttrTypeDetails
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
''' Anonymous type that gives the content of the attributes element under an aeAAssetAttr record.
''' Each property becomes a child element named after the property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetAttrTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All eight properties share the type AttributeType, and none of them is checked against the
    ''' others. For example, assetTag is not compared with the tag held by any other record.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private assetTypeField As AttributeType
    
    Private assetGroupField As AttributeType
    
    Private attrIdField As AttributeType
    
    Private attrValueField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private sequenceField As AttributeType
    
    ''' <summary>
    ''' No Order is set on any property of this class, so the Order rule from the record class does
    ''' not apply here.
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
    
    Public Property assetType() As AttributeType
        Get
            Return Me.assetTypeField
        End Get
        Set
            Me.assetTypeField = value
            Me.RaisePropertyChanged("assetType")
        End Set
    End Property
    
    Public Property assetGroup() As AttributeType
        Get
            Return Me.assetGroupField
        End Get
        Set
            Me.assetGroupField = value
            Me.RaisePropertyChanged("assetGroup")
        End Set
    End Property
    
    Public Property attrId() As AttributeType
        Get
            Return Me.attrIdField
        End Get
        Set
            Me.attrIdField = value
            Me.RaisePropertyChanged("attrId")
        End Set
    End Property
    
    Public Property attrValue() As AttributeType
        Get
            Return Me.attrValueField
        End Get
        Set
            Me.attrValueField = value
            Me.RaisePropertyChanged("attrValue")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and announced like every other property. Nothing here fills in or updates editDate or
    ''' editClerk when a sibling property changes.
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
    ''' Ordinary settable property; this class never assigns, increments or sorts by sequence
    ''' itself.
    ''' </summary>
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
        End Set
    End Property
    
    ''' <summary>
    ''' Each instance has its own event, so a listener on this attributes object hears nothing when
    ''' the parent record swaps in a different attributes object.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no serialized members, so it writes as an empty details element. On read, any child content
''' inside details has no member to map to, and XmlSerializer skips it instead of storing it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetAttrTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The event still exists so that this type can be treated like its siblings by code bound to
    ''' INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same shape as AeAAssetAttrType and serves as the element type for each aeAAssetB item. Like that
''' class, it must keep Order on both properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetBType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes block; Nothing means no attributes element is written.
    ''' </summary>
    Private attributesField As AeAAssetBTypeAttributes
    
    Private detailsField As AeAAssetBTypeDetails
    
    ''' <summary>
    ''' Order:=0 places attributes first, ahead of details at Order:=1. Adding a third element needs
    ''' Order:=2 or higher to land after them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetBTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetBTypeDetails
        Get
            ' Returns the stored details object itself, so changes a caller makes to it bypass
            ' this class's event.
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
''' Content of the attributes element inside each aeAAssetB record: twelve AttributeType properties,
''' each written as a child element named after its property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetBTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationField As AttributeType
    
    Private locIdField As AttributeType
    
    Private usageFactorField As AttributeType
    
    ''' <summary>
    ''' endDate is declared before startDate, and the two are independent. Nothing in this class
    ''' checks that one comes before the other or that either is present.
    ''' </summary>
    Private endDateField As AttributeType
    
    Private startDateField As AttributeType
    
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
    
    Public Property location() As AttributeType
        Get
            Return Me.locationField
        End Get
        Set
            Me.locationField = value
            Me.RaisePropertyChanged("location")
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
    
    ''' <summary>
    ''' usageFactor has no range or format check here, so any AttributeType value, including
    ''' Nothing, is accepted and announced.
    ''' </summary>
    Public Property usageFactor() As AttributeType
        Get
            Return Me.usageFactorField
        End Get
        Set
            Me.usageFactorField = value
            Me.RaisePropertyChanged("usageFactor")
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
    
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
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
    ''' As in the other attributes classes, editClerk and editDate are plain properties with no
    ''' automatic stamping.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised on every set, including the many sets the serializer makes while reading one
        ' element, so handlers may fire twelve times for a single record.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty details content for aeAAssetB records. Like the other details classes, it drops any child
''' content it reads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetBTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Element type for each aeAAssetChild item in aeAAssetChildList, following the same
''' attributes-then-details layout as the other record classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeAAssetChildType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeAAssetChildTypeAttributes
    
    Private detailsField As AeAAssetChildTypeDetails
    
    ''' <summary>
    ''' Order:=0 keeps attributes ahead of details. Both properties must keep an Order value, per
    ''' the serializer's all-or-none rule for Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetChildTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetChildTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Fires after the store, matching every other setter, so a handler that reads details
            ' sees the new object.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this record, so a handler attached to many records can use it to tell
        ' which one changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
