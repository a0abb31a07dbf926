' Defines the XML data classes for a cost document and its components.
' WoCostDocumentTypeComponents holds one optional slot per component type. Two of those types,
' aimWoCost and aimPhaseCostDTO, are defined here, and each is split into an attributes part and a
' details part. The attributes parts carry AttributeType values in proposal, est, enc, unallocExp,
' allocExp, actual and billed groups, and the phase version adds sortCode. Each setter stores its
' value and then calls RaisePropertyChanged with the property's name, so subscribers are told
' synchronously after the new value is readable. XmlSerializer maps the public properties to
' elements in the schema namespace given by XmlTypeAttribute.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization



''' <summary>
''' Serializable allows runtime serialization of the private fields, and DebuggerStepThrough makes
''' the debugger step over these trivial members. DesignerCategory("code") keeps the IDE from
''' opening the class in a designer. AnonymousType:=true marks this as the type of an element
''' declared inline in the schema, so XmlSerializer does not map it to a named schema type.
''' Namespace places its elements in the same schema namespace as the other classes here.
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
    ''' Every component slot starts as Nothing and stays so until assigned. For a reference-typed
    ''' property that is Nothing and has no IsNullable setting, XmlSerializer writes no element, so
    ''' an unset slot is absent from the XML rather than empty.
    ''' </summary>
    Private aePProEField As AePProEType
    
    Private aePPhsEField As AePPhsEType
    
    Private aePPhsCField As AePPhsCType
    
    ''' <summary>
    ''' No ElementName is given on any of these properties, so XmlSerializer uses the property name
    ''' as the element name. Renaming a property therefore changes the XML the service sees.
    ''' </summary>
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
    ''' Holds the cost record whose type, AimWoCostType, is defined below with an attributes part
    ''' and a details part.
    ''' </summary>
    Private aimWoCostField As AimWoCostType
    
    ''' <summary>
    ''' Holds the phase-level cost record, AimPhaseCostDTOType, defined further down. Its attributes
    ''' part mirrors aimWoCost's and adds sortCode.
    ''' </summary>
    Private aimPhaseCostDTOField As AimPhaseCostDTOType
    
    Private aePPhsUcField As AePPhsUcType
    
    '''<remarks/>
    Public Property aePProE() As AePProEType
        Get
            ' The getter returns the stored reference directly, so a caller that changes the
            ' returned object's members changes this instance's data without raising
            ' PropertyChanged here.
            Return Me.aePProEField
        End Get
        Set
            ' The field is written before the event is raised. A handler that reads aePProE back
            ' therefore sees the new value, not the old one.
            Me.aePProEField = value
            ' The name is a string literal, so it must be edited by hand whenever the property is
            ' renamed. Listeners that filter on the name would otherwise miss the change. No
            ' equality check comes first, so assigning the same value or Nothing still raises the
            ' event.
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
            ' Same pattern as the other setters: store first, then announce with a literal name
            ' that has to match the property name exactly.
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
            ' A listener attached to this instance gets one notification per assignment. Setting
            ' several properties in a row produces one event each, in the order of the
            ' assignments.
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
            ' Assigning a new AeSBldCZoneCodeType replaces the reference only. Listeners attached
            ' to the previous object's own events are not moved to the new one.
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
            ' Only replacing the aimWoCost reference raises an event here. Changes made inside the
            ' AimWoCostType instance raise that object's own PropertyChanged, not this class's.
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
            ' Same as aimWoCost: this notifies only when the reference to the phase cost object is
            ' swapped, not when its attributes or details change.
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
            ' This is the last component slot. Adding a new component needs a field, a property
            ' with a matching name literal, and the matching schema element.
            Me.RaisePropertyChanged("aePPhsUc")
        End Set
    End Property
    
    ''' <summary>
    ''' Subscribers attach here to hear about property changes. When nothing is attached, RaiseEvent
    ''' in Visual Basic does nothing, so setters work without any listener.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that derived classes can announce changes to their own properties through the
    ''' same event. Handlers run synchronously on the setter's thread, and an exception thrown by a
    ''' handler propagates out of the property setter.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is Me, so a shared handler can tell which instance changed. The
        ' PropertyChangedEventArgs carries only the name, not the old or new value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AimWoCostType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wraps the AttributeType values for the cost record. It is written first because of the Order
    ''' setting on its property.
    ''' </summary>
    Private attributesField As AimWoCostTypeAttributes
    
    ''' <summary>
    ''' The details part. Its class, AimWoCostTypeDetails, declares no data properties, so an
    ''' assigned instance serializes as an element with no child content.
    ''' </summary>
    Private detailsField As AimWoCostTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AimWoCostTypeAttributes
        Get
            ' XmlElementAttribute Order:=0 here and Order:=1 on details fix the element sequence:
            ' attributes, then details. XmlSerializer requires that once one member of a class
            ' sets Order, every other serialized member of that class sets it too, so any property
            ' added here needs its own Order.
            Return Me.attributesField
        End Get
        Set
            ' Setting attributes replaces the whole AimWoCostTypeAttributes object. Changes to the
            ' new object's own properties notify through that object, not through this one.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AimWoCostTypeDetails
        Get
            ' details is returned as stored. A Nothing value means the details element is left out
            ' of the serialized XML.
            Return Me.detailsField
        End Get
        Set
            ' The store-then-notify order matches the other setters, so a handler reading details
            ' sees the assigned object.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' This class has its own PropertyChanged event, separate from the one on
    ''' WoCostDocumentTypeComponents. A listener on the parent does not hear changes made here.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Fires synchronously with the changed property's name, as in the other classes in this
        ' file.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AimWoCostTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every value in this class is an AttributeType. Nothing here computes or checks a value:
    ''' totals, hours and the per-category amounts are stored independently as given.
    ''' </summary>
    Private proposalField As AttributeType
    
    ''' <summary>
    ''' The est group has Labor, Material, Equipment, Contract and Total, plus Hours. Of the other
    ''' groups, only actual also has an Hours member.
    ''' </summary>
    Private estLaborField As AttributeType
    
    Private estMaterialField As AttributeType
    
    Private estEquipmentField As AttributeType
    
    Private estContractField As AttributeType
    
    ''' <summary>
    ''' estTotal is a separate stored value, not a sum. Setting estLabor or estMaterial leaves
    ''' estTotal unchanged, so callers that need consistent totals must set them themselves.
    ''' </summary>
    Private estTotalField As AttributeType
    
    Private estHoursField As AttributeType
    
    ''' <summary>
    ''' The enc group repeats the Labor, Material, Equipment, Contract and Total pattern without
    ''' Hours.
    ''' </summary>
    Private encLaborField As AttributeType
    
    Private encMaterialField As AttributeType
    
    Private encEquipmentField As AttributeType
    
    Private encContractField As AttributeType
    
    Private encTotalField As AttributeType
    
    ''' <summary>
    ''' The unallocExp and allocExp groups hold the same five category slots each and are kept
    ''' apart. Moving an amount from one group to the other means setting both properties.
    ''' </summary>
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
    
    ''' <summary>
    ''' The actual group has the five category slots plus actualHours, like the est group.
    ''' </summary>
    Private actualLaborField As AttributeType
    
    Private actualMaterialField As AttributeType
    
    Private actualEquipmentField As AttributeType
    
    Private actualContractField As AttributeType
    
    Private actualTotalField As AttributeType
    
    Private actualHoursField As AttributeType
    
    ''' <summary>
    ''' The billed group closes the list with the same five category slots and no Hours value.
    ''' </summary>
    Private billedLaborField As AttributeType
    
    Private billedMaterialField As AttributeType
    
    Private billedEquipmentField As AttributeType
    
    Private billedContractField As AttributeType
    
    Private billedTotalField As AttributeType
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            ' proposal appears first in both attribute classes. The phase version follows it with
            ' sortCode before the est values.
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            ' Each of these setters fires PropertyChanged on this attributes object only. The
            ' owning AimWoCostType and the document components object raise nothing when these
            ' values change.
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estLabor() As AttributeType
        Get
            Return Me.estLaborField
        End Get
        Set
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
            ' Assigning estTotal raises only "estTotal". No other property is touched or notified,
            ' so related values such as estLabor stay as they were.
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
            ' estHours is set and notified separately from the cost values, and nothing here links
            ' it to estLabor.
            Me.RaisePropertyChanged("estHours")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encLabor() As AttributeType
        Get
            Return Me.encLaborField
        End Get
        Set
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
            ' unallocExpTotal, like the other Total properties, is stored as given, with no
            ' recalculation from the Labor, Material, Equipment and Contract values.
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
            ' allocExpTotal is likewise independent of the allocExp category values and of
            ' unallocExpTotal.
            Me.RaisePropertyChanged("allocExpTotal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualLabor() As AttributeType
        Get
            Return Me.actualLaborField
        End Get
        Set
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
            ' actualTotal is not derived from the actual category values. Updating actualLabor
            ' alone leaves it unchanged.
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
            ' actualHours is set and notified separately from the cost values in the actual group.
            Me.RaisePropertyChanged("actualHours")
        End Set
    End Property
    
    '''<remarks/>
    Public Property billedLabor() As AttributeType
        Get
            Return Me.billedLaborField
        End Get
        Set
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
            Me.billedTotalField = value
            ' This is the last property of the class. Any new attribute added after it also needs
            ' a matching name literal in its setter.
            Me.RaisePropertyChanged("billedTotal")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners subscribe to this per-instance event to track edits to individual cost attributes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event carries only the property name, so a listener reads the new value back from
        ' the instance, for example e.PropertyName "estTotal" followed by reading estTotal.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AimWoCostTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AimWoCostTypeDetails declares no fields or properties, only the notification plumbing. An
    ''' instance therefore serializes as an element with no child content.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The same notification helper as in the other classes. With no properties declared, this
        ' class has no setters that call it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AimPhaseCostDTOType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same shape as AimWoCostType: an attributes part and a details part, written in that order.
    ''' </summary>
    Private attributesField As AimPhaseCostDTOTypeAttributes
    
    ''' <summary>
    ''' The details part uses its own AimPhaseCostDTOTypeDetails type rather than
    ''' AimWoCostTypeDetails, so the two cannot be swapped.
    ''' </summary>
    Private detailsField As AimPhaseCostDTOTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AimPhaseCostDTOTypeAttributes
        Get
            ' The attributes property carries Order:=0 and details carries Order:=1, so
            ' XmlSerializer writes attributes first. A new member added here must also declare an
            ' Order.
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
            ' Returns the stored details reference. When it is Nothing, the details element is
            ' left out.
            Return Me.detailsField
        End Get
        Set
            ' Replacing details raises "details" on this object only. The parent
            ' WoCostDocumentTypeComponents is not notified.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' This event is separate from the events on the parent and on the attributes object. A
    ''' listener must subscribe to each instance it cares about.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised synchronously after the field is written, matching the other classes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AimPhaseCostDTOTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Mirrors AimWoCostTypeAttributes member for member, with one extra AttributeType, sortCode,
    ''' between proposal and estLabor.
    ''' </summary>
    Private proposalField As AttributeType
    
    ''' <summary>
    ''' sortCode is the only member that AimWoCostTypeAttributes lacks. Code that copies values
    ''' between the two classes has to handle it separately.
    ''' </summary>
    Private sortCodeField As AttributeType
    
    Private estLaborField As AttributeType
    
    Private estMaterialField As AttributeType
    
    Private estEquipmentField As AttributeType
    
    Private estContractField As AttributeType
    
    Private estTotalField As AttributeType
    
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
            ' The phase proposal is kept independently of the proposal on AimWoCostTypeAttributes.
            ' Nothing here keeps the two in step.
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            ' The store-then-notify pattern matches the other setters. Renaming sortCode also
            ' means changing the "sortCode" literal and the XML element name.
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estLabor() As AttributeType
        Get
            Return Me.estLaborField
        End Get
        Set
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
            ' estTotal here is also stored rather than computed. Phase and cost record totals are
            ' not reconciled by these classes.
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
            ' unallocExpTotal is set as given, with no cross-check against the unallocExp category
            ' values.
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
            ' actualTotal is independent of actualLabor, actualMaterial, actualEquipment and
            ' actualContract. Callers supply it directly.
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
            Me.billedTotalField = value
            ' billedTotal is the last member. As in the other attribute class, it is not derived
            ' from the billed category values.
            Me.RaisePropertyChanged("billedTotal")
        End Set
    End Property
    
    ''' <summary>
    ''' This per-instance event lets a bound view react to edits of individual phase cost
    ''' attributes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously inside the setter that triggered them, so slow handlers slow
        ' every assignment made to this class.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
