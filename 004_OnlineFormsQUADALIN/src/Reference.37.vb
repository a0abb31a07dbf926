' Defines the XML data shapes for an asset-details payload and lets data binding watch them for
' edits. AeAAssetETypeDetails is the root and holds twenty-three arrays of record types, each
' written as a wrapper element around named item elements. Each record type here
' (AeAAssetAttrType, AeAAssetBType, AeAAssetChildType) pairs an attributes object with a details
' object and always writes them in that order. Of the nested classes shown, the attributes classes
' carry AttributeType values and the details classes have no data members. Every setter stores its
' value and then calls its own class's RaisePropertyChanged, so instances share no state and need
' no call order.
Option Strict On
Option Explicit On



''' <summary>
''' Marked as an anonymous XML type in the service namespace, so the serializer writes it under
''' whatever element name the enclosing member gives it and qualifies its child elements with that
''' namespace. DesignerCategory code opens the class in the code editor instead of a designer, and
''' DebuggerStepThrough makes the debugger step over these accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region " Public Properties "
    
    ''' <summary>
    ''' Backing array for aeAAssetAttrList. Like every field below, it stays Nothing until a setter
    ''' or the serializer assigns it. The getter hands back this same array, so changes to its
    ''' elements raise no PropertyChanged.
    ''' </summary>
    Private aeAAssetAttrListField() As AeAAssetAttrType
    
    Private aeAAssetBListField() As AeAAssetBType
    
    Private aeAAssetChildListField() As AeAAssetChildType
    
    Private aeAAssetDurableListField() As AeAAssetDurableType
    
    Private aeAAssetEquipListField() As AeAAssetEquipType
    
    Private aeAAssetEPriceListField() As AeAAssetEPriceType
    
    Private aeAAssetEUdfListField() As AeAAssetEUdfType
    
    Private aeAAssetPartsListListField() As AeAAssetPartsListType
    
    Private aeAAssetProcItemsListField() As AeAAssetProcItemsType
    
    ''' <summary>
    ''' The Ast-named fields follow the same pattern as the Asset-named ones above; only their
    ''' element types differ.
    ''' </summary>
    Private aeAAstAccountsListField() As AeAAstAccountsType
    
    Private aeAAstFuelTypesListField() As AeAAstFuelTypesType
    
    Private aeAAstFundListField() As AeAAstFundType
    
    Private aeAAstLocHistListField() As AeAAstLocHistType
    
    Private aeAAstOffsetListField() As AeAAstOffsetType
    
    Private aeAAstOrgListField() As AeAAstOrgType
    
    Private aeAAstVehicleListField() As AeAAstVehicleType
    
    Private aeAAstWarrantyListField() As AeAAstWarrantyType
    
    ''' <summary>
    ''' Private fields are not serialized. The XML element order comes from the public properties
    ''' below, which carry no Order value.
    ''' </summary>
    Private aeGisAssetListField() As AeGisAssetType
    
    Private aeRmAssetAttrListField() As AeRmAssetAttrType
    
    Private aeRmAssetDListField() As AeRmAssetDType
    
    Private aeUmAssetDistListField() As AeUmAssetDistType
    
    Private aeUmAssetDistOffsetListField() As AeUmAssetDistOffsetType
    
    Private aeAAssetEClassListField() As AeAAssetEClassType
    
    ''' <summary>
    ''' With no XmlArray attribute, the property serializes as a wrapper element named
    ''' aeAAssetAttrList, holding one aeAAssetAttr element per entry. IsNullable false means an
    ''' entry that is Nothing is left out rather than written as an xsi:nil element. A Nothing array
    ''' omits the wrapper entirely, while an empty array still writes an empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetAttr", IsNullable:=false)>  _
    Public Property aeAAssetAttrList() As AeAAssetAttrType()
        Get
            Return Me.aeAAssetAttrListField
        End Get
        Set
            ' The caller's array reference is kept, not copied, so caller and object share the
            ' same elements from here on.
            Me.aeAAssetAttrListField = value
            ' The name string must match the property name exactly, because binding clients
            ' compare it to decide which value to refresh. The event fires on every assignment,
            ' even when the same array is assigned again.
            Me.RaisePropertyChanged("aeAAssetAttrList")
        End Set
    End Property
    
    ''' <summary>
    ''' Serializes as an aeAAssetBList wrapper of aeAAssetB items, under the same null and empty
    ''' rules as aeAAssetAttrList.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetB", IsNullable:=false)>  _
    Public Property aeAAssetBList() As AeAAssetBType()
        Get
            Return Me.aeAAssetBListField
        End Get
        Set
            Me.aeAAssetBListField = value
            ' Renaming the property without updating this string would leave listeners refreshing
            ' a name that no longer exists.
            Me.RaisePropertyChanged("aeAAssetBList")
        End Set
    End Property
    
    ''' <summary>
    ''' Serializes as an aeAAssetChildList wrapper of aeAAssetChild items, each an AeAAssetChildType
    ''' with attributes then details.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetChild", IsNullable:=false)>  _
    Public Property aeAAssetChildList() As AeAAssetChildType()
        Get
            Return Me.aeAAssetChildListField
        End Get
        Set
            Me.aeAAssetChildListField = value
            Me.RaisePropertyChanged("aeAAssetChildList")
        End Set
    End Property
    
    ''' <summary>
    ''' Serializes as an aeAAssetDurableList wrapper of aeAAssetDurable items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeAAssetEquipList wrapper of aeAAssetEquip items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeAAssetEPriceList wrapper of aeAAssetEPrice items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeAAssetEUdfList wrapper of aeAAssetEUdf items.
    ''' </summary>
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
    ''' The doubled List in the name comes from the item element being aeAAssetPartsList. The
    ''' property name becomes the wrapper element name, so renaming it would change the XML that is
    ''' read and written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetPartsList", IsNullable:=false)>  _
    Public Property aeAAssetPartsListList() As AeAAssetPartsListType()
        Get
            Return Me.aeAAssetPartsListListField
        End Get
        Set
            Me.aeAAssetPartsListListField = value
            Me.RaisePropertyChanged("aeAAssetPartsListList")
        End Set
    End Property
    
    ''' <summary>
    ''' Serializes as an aeAAssetProcItemsList wrapper of aeAAssetProcItems items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeAAstAccountsList wrapper of aeAAstAccounts items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeAAstFuelTypesList wrapper of aeAAstFuelTypes items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeAAstFundList wrapper of aeAAstFund items.
    ''' </summary>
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
    ''' Serializes as an aeAAstLocHistList wrapper of aeAAstLocHist items.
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
    
    ''' <summary>
    ''' Serializes as an aeAAstOffsetList wrapper of aeAAstOffset items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeAAstOrgList wrapper of aeAAstOrg items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeAAstVehicleList wrapper of aeAAstVehicle items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeAAstWarrantyList wrapper of aeAAstWarranty items.
    ''' </summary>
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
    ''' Serializes as an aeGisAssetList wrapper of aeGisAsset items.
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
    
    ''' <summary>
    ''' Serializes as an aeRmAssetAttrList wrapper of aeRmAssetAttr items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeRmAssetDList wrapper of aeRmAssetD items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeUmAssetDistList wrapper of aeUmAssetDist items.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serializes as an aeUmAssetDistOffsetList wrapper of aeUmAssetDistOffset items.
    ''' </summary>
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
    ''' Declared last, so its wrapper element comes after all the others when the object is written.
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
    
    #End Region
    
    #Region " INotifyPropertyChanged Implementation "
    ''' <summary>
    ''' Declaring the event makes VB create the hidden PropertyChangedEvent delegate field that
    ''' RaisePropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises PropertyChanged for this instance with the given name, and does nothing when no
    ''' handler is subscribed. The name is passed on unchecked, so a misspelled name raises an event
    ''' that no binding matches.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local first. If a handler is removed on another thread
        ' between the test and the call, the local still holds a non-Nothing delegate to invoke.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' Sender is always Me. The args object is created only after a subscriber is found, so
            ' a class with no listeners allocates nothing per assignment.
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    #End Region
    
End Class

''' <summary>
''' This is a named XML type rather than an anonymous one, so it can serve as the item type of
''' aeAAssetAttrList and be written under the aeAAssetAttr element name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetAttrType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region " Public Properties "
    
    ''' <summary>
    ''' Holds the attributes part of the record. It stays Nothing until assigned, and a Nothing
    ''' value is left out of the output.
    ''' </summary>
    Private attributesField As AeAAssetAttrTypeAttributes
    
    ''' <summary>
    ''' Holds the details part of the record; its class has no data members, so it carries no
    ''' values.
    ''' </summary>
    Private detailsField As AeAAssetAttrTypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 put attributes before details in the XML. Once any serialized member has an
    ''' Order, the serializer requires every serialized member of the class to have one, so any new
    ''' property here needs an Order as well.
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
    ''' An incoming document with details before attributes does not match this required order.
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
    
    #End Region
    
    #Region " INotifyPropertyChanged Implementation "
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same pattern as the root class: copy the delegate, test it, then invoke it with this
    ''' instance as sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    #End Region
    
End Class

''' <summary>
''' Anonymous type, written only as the attributes child of AeAAssetAttrType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetAttrTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region " Public Properties "
    
    ''' <summary>
    ''' Each field here is an AttributeType, and a field left as Nothing produces no element when
    ''' written.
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
    ''' Without XML attributes or Order values, these properties serialize as child elements named
    ''' after the property, in the order they are declared: assetTag first and sequence last.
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
    
    ''' <summary>
    ''' attrValue sits between attrId and editDate in the output; moving this declaration would move
    ''' the element.
    ''' </summary>
    Public Property attrValue() As AttributeType
        Get
            Return Me.attrValueField
        End Get
        Set
            Me.attrValueField = value
            Me.RaisePropertyChanged("attrValue")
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
    ''' The last element written for this record.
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
    
    #End Region
    
    #Region " INotifyPropertyChanged Implementation "
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Each class has its own copy of this helper and its own event, so a handler on a record does
    ''' not hear changes made to the record's attributes object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    #End Region
    
End Class

''' <summary>
''' Has no data members, so it is written as an empty details element. Any child content in incoming
''' XML is skipped when it is read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetAttrTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region " INotifyPropertyChanged Implementation "
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Nothing in this class calls the helper; only a derived class could raise the event here.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    #End Region
    
End Class

''' <summary>
''' Named XML type used as the item type of aeAAssetBList, under the element name aeAAssetB.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetBType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region " Public Properties "
    
    Private attributesField As AeAAssetBTypeAttributes
    
    Private detailsField As AeAAssetBTypeDetails
    
    ''' <summary>
    ''' Same fixed order as AeAAssetAttrType: attributes first, then details.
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
    
    ''' <summary>
    ''' Order 1 places details after attributes; any extra property would need Order 2 or higher.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetBTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    #End Region
    
    #Region " INotifyPropertyChanged Implementation "
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    #End Region
    
End Class

''' <summary>
''' Anonymous type, written only as the attributes child of AeAAssetBType. It holds twelve
''' AttributeType values, written in declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetBTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region " Public Properties "
    
    ''' <summary>
    ''' Every field stays Nothing until set, and each one left as Nothing is omitted from the
    ''' output.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationField As AttributeType
    
    Private locIdField As AttributeType
    
    Private usageFactorField As AttributeType
    
    Private endDateField As AttributeType
    
    Private startDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' assetTag is written first and editClerk last; reordering these properties would reorder the
    ''' XML.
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
    
    Public Property usageFactor() As AttributeType
        Get
            Return Me.usageFactorField
        End Get
        Set
            Me.usageFactorField = value
            Me.RaisePropertyChanged("usageFactor")
        End Set
    End Property
    
    ''' <summary>
    ''' endDate is declared before startDate, so endDate's element comes first in the output.
    ''' </summary>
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
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    #End Region
    
    #Region " INotifyPropertyChanged Implementation "
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Works like every other RaisePropertyChanged in the file, and only for this object's own
    ''' setters.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    #End Region
    
End Class

''' <summary>
''' Like the other details class, it has no data members and is written as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetBTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region " INotifyPropertyChanged Implementation "
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    #End Region
    
End Class

''' <summary>
''' Named XML type used as the item type of aeAAssetChildList, under the element name aeAAssetChild.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetChildType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    #Region " Public Properties "
    
    Private attributesField As AeAAssetChildTypeAttributes
    
    Private detailsField As AeAAssetChildTypeDetails
    
    ''' <summary>
    ''' Order 0 keeps attributes ahead of details. As in the other record types, every serialized
    ''' member here needs an Order value.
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
    
    ''' <summary>
    ''' Holds the details part of the record, written after attributes because of Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetChildTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    #End Region
    
    #Region " INotifyPropertyChanged Implementation "
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Setting attributes or details on this record raises the event on this record only, not on
    ''' the root that contains it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    #End Region
    
End Class
