' Data classes for an XML message that looks up a WoCostDocument, shaped for
' System.Xml.Serialization.XmlSerializer and for data binding. A findWoCostDocumentByDocument
' request holds a WoCostDocumentType, an optional array of sort orders and a facade attribute. The
' document wraps a WoCostDocumentTypeComponents bag of optional parts, and the AimWoCostType and
' AimPhaseCostDTOType parts each split into an attributes object and a details object. Every class
' keeps its data in private backing fields behind properties whose setters store the value and
' then raise PropertyChanged with the property's name, so bound views refresh after each
' assignment. Nothing here validates, copies or computes values: what gets written depends only on
' which properties are non-Nothing, and on the facadeSpecified flag, when serialization runs.
Option Strict On
Option Explicit On



''' <summary>
''' XmlSerializer treats this class as an anonymous schema type in the given namespace, so it has no
''' schema type name of its own and is read and written as an element. DebuggerStepThrough makes
''' step-into pass over these property bodies. The same attribute set recurs on every class below,
''' with AnonymousType left off only on the named types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findWoCostDocumentByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for woCostDocument. It starts as Nothing, and while it stays Nothing no
    ''' woCostDocument element is written.
    ''' </summary>
    Private woCostDocumentField As WoCostDocumentType
    
    ''' <summary>
    ''' Backing array for list. Nothing and an empty array serialize differently: Nothing leaves out
    ''' the list wrapper element entirely, while an empty array writes the wrapper with no sortOrder
    ''' children. Because IsNullable is False on the items, a Nothing entry inside the array is
    ''' skipped rather than written as a nil element.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Value of the facade XML attribute. Whether it is emitted depends on facadeFieldSpecified,
    ''' not on this field's value.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Follows XmlSerializer's Specified naming convention for facade. While it is False the facade
    ''' attribute is left out on write, and on read the serializer sets it True when the attribute
    ''' is present. It starts False because the constructor does not touch it.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade through the field rather than the property, so no PropertyChanged fires
        ' during construction. Since facadeSpecified is still False, this DOCUMENT default is not
        ' written unless the caller also sets facadeSpecified to True. On deserialization the
        ' serializer runs this constructor first, so a message without the attribute still ends
        ' with facade at DOCUMENT and facadeSpecified False.
        Me.facadeField = FacadeType.DOCUMENT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property woCostDocument() As WoCostDocumentType
        Get
            ' Order 0 here and Order 1 on list fix woCostDocument before list in the element
            ' sequence. Once any element member uses Order, XmlSerializer requires it on every
            ' element member, so a new element property in this class needs an Order too. The
            ' facade attribute is exempt from this rule.
            Return Me.woCostDocumentField
        End Get
        Set
            ' The field is assigned before the event is raised, so handlers that read
            ' woCostDocument see the new value. No equality check is made, so assigning the same
            ' reference again still raises the event.
            Me.woCostDocumentField = value
            Me.RaisePropertyChanged("woCostDocument")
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
            ' The array reference is stored as given. If the caller later changes elements of that
            ' same array, the changes show through this property without any PropertyChanged being
            ' raised.
            Me.listField = value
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
            ' Changing facade does not change facadeSpecified. For example, setting facade to a
            ' new value while facadeSpecified is False still produces XML with no facade
            ' attribute.
            Me.facadeField = value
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
            ' XmlIgnore keeps this flag out of the XML itself. Setting it raises its own
            ' PropertyChanged, separate from the facade notification.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers run synchronously inside each setter, after the field has changed, and an exception
    ''' thrown by a handler propagates out of the assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Single raise point for every setter in the class. RaiseEvent does nothing when no handler is
    ''' attached, so assignments made before anyone subscribes are silent. The string passed must
    ''' match the property name exactly for bindings to react. Being Protected, it is also available
    ''' to derived classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type whose only content is the components element at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class WoCostDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' While this stays Nothing, the document is written as an empty element.
    ''' </summary>
    Private componentsField As WoCostDocumentTypeComponents
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property components() As WoCostDocumentTypeComponents
        Get
            Return Me.componentsField
        End Get
        Set
            Me.componentsField = value
            ' Notifies with the property name only; the old value is not carried in the event
            ' arguments.
            Me.RaisePropertyChanged("components")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the optional parts of a document. None of its element properties carries an Order, so the
''' written element sequence follows the order in which XmlSerializer discovers the members, and
''' rearranging these declarations can change the XML produced.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class WoCostDocumentTypeComponents
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each part field stays Nothing unless it is set or read from XML, and a part that is Nothing
    ''' is left out on write. The parts are independent of one another: nothing checks that any
    ''' particular combination is present, and setting one part never clears another.
    ''' </summary>
    Private aePProEField As AePProEType
    
    Private aePPhsEField As AePPhsEType
    
    Private aePPhsCField As AePPhsCType
    
    Private aePPhsEFcaRegulationField As AePPhsEFcaRegulationType
    
    Private aePPhsEStartstopField As AePPhsEStartstopType
    
    Private aePPhsEUdfField As AePPhsEUdfType
    
    Private aePPhsOffsetField As AePPhsOffsetType
    
    Private aePPmsMeasureField As AePPmsMeasureType
    
    Private aePProSField As AePProSType
    
    Private aePProCField As AePProCType
    
    Private aePProEUdfField As AePProEUdfType
    
    Private aePProOffsetField As AePProOffsetType
    
    Private aePPhsPredField As AePPhsPredType
    
    Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
    
    ''' <summary>
    ''' aimWoCost and aimPhaseCostDTO are the parts whose types are defined in this file, and each
    ''' holds an attributes object and a details object.
    ''' </summary>
    Private aimWoCostField As AimWoCostType
    
    Private aimPhaseCostDTOField As AimPhaseCostDTOType
    
    Private aePPhsUcField As AePPhsUcType
    
    '''<remarks/>
    Public Property aePProE() As AePProEType
        Get
            Return Me.aePProEField
        End Get
        Set
            Me.aePProEField = value
            ' Without an XmlElement attribute, the element name defaults to the property name, so
            ' renaming the property renames the element on the wire.
            Me.RaisePropertyChanged("aePProE")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePPhsE() As AePPhsEType
        Get
            Return Me.aePPhsEField
        End Get
        Set
            Me.aePPhsEField = value
            Me.RaisePropertyChanged("aePPhsE")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePPhsC() As AePPhsCType
        Get
            Return Me.aePPhsCField
        End Get
        Set
            Me.aePPhsCField = value
            Me.RaisePropertyChanged("aePPhsC")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePPhsEFcaRegulation() As AePPhsEFcaRegulationType
        Get
            Return Me.aePPhsEFcaRegulationField
        End Get
        Set
            Me.aePPhsEFcaRegulationField = value
            Me.RaisePropertyChanged("aePPhsEFcaRegulation")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePPhsEStartstop() As AePPhsEStartstopType
        Get
            Return Me.aePPhsEStartstopField
        End Get
        Set
            Me.aePPhsEStartstopField = value
            Me.RaisePropertyChanged("aePPhsEStartstop")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePPhsEUdf() As AePPhsEUdfType
        Get
            Return Me.aePPhsEUdfField
        End Get
        Set
            Me.aePPhsEUdfField = value
            Me.RaisePropertyChanged("aePPhsEUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePPhsOffset() As AePPhsOffsetType
        Get
            Return Me.aePPhsOffsetField
        End Get
        Set
            Me.aePPhsOffsetField = value
            Me.RaisePropertyChanged("aePPhsOffset")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePPmsMeasure() As AePPmsMeasureType
        Get
            Return Me.aePPmsMeasureField
        End Get
        Set
            Me.aePPmsMeasureField = value
            Me.RaisePropertyChanged("aePPmsMeasure")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePProS() As AePProSType
        Get
            Return Me.aePProSField
        End Get
        Set
            Me.aePProSField = value
            Me.RaisePropertyChanged("aePProS")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePProC() As AePProCType
        Get
            Return Me.aePProCField
        End Get
        Set
            Me.aePProCField = value
            Me.RaisePropertyChanged("aePProC")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePProEUdf() As AePProEUdfType
        Get
            Return Me.aePProEUdfField
        End Get
        Set
            Me.aePProEUdfField = value
            Me.RaisePropertyChanged("aePProEUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePProOffset() As AePProOffsetType
        Get
            Return Me.aePProOffsetField
        End Get
        Set
            Me.aePProOffsetField = value
            Me.RaisePropertyChanged("aePProOffset")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePPhsPred() As AePPhsPredType
        Get
            Return Me.aePPhsPredField
        End Get
        Set
            Me.aePPhsPredField = value
            Me.RaisePropertyChanged("aePPhsPred")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
        Get
            Return Me.aeSBldCZoneCodeField
        End Get
        Set
            Me.aeSBldCZoneCodeField = value
            Me.RaisePropertyChanged("aeSBldCZoneCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aimWoCost() As AimWoCostType
        Get
            Return Me.aimWoCostField
        End Get
        Set
            Me.aimWoCostField = value
            Me.RaisePropertyChanged("aimWoCost")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aimPhaseCostDTO() As AimPhaseCostDTOType
        Get
            Return Me.aimPhaseCostDTOField
        End Get
        Set
            Me.aimPhaseCostDTOField = value
            Me.RaisePropertyChanged("aimPhaseCostDTO")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aePPhsUc() As AePPhsUcType
        Get
            Return Me.aePPhsUcField
        End Get
        Set
            Me.aePPhsUcField = value
            ' Same store-then-notify pattern as every other setter in this class.
            Me.RaisePropertyChanged("aePPhsUc")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Only the component's name is reported. Handlers must read the property again to get the new
    ''' part.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type pairing an attributes object at Order 0 with a details object at Order 1.
''' Either one may be Nothing and is then omitted from the output.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AimWoCostType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Cost figures for this part; see AimWoCostTypeAttributes.
    ''' </summary>
    Private attributesField As AimWoCostTypeAttributes
    
    ''' <summary>
    ''' Details holder; its type carries no data members.
    ''' </summary>
    Private detailsField As AimWoCostTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AimWoCostTypeAttributes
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
    Public Property details() As AimWoCostTypeDetails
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
''' Flat set of figures, each an AttributeType. Apart from proposal, the names fall into est, enc,
''' unallocExp, allocExp, actual and billed groups, each with Labor, Material, Equipment, Contract
''' and Total. Only the est and actual groups add Hours. There is no Order on these members, so the
''' declaration order sets the element sequence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AimWoCostTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of these fields starts as Nothing, and every figure left Nothing is omitted from the
    ''' output independently of the others.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private estLaborField As AttributeType
    
    Private estMaterialField As AttributeType
    
    Private estEquipmentField As AttributeType
    
    Private estContractField As AttributeType
    
    ''' <summary>
    ''' estTotal is stored like any other field. Nothing here adds estLabor, estMaterial,
    ''' estEquipment and estContract into it, so setting one part leaves the total unchanged until
    ''' it is set itself.
    ''' </summary>
    Private estTotalField As AttributeType
    
    ''' <summary>
    ''' estHours sits beside the money figures but has the same AttributeType, so the type alone
    ''' does not separate hours from amounts.
    ''' </summary>
    Private estHoursField As AttributeType
    
    Private encLaborField As AttributeType
    
    Private encMaterialField As AttributeType
    
    Private encEquipmentField As AttributeType
    
    Private encContractField As AttributeType
    
    Private encTotalField As AttributeType
    
    Private unallocExpLaborField As AttributeType
    
    Private unallocExpMaterialField As AttributeType
    
    Private unallocExpEquipmentField As AttributeType
    
    Private unallocExpContractField As AttributeType
    
    Private unallocExpTotalField As AttributeType
    
    Private allocExpLaborField As AttributeType
    
    Private allocExpMaterialField As AttributeType
    
    Private allocExpEquipmentField As AttributeType
    
    Private allocExpContractField As AttributeType
    
    Private allocExpTotalField As AttributeType
    
    Private actualLaborField As AttributeType
    
    Private actualMaterialField As AttributeType
    
    Private actualEquipmentField As AttributeType
    
    Private actualContractField As AttributeType
    
    Private actualTotalField As AttributeType
    
    Private actualHoursField As AttributeType
    
    Private billedLaborField As AttributeType
    
    Private billedMaterialField As AttributeType
    
    Private billedEquipmentField As AttributeType
    
    Private billedContractField As AttributeType
    
    Private billedTotalField As AttributeType
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estLabor() As AttributeType
        Get
            Return Me.estLaborField
        End Get
        Set
            ' Assigning a part notifies only for that part. Handlers that display estTotal receive
            ' no event when estLabor changes.
            Me.estLaborField = value
            Me.RaisePropertyChanged("estLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estMaterial() As AttributeType
        Get
            Return Me.estMaterialField
        End Get
        Set
            Me.estMaterialField = value
            Me.RaisePropertyChanged("estMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estEquipment() As AttributeType
        Get
            Return Me.estEquipmentField
        End Get
        Set
            Me.estEquipmentField = value
            Me.RaisePropertyChanged("estEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estContract() As AttributeType
        Get
            Return Me.estContractField
        End Get
        Set
            Me.estContractField = value
            Me.RaisePropertyChanged("estContract")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estTotal() As AttributeType
        Get
            Return Me.estTotalField
        End Get
        Set
            Me.estTotalField = value
            Me.RaisePropertyChanged("estTotal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estHours() As AttributeType
        Get
            Return Me.estHoursField
        End Get
        Set
            Me.estHoursField = value
            Me.RaisePropertyChanged("estHours")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encLabor() As AttributeType
        Get
            Return Me.encLaborField
        End Get
        Set
            ' The enc group repeats the est layout without an hours field.
            Me.encLaborField = value
            Me.RaisePropertyChanged("encLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encMaterial() As AttributeType
        Get
            Return Me.encMaterialField
        End Get
        Set
            Me.encMaterialField = value
            Me.RaisePropertyChanged("encMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encEquipment() As AttributeType
        Get
            Return Me.encEquipmentField
        End Get
        Set
            Me.encEquipmentField = value
            Me.RaisePropertyChanged("encEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encContract() As AttributeType
        Get
            Return Me.encContractField
        End Get
        Set
            Me.encContractField = value
            Me.RaisePropertyChanged("encContract")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encTotal() As AttributeType
        Get
            Return Me.encTotalField
        End Get
        Set
            Me.encTotalField = value
            Me.RaisePropertyChanged("encTotal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property unallocExpLabor() As AttributeType
        Get
            Return Me.unallocExpLaborField
        End Get
        Set
            ' The unallocExp and allocExp groups are separate fields, so no code here moves a
            ' value from one group to the other.
            Me.unallocExpLaborField = value
            Me.RaisePropertyChanged("unallocExpLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property unallocExpMaterial() As AttributeType
        Get
            Return Me.unallocExpMaterialField
        End Get
        Set
            Me.unallocExpMaterialField = value
            Me.RaisePropertyChanged("unallocExpMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property unallocExpEquipment() As AttributeType
        Get
            Return Me.unallocExpEquipmentField
        End Get
        Set
            Me.unallocExpEquipmentField = value
            Me.RaisePropertyChanged("unallocExpEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property unallocExpContract() As AttributeType
        Get
            Return Me.unallocExpContractField
        End Get
        Set
            Me.unallocExpContractField = value
            Me.RaisePropertyChanged("unallocExpContract")
        End Set
    End Property
    
    '''<remarks/>
    Public Property unallocExpTotal() As AttributeType
        Get
            Return Me.unallocExpTotalField
        End Get
        Set
            Me.unallocExpTotalField = value
            Me.RaisePropertyChanged("unallocExpTotal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property allocExpLabor() As AttributeType
        Get
            Return Me.allocExpLaborField
        End Get
        Set
            Me.allocExpLaborField = value
            Me.RaisePropertyChanged("allocExpLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property allocExpMaterial() As AttributeType
        Get
            Return Me.allocExpMaterialField
        End Get
        Set
            Me.allocExpMaterialField = value
            Me.RaisePropertyChanged("allocExpMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property allocExpEquipment() As AttributeType
        Get
            Return Me.allocExpEquipmentField
        End Get
        Set
            Me.allocExpEquipmentField = value
            Me.RaisePropertyChanged("allocExpEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property allocExpContract() As AttributeType
        Get
            Return Me.allocExpContractField
        End Get
        Set
            Me.allocExpContractField = value
            Me.RaisePropertyChanged("allocExpContract")
        End Set
    End Property
    
    '''<remarks/>
    Public Property allocExpTotal() As AttributeType
        Get
            Return Me.allocExpTotalField
        End Get
        Set
            Me.allocExpTotalField = value
            Me.RaisePropertyChanged("allocExpTotal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualLabor() As AttributeType
        Get
            Return Me.actualLaborField
        End Get
        Set
            ' The actual group mirrors est, including an hours field, actualHours.
            Me.actualLaborField = value
            Me.RaisePropertyChanged("actualLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualMaterial() As AttributeType
        Get
            Return Me.actualMaterialField
        End Get
        Set
            Me.actualMaterialField = value
            Me.RaisePropertyChanged("actualMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualEquipment() As AttributeType
        Get
            Return Me.actualEquipmentField
        End Get
        Set
            Me.actualEquipmentField = value
            Me.RaisePropertyChanged("actualEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualContract() As AttributeType
        Get
            Return Me.actualContractField
        End Get
        Set
            Me.actualContractField = value
            Me.RaisePropertyChanged("actualContract")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualTotal() As AttributeType
        Get
            Return Me.actualTotalField
        End Get
        Set
            Me.actualTotalField = value
            Me.RaisePropertyChanged("actualTotal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualHours() As AttributeType
        Get
            Return Me.actualHoursField
        End Get
        Set
            Me.actualHoursField = value
            Me.RaisePropertyChanged("actualHours")
        End Set
    End Property
    
    '''<remarks/>
    Public Property billedLabor() As AttributeType
        Get
            Return Me.billedLaborField
        End Get
        Set
            ' The billed group has no hours field, like the enc, unallocExp and allocExp groups.
            Me.billedLaborField = value
            Me.RaisePropertyChanged("billedLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property billedMaterial() As AttributeType
        Get
            Return Me.billedMaterialField
        End Get
        Set
            Me.billedMaterialField = value
            Me.RaisePropertyChanged("billedMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property billedEquipment() As AttributeType
        Get
            Return Me.billedEquipmentField
        End Get
        Set
            Me.billedEquipmentField = value
            Me.RaisePropertyChanged("billedEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property billedContract() As AttributeType
        Get
            Return Me.billedContractField
        End Get
        Set
            Me.billedContractField = value
            Me.RaisePropertyChanged("billedContract")
        End Set
    End Property
    
    '''<remarks/>
    Public Property billedTotal() As AttributeType
        Get
            Return Me.billedTotalField
        End Get
        Set
            ' billedTotal, like the other totals, is never derived from its parts by this class.
            Me.billedTotalField = value
            Me.RaisePropertyChanged("billedTotal")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised after each of the figure setters in this class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no fields or properties, so it always writes as an empty element. On read, any child
''' content is not kept, because XmlSerializer by default skips elements it cannot map.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AimWoCostTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Present to satisfy INotifyPropertyChanged; with no setters in the class, nothing here raises
    ''' it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same shape as AimWoCostType, but built on its own attributes and details types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AimPhaseCostDTOType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Attributes object at Order 0; left out when Nothing.
    ''' </summary>
    Private attributesField As AimPhaseCostDTOTypeAttributes
    
    ''' <summary>
    ''' Details object at Order 1; left out when Nothing.
    ''' </summary>
    Private detailsField As AimPhaseCostDTOTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AimPhaseCostDTOTypeAttributes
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
    Public Property details() As AimPhaseCostDTOTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Store-then-notify, as in every other setter in this file.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Uses the same event pattern as the other classes, carrying only the property name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
