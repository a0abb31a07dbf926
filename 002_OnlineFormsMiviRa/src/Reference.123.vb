' Defines XML-serializable data classes and SOAP message contracts for a service client. Record
' types pair an attributes object with a details object, details objects hold arrays of child
' records, and request and response classes each carry one body member. Properties in the data
' classes keep their values in private backing fields, and each setter stores the new value and
' then raises PropertyChanged with the property's name, so bound views learn of every assignment.
' XmlSerializer reads the Xml* attributes to map members to elements and attributes in the
' service's namespace, and the Order values fix the element sequence. The operation classes preset
' a facade value in their constructors, but that value is written only after the matching
' facadeSpecified flag is set to True.
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each *ListField holds exactly the array last passed to its property setter. Assignment
    ''' stores the reference, so changing an element of that array later raises no PropertyChanged
    ''' and is visible to every holder of the same array.
    ''' </summary>
    Private aeHEmpDListField() As AeHEmpDType
    
    ''' <summary>
    ''' While a list field is Nothing, XmlSerializer writes no wrapper element for it, and a list
    ''' absent from incoming XML leaves its field Nothing, so readers must check for Nothing before
    ''' looping.
    ''' </summary>
    Private aeHEmpEmergencyListField() As AeHEmpEmergencyType
    
    Private aeHEmpEvalListField() As AeHEmpEvalType
    
    Private aeHEmpEUdfListField() As AeHEmpEUdfType
    
    Private aeHEmpImpairmentListField() As AeHEmpImpairmentType
    
    Private aeHEmpLocationListField() As AeHEmpLocationType
    
    Private aeHPcnHistListField() As AeHPcnHistType
    
    Private aeHSchDListField() As AeHSchDType
    
    Private aeHTrnDListField() As AeHTrnDType
    
    ''' <summary>
    ''' None of these array members has an Order, so the element sequence is not pinned explicitly
    ''' in this class, unlike the Order-marked members further down.
    ''' </summary>
    Private aeHWkaDListField() As AeHWkaDType
    
    Private aeLManDListField() As AeLManDType
    
    Private aeMoEmpAssetListField() As AeMoEmpAssetType
    
    Private aeHEmpTradesDListField() As AeHEmpTradesDType
    
    Private aeHEmpAttendListField() As AeHEmpAttendType
    
    ''' <summary>
    ''' With no XmlArrayAttribute, this list is written as a wrapper element named aeHEmpDList
    ''' holding one aeHEmpD child per entry. IsNullable:=false means no xsi:nil child is emitted for
    ''' a Nothing entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpD", IsNullable:=false)>  _
    Public Property aeHEmpDList() As AeHEmpDType()
        Get
            ' Returns the stored array instance itself rather than a copy, so callers editing it
            ' change this object's contents without any notification.
            Return Me.aeHEmpDListField
        End Get
        Set
            ' The field is stored before the event is raised, so a handler that reads aeHEmpDList
            ' during the event already sees the new array.
            Me.aeHEmpDListField = value
            ' The event fires on every assignment, even when the same array is assigned again,
            ' because no comparison is made. The string must match the property name exactly,
            ' since listeners compare it against property names to decide what to refresh.
            Me.RaisePropertyChanged("aeHEmpDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the aeHEmpDList pattern: the wrapper element is aeHEmpEmergencyList and each item
    ''' element is aeHEmpEmergency.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEmergency", IsNullable:=false)>  _
    Public Property aeHEmpEmergencyList() As AeHEmpEmergencyType()
        Get
            Return Me.aeHEmpEmergencyListField
        End Get
        Set
            Me.aeHEmpEmergencyListField = value
            Me.RaisePropertyChanged("aeHEmpEmergencyList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEval", IsNullable:=false)>  _
    Public Property aeHEmpEvalList() As AeHEmpEvalType()
        Get
            Return Me.aeHEmpEvalListField
        End Get
        Set
            Me.aeHEmpEvalListField = value
            Me.RaisePropertyChanged("aeHEmpEvalList")
        End Set
    End Property
    
    ''' <summary>
    ''' The item element name aeHEmpEUdf must match the service schema exactly, because
    ''' XmlSerializer matches element names case-sensitively when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEUdf", IsNullable:=false)>  _
    Public Property aeHEmpEUdfList() As AeHEmpEUdfType()
        Get
            Return Me.aeHEmpEUdfListField
        End Get
        Set
            Me.aeHEmpEUdfListField = value
            Me.RaisePropertyChanged("aeHEmpEUdfList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpImpairment", IsNullable:=false)>  _
    Public Property aeHEmpImpairmentList() As AeHEmpImpairmentType()
        Get
            Return Me.aeHEmpImpairmentListField
        End Get
        Set
            Me.aeHEmpImpairmentListField = value
            Me.RaisePropertyChanged("aeHEmpImpairmentList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpLocation", IsNullable:=false)>  _
    Public Property aeHEmpLocationList() As AeHEmpLocationType()
        Get
            Return Me.aeHEmpLocationListField
        End Get
        Set
            Me.aeHEmpLocationListField = value
            Me.RaisePropertyChanged("aeHEmpLocationList")
        End Set
    End Property
    
    ''' <summary>
    ''' Item elements are named aeHPcnHist; a renamed property keeps its wrapper element in step
    ''' only if the RaisePropertyChanged string is changed with it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHPcnHist", IsNullable:=false)>  _
    Public Property aeHPcnHistList() As AeHPcnHistType()
        Get
            Return Me.aeHPcnHistListField
        End Get
        Set
            Me.aeHPcnHistListField = value
            Me.RaisePropertyChanged("aeHPcnHistList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHSchD", IsNullable:=false)>  _
    Public Property aeHSchDList() As AeHSchDType()
        Get
            Return Me.aeHSchDListField
        End Get
        Set
            Me.aeHSchDListField = value
            Me.RaisePropertyChanged("aeHSchDList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHTrnD", IsNullable:=false)>  _
    Public Property aeHTrnDList() As AeHTrnDType()
        Get
            Return Me.aeHTrnDListField
        End Get
        Set
            Me.aeHTrnDListField = value
            Me.RaisePropertyChanged("aeHTrnDList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHWkaD", IsNullable:=false)>  _
    Public Property aeHWkaDList() As AeHWkaDType()
        Get
            Return Me.aeHWkaDListField
        End Get
        Set
            Me.aeHWkaDListField = value
            Me.RaisePropertyChanged("aeHWkaDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Unlike the aeH-prefixed lists above it, this one carries aeLManD items, but the wrapper and
    ''' item mapping works the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeLManD", IsNullable:=false)>  _
    Public Property aeLManDList() As AeLManDType()
        Get
            Return Me.aeLManDListField
        End Get
        Set
            Me.aeLManDListField = value
            Me.RaisePropertyChanged("aeLManDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapper aeMoEmpAssetList holds aeMoEmpAsset items of type AeMoEmpAssetType.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEmpAsset", IsNullable:=false)>  _
    Public Property aeMoEmpAssetList() As AeMoEmpAssetType()
        Get
            Return Me.aeMoEmpAssetListField
        End Get
        Set
            Me.aeMoEmpAssetListField = value
            Me.RaisePropertyChanged("aeMoEmpAssetList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpTradesD", IsNullable:=false)>  _
    Public Property aeHEmpTradesDList() As AeHEmpTradesDType()
        Get
            Return Me.aeHEmpTradesDListField
        End Get
        Set
            Me.aeHEmpTradesDListField = value
            Me.RaisePropertyChanged("aeHEmpTradesDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Last list property: its wrapper is aeHEmpAttendList with aeHEmpAttend children, and its
    ''' setter follows the same store-then-notify order as the others.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpAttend", IsNullable:=false)>  _
    Public Property aeHEmpAttendList() As AeHEmpAttendType()
        Get
            Return Me.aeHEmpAttendListField
        End Get
        Set
            Me.aeHEmpAttendListField = value
            Me.RaisePropertyChanged("aeHEmpAttendList")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers receive this instance as sender. When nothing is attached, RaiseEvent does nothing
    ''' in Visual Basic, so the setters work without subscribers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter funnels through here. Being Protected, it can also be called from derived
    ''' classes, for example to signal a change with a name chosen by the caller. A new
    ''' PropertyChangedEventArgs is built on each call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' attributes and details are written as child elements in Order 0, then 1. Once any element
    ''' member carries an Order, XmlSerializer requires one on every element member, so a property
    ''' added here without an Order makes serializing the type throw InvalidOperationException.
    ''' </summary>
    Private attributesField As AeHEmpDTypeAttributes
    
    ''' <summary>
    ''' This type maps to a named schema type rather than an anonymous one, the form
    ''' AeHEmpETypeDetails uses for items of its aeHEmpDList.
    ''' </summary>
    Private detailsField As AeHEmpDTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Raises the name attributes with no brackets, matching the property as listeners see
            ' it.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpDTypeDetails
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field holds an AttributeType. The properties carry no XmlElementAttribute, so each is
    ''' written as a child element named after its property, and a field left Nothing is omitted
    ''' from the output.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private edLvField As AttributeType
    
    Private edMjField As AttributeType
    
    Private edDField As AttributeType
    
    Private ccCodeField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk recur with the same names and type in AeIAqrRTypeAttributes, so code
    ''' that copies between the two can match them by name.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            ' Store-then-notify, as in every setter of this class; no validation or conversion of
            ' the AttributeType value happens here.
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property edLv() As AttributeType
        Get
            Return Me.edLvField
        End Get
        Set
            Me.edLvField = value
            Me.RaisePropertyChanged("edLv")
        End Set
    End Property
    
    Public Property edMj() As AttributeType
        Get
            Return Me.edMjField
        End Get
        Set
            Me.edMjField = value
            Me.RaisePropertyChanged("edMj")
        End Set
    End Property
    
    Public Property edD() As AttributeType
        Get
            Return Me.edDField
        End Get
        Set
            Me.edDField = value
            ' The notified name edD must stay in step with the property name; a mismatch would
            ' leave listeners refreshing the wrong member.
            Me.RaisePropertyChanged("edD")
        End Set
    End Property
    
    Public Property ccCode() As AttributeType
        Get
            Return Me.ccCodeField
        End Get
        Set
            Me.ccCodeField = value
            Me.RaisePropertyChanged("ccCode")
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
        ' Builds the event arguments from the name passed by the caller; nothing checks that the
        ' name belongs to a real property.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds only AttributeType-typed properties with no Order, each written as a same-named child
''' element when not Nothing. DebuggerStepThrough makes the debugger step over these accessors, so
''' breakpoints placed inside them are skipped during stepping.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIAqrRTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' There are twenty-nine backing fields, one per property below. All start as Nothing, so a
    ''' fresh instance serializes to an element with no children.
    ''' </summary>
    Private transNumField As AttributeType
    
    Private warehouseField As AttributeType
    
    Private binField As AttributeType
    
    ''' <summary>
    ''' unitCost, like the quantity and date members below, is typed AttributeType rather than a
    ''' number or date, so this class performs no numeric or date parsing or range check.
    ''' </summary>
    Private unitCostField As AttributeType
    
    Private invPartField As AttributeType
    
    Private invPartQtyField As AttributeType
    
    Private vendorPartField As AttributeType
    
    Private vendorPartQtyField As AttributeType
    
    Private reqNoField As AttributeType
    
    Private invNoField As AttributeType
    
    Private cashNoField As AttributeType
    
    Private batchNoField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private loginField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private paymentDateField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private invDateField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private uomField As AttributeType
    
    Private transDateField As AttributeType
    
    Private postDateField As AttributeType
    
    ''' <summary>
    ''' postedYn is also an AttributeType and not a Boolean, so it has no default of False and stays
    ''' Nothing until it is assigned.
    ''' </summary>
    Private postedYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private poCodeField As AttributeType
    
    Private poLineItemField As AttributeType
    
    Private poLineUnitCostField As AttributeType
    
    ''' <summary>
    ''' Every property here has the same shape: the getter returns the field and the setter stores
    ''' the value, then notifies with the property's own name.
    ''' </summary>
    Public Property transNum() As AttributeType
        Get
            Return Me.transNumField
        End Get
        Set
            Me.transNumField = value
            Me.RaisePropertyChanged("transNum")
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
    
    Public Property bin() As AttributeType
        Get
            Return Me.binField
        End Get
        Set
            Me.binField = value
            Me.RaisePropertyChanged("bin")
        End Set
    End Property
    
    Public Property unitCost() As AttributeType
        Get
            Return Me.unitCostField
        End Get
        Set
            Me.unitCostField = value
            Me.RaisePropertyChanged("unitCost")
        End Set
    End Property
    
    Public Property invPart() As AttributeType
        Get
            Return Me.invPartField
        End Get
        Set
            Me.invPartField = value
            Me.RaisePropertyChanged("invPart")
        End Set
    End Property
    
    ''' <summary>
    ''' The notified name invPartQty is distinct from invPart, so a listener can tell the part from
    ''' its quantity.
    ''' </summary>
    Public Property invPartQty() As AttributeType
        Get
            Return Me.invPartQtyField
        End Get
        Set
            Me.invPartQtyField = value
            Me.RaisePropertyChanged("invPartQty")
        End Set
    End Property
    
    Public Property vendorPart() As AttributeType
        Get
            Return Me.vendorPartField
        End Get
        Set
            Me.vendorPartField = value
            Me.RaisePropertyChanged("vendorPart")
        End Set
    End Property
    
    Public Property vendorPartQty() As AttributeType
        Get
            Return Me.vendorPartQtyField
        End Get
        Set
            Me.vendorPartQtyField = value
            Me.RaisePropertyChanged("vendorPartQty")
        End Set
    End Property
    
    Public Property reqNo() As AttributeType
        Get
            Return Me.reqNoField
        End Get
        Set
            Me.reqNoField = value
            Me.RaisePropertyChanged("reqNo")
        End Set
    End Property
    
    Public Property invNo() As AttributeType
        Get
            Return Me.invNoField
        End Get
        Set
            Me.invNoField = value
            Me.RaisePropertyChanged("invNo")
        End Set
    End Property
    
    Public Property cashNo() As AttributeType
        Get
            Return Me.cashNoField
        End Get
        Set
            Me.cashNoField = value
            Me.RaisePropertyChanged("cashNo")
        End Set
    End Property
    
    Public Property batchNo() As AttributeType
        Get
            Return Me.batchNoField
        End Get
        Set
            Me.batchNoField = value
            Me.RaisePropertyChanged("batchNo")
        End Set
    End Property
    
    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
        End Set
    End Property
    
    ''' <summary>
    ''' login is handled like every other AttributeType member; nothing in this class treats it
    ''' differently.
    ''' </summary>
    Public Property login() As AttributeType
        Get
            Return Me.loginField
        End Get
        Set
            Me.loginField = value
            Me.RaisePropertyChanged("login")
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
    
    Public Property paymentDate() As AttributeType
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = value
            Me.RaisePropertyChanged("paymentDate")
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
    
    Public Property invDate() As AttributeType
        Get
            Return Me.invDateField
        End Get
        Set
            Me.invDateField = value
            Me.RaisePropertyChanged("invDate")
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
    
    Public Property uom() As AttributeType
        Get
            Return Me.uomField
        End Get
        Set
            Me.uomField = value
            Me.RaisePropertyChanged("uom")
        End Set
    End Property
    
    Public Property transDate() As AttributeType
        Get
            Return Me.transDateField
        End Get
        Set
            Me.transDateField = value
            Me.RaisePropertyChanged("transDate")
        End Set
    End Property
    
    Public Property postDate() As AttributeType
        Get
            Return Me.postDateField
        End Get
        Set
            Me.postDateField = value
            Me.RaisePropertyChanged("postDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing here is allowed and still raises PropertyChanged for postedYn, after which
    ''' the element drops out of the serialized output.
    ''' </summary>
    Public Property postedYn() As AttributeType
        Get
            Return Me.postedYnField
        End Get
        Set
            Me.postedYnField = value
            Me.RaisePropertyChanged("postedYn")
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
    
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    Public Property poLineItem() As AttributeType
        Get
            Return Me.poLineItemField
        End Get
        Set
            Me.poLineItemField = value
            Me.RaisePropertyChanged("poLineItem")
        End Set
    End Property
    
    ''' <summary>
    ''' The last property, poLineUnitCost, closes the member list.
    ''' </summary>
    Public Property poLineUnitCost() As AttributeType
        Get
            Return Me.poLineUnitCostField
        End Get
        Set
            Me.poLineUnitCostField = value
            Me.RaisePropertyChanged("poLineUnitCost")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared once per class, so each class here has its own independent PropertyChanged event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so XmlSerializer writes an instance as an empty element, and incoming
''' child elements find no member to fill. Its event and raise method still satisfy
''' INotifyPropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIAqrRTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' WCF message contract for one operation's input. IsWrapped:=false puts the insertAeIAqrR member
''' directly in the SOAP body, with no extra wrapper element. EditorBrowsable Advanced hides the
''' class from the default IntelliSense listing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeIAqrRRequest
    
    ''' <summary>
    ''' This is a public field rather than a property. As the only body member, at Order 0, its
    ''' element is the whole body content, placed in the service's namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeIAqrR As OnlineForms.MiviRa.insertAeIAqrR
    
    ''' <summary>
    ''' The parameterless constructor lets the serialization framework create the message before it
    ''' fills the field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the argument by reference, so changes made to that object before the message is
    ''' serialized still appear in it.
    ''' </summary>
    Public Sub New(ByVal insertAeIAqrR As OnlineForms.MiviRa.insertAeIAqrR)
        MyBase.New
        Me.insertAeIAqrR = insertAeIAqrR
    End Sub
End Class

''' <summary>
''' Operation payload: aeCApiPrjE and boolean are ordered child elements, and facade is an XML
''' attribute on this same element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class saveAdjustment
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCApiPrjEField As AeCApiPrjEType
    
    ''' <summary>
    ''' A Boolean is a value type, so boolean defaults to False and is always written. Unlike
    ''' aeCApiPrjE, it cannot be left out by staying Nothing.
    ''' </summary>
    Private booleanField As Boolean
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' facadeFieldSpecified backs the XmlSerializer Specified convention: a Boolean property named
    ''' facadeSpecified decides whether facade is written at all.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The constructor presets facade to PURCHASING but leaves facadeSpecified False. For example,
    ''' New saveAdjustment() serialized as is carries no facade attribute, and only after
    ''' facadeSpecified = True does the attribute appear, holding the XML form of
    ''' FacadeType.PURCHASING.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiPrjE() As AeCApiPrjEType
        Get
            Return Me.aeCApiPrjEField
        End Get
        Set
            Me.aeCApiPrjEField = value
            Me.RaisePropertyChanged("aeCApiPrjE")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property [boolean]() As Boolean
        Get
            Return Me.booleanField
        End Get
        Set
            Me.booleanField = value
            Me.RaisePropertyChanged("boolean")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttributeAttribute makes facade an attribute of the enclosing element, so it needs no
    ''' Order even though the element members have one.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not set facadeSpecified; both must be set for the value to be
            ' sent.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still reads it when writing
    ''' and sets it to True when it reads a facade attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            ' Changing only the flag also notifies, so a bound view can show whether facade will
            ' be sent.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract wrapping updateAePlanProE as the single unwrapped body member; it takes the
''' same two constructor forms as the other request classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAePlanProERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePlanProE As OnlineForms.MiviRa.updateAePlanProE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAePlanProE As OnlineForms.MiviRa.updateAePlanProE)
        MyBase.New
        ' The reference is kept as given, so the caller and the request share one payload object.
        Me.updateAePlanProE = updateAePlanProE
    End Sub
End Class

''' <summary>
''' Operation payload: one ordered aePlanProE element plus the optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAePlanProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePlanProEField As AePlanProEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The preset differs per operation class: WORKMGT here, PURCHASING in saveAdjustment and
        ' SHOP in findAeLShpEByDocument. In each case the same facadeSpecified rule decides
        ' whether the value is sent.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePlanProE() As AePlanProEType
        Get
            Return Me.aePlanProEField
        End Get
        Set
            Me.aePlanProEField = value
            Me.RaisePropertyChanged("aePlanProE")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' As in saveAdjustment, facadeSpecified must be set to True separately, or this
            ' assignment has no effect on the XML.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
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

''' <summary>
''' Named schema type pairing attributes at Order 0 with details at Order 1, built the same way as
''' AeHEmpDType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSFndCTypeAttributes
    
    Private detailsField As AeSFndCTypeDetails
    
    ''' <summary>
    ''' The Order values make attributes precede details in the output; swapping them would change
    ''' the element sequence the service receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSFndCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSFndCTypeDetails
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
''' Request contract for findAeLShpEByDocument. The Global qualifier resolves the payload type from
''' the root namespace, so a nested namespace also named OnlineForms cannot capture the reference.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeLShpEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeLShpEByDocument As Global.OnlineForms.MiviRa.findAeLShpEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeLShpEByDocument As Global.OnlineForms.MiviRa.findAeLShpEByDocument)
        MyBase.New
        Me.findAeLShpEByDocument = findAeLShpEByDocument
    End Sub
End Class

''' <summary>
''' Response contract whose unwrapped body is the result array itself rather than an object holding
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeLShpEByDocumentResponse
    
    ''' <summary>
    ''' The body element aeLShpEList holds one aeLShpE child per result. If the body lacks that
    ''' element, the field stays Nothing, so callers should test for Nothing as well as for zero
    ''' length.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeLShpE", IsNullable:=false)>  _
    Public aeLShpEList() As AeLShpEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference; later edits to that array show through this response.
    ''' </summary>
    Public Sub New(ByVal aeLShpEList() As AeLShpEType)
        MyBase.New
        Me.aeLShpEList = aeLShpEList
    End Sub
End Class

''' <summary>
''' Operation payload: an aeLShpE element at Order 0, a list of sortOrder entries at Order 1, and
''' the optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeLShpEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeLShpEField As AeLShpEType
    
    ''' <summary>
    ''' Backing array for list; Nothing means no list element is written, so no sortOrder entries
    ''' are sent.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to SHOP, which is sent only once facadeSpecified is True.
        Me.facadeField = FacadeType.SHOP
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeLShpE() As AeLShpEType
        Get
            Return Me.aeLShpEField
        End Get
        Set
            Me.aeLShpEField = value
            Me.RaisePropertyChanged("aeLShpE")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayAttribute carries Order:=1 because array members also need an Order once the class
    ''' uses it. The wrapper is named list, and each entry is written as a sortOrder element, with
    ''' no xsi:nil for Nothing entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' The array is stored by reference; adding sort entries afterward means assigning a
            ' new array, because an array's length is fixed.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Notifies under facadeSpecified, the name listeners see for this property.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged with this instance as sender and the caller's name, with no check
    ''' that the name belongs to a real property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
