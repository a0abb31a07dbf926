' Holds a details payload for XML serialization: one wrapper object keeps fourteen typed arrays,
' and each array item pairs an attributes object with a details object that XmlSerializer writes
' in that fixed order. Every property only stores a reference and then raises PropertyChanged with
' its own name, so listeners such as data bindings learn when a whole value is replaced. No member
' validates, copies or transforms data. The XML shape comes entirely from the serialization
' attributes and the member names. AeHEmpDTypeDetails, AeHEmpEmergencyTypeDetails and
' AeHEmpEvalTypeDetails declare no properties, so they serialize as empty elements.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. While it is Nothing, XmlSerializer omits the aeHEmpDList wrapper element
    ''' entirely, but an empty array writes an empty wrapper, so Nothing and zero items are distinct
    ''' on the wire. The thirteen list fields below behave the same way.
    ''' </summary>
    Private aeHEmpDListField() As AeHEmpDType
    
    ''' <summary>
    ''' Changed only through aeHEmpEmergencyList, so replacing the array there is the only change
    ''' that raises PropertyChanged. Writing into the existing array's elements raises nothing.
    ''' </summary>
    Private aeHEmpEmergencyListField() As AeHEmpEmergencyType
    
    Private aeHEmpEvalListField() As AeHEmpEvalType
    
    Private aeHEmpEUdfListField() As AeHEmpEUdfType
    
    Private aeHEmpImpairmentListField() As AeHEmpImpairmentType
    
    Private aeHEmpLocationListField() As AeHEmpLocationType
    
    ''' <summary>
    ''' Like every list field here, it may stay Nothing after deserialization when the incoming XML
    ''' has no aeHEmpPcnHist wrapper, so readers must test for Nothing before taking Length or
    ''' looping.
    ''' </summary>
    Private aeHPcnHistListField() As AeHPcnHistType
    
    Private aeHSchDListField() As AeHSchDType
    
    Private aeHTrnDListField() As AeHTrnDType
    
    Private aeHWkaDListField() As AeHWkaDType
    
    Private aeLManDListField() As AeLManDType
    
    Private aeMoEmpAssetListField() As AeMoEmpAssetType
    
    Private aeHEmpTradesDListField() As AeHEmpTradesDType
    
    ''' <summary>
    ''' The last of the fourteen list fields. Serialization output follows the order in which the
    ''' properties are declared below, not the order of these fields.
    ''' </summary>
    Private aeHEmpAttendListField() As AeHEmpAttendType
    
    ''' <summary>
    ''' Serialized as a wrapper element named aeHEmpDList with one child named aeHEmpD per array
    ''' entry. IsNullable:=false means entries are never written with xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpD", IsNullable:=false)>  _
    Public Property aeHEmpDList() As AeHEmpDType()
        Get
            ' Returns the stored array itself rather than a copy, so callers that edit its
            ' elements change this object's state without any notification.
            Return Me.aeHEmpDListField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads aeHEmpDList
            ' already sees the new array.
            Me.aeHEmpDListField = value
            ' There is no equality check. Assigning the same array again still raises the event,
            ' and assigning Nothing raises it too.
            Me.RaisePropertyChanged("aeHEmpDList")
        End Set
    End Property
    
    ''' <summary>
    ''' The item element name here, aeHEmpEmergency, is independent of the element type name
    ''' AeHEmpEmergencyType. Changing the string changes the XML, while renaming the class does not.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpEmergency", IsNullable:=false)>  _
    Public Property aeHEmpEmergencyList() As AeHEmpEmergencyType()
        Get
            Return Me.aeHEmpEmergencyListField
        End Get
        Set
            Me.aeHEmpEmergencyListField = value
            ' The literal must match the property name exactly, or binding listeners refresh
            ' nothing. Renaming the property without changing this string leaves notifications
            ' pointing at a missing member.
            Me.RaisePropertyChanged("aeHEmpEmergencyList")
        End Set
    End Property
    
    ''' <summary>
    ''' The wrapper element is named aeHEmpEvalList after the property, and each item is named
    ''' aeHEmpEval. An incoming item under any other name is not placed in this array.
    ''' </summary>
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
    ''' Items are named aeHEmpEUdf inside an aeHEmpEUdfList wrapper. As with the other lists, a
    ''' missing wrapper on input leaves the property Nothing rather than an empty array.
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
            ' Assigning a new array is the only way to get a notification for this list. Resizing
            ' it with ReDim through a local copy and assigning the result back also raises one.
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
    ''' The wrapper is aeHPcnHistList and the items are aeHPcnHist. Both are plain member-derived
    ''' names in the class namespace.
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
            ' Follows the same store-then-notify order as every other setter in the file.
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
    ''' Items are named aeLManD. This is the only list property whose item type starts with AeL
    ''' rather than AeH or AeMo; the serialization rules are the same.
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
    
    ''' <summary>
    ''' aeHEmpTradesDList is declared after aeMoEmpAssetList, so its wrapper element is written
    ''' after that one.
    ''' </summary>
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
    ''' The last list in declaration order, so aeHEmpAttendList is the final child element written
    ''' for this wrapper object.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeHEmpAttend", IsNullable:=false)>  _
    Public Property aeHEmpAttendList() As AeHEmpAttendType()
        Get
            Return Me.aeHEmpAttendListField
        End Get
        Set
            Me.aeHEmpAttendListField = value
            ' Handlers run synchronously inside this setter, so an exception thrown by a handler
            ' surfaces to the code that assigned the property.
            Me.RaisePropertyChanged("aeHEmpAttendList")
        End Set
    End Property
    
    ''' <summary>
    ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so every setter works
    ''' whether or not anything subscribes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a subclass or another part of this partial class can raise notifications for
    ''' members it adds. A new PropertyChangedEventArgs is allocated on every call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is Me, so one handler attached to many items can tell which instance changed.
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
    ''' Holds the item's attribute values. It stays Nothing until assigned or read from XML, and
    ''' while it is Nothing no attributes element is written.
    ''' </summary>
    Private attributesField As AeHEmpDTypeAttributes
    
    Private detailsField As AeHEmpDTypeDetails
    
    ''' <summary>
    ''' Order:=0 and Order:=1 make attributes serialize before details. Once any member of a class
    ''' uses Order, XmlSerializer requires an Order on every serialized member of that class. A new
    ''' property here without one makes building the serializer throw InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Written second because of Order:=1. Give any element added to this class an Order value that
    ''' does not collide with the existing two.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Raises the notification only for replacing the details object. Changes inside
            ' AeHEmpDTypeDetails raise on that object, not here.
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
    ''' None of these properties carries an XML attribute, so each one serializes as a child element
    ''' named exactly like its property. The element is in the namespace given by the class's
    ''' XmlType attribute.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private edLvField As AttributeType
    
    Private edMjField As AttributeType
    
    Private edDField As AttributeType
    
    Private ccCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' AnonymousType:=true on the class means its schema type is defined inline, so the class name
    ''' AeHEmpDTypeAttributes never appears in the XML; the enclosing attributes element names it.
    ''' </summary>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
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
    
    ''' <summary>
    ''' edD stores only an AttributeType reference like its siblings edLv and edMj. No relation
    ''' between the three values is enforced here.
    ''' </summary>
    Public Property edD() As AttributeType
        Get
            Return Me.edDField
        End Get
        Set
            Me.edDField = value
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
    
    ''' <summary>
    ''' editDate and editClerk also appear, with the same property names, in the Emergency and Eval
    ''' attribute classes, so their element names are identical across those types.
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
            ' The notification name is the property name editClerk, which here also matches the
            ' field stem.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each class in this file declares its own PropertyChanged event and helper. A listener on
        ' the parent wrapper is not told about changes raised here.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has no properties, so it serializes as an empty details element. Child elements
    ''' in incoming XML are not stored; XmlSerializer reports them through its unknown-element event
    ''' instead.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Nothing in this class calls RaisePropertyChanged, because it has no setters.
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
Partial Public Class AeHEmpEmergencyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same attributes-then-details layout as AeHEmpDType, with its own attributes and details
    ''' classes.
    ''' </summary>
    Private attributesField As AeHEmpEmergencyTypeAttributes
    
    Private detailsField As AeHEmpEmergencyTypeDetails
    
    ''' <summary>
    ''' Order:=0 keeps the attributes element first in every aeHEmpEmergency item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpEmergencyTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 puts details second. Incoming XML with the two elements reversed may not bind both,
    ''' so producers should keep this order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpEmergencyTypeDetails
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
Partial Public Class AeHEmpEmergencyTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each AttributeType field below is written as a child element named after its property, and a
    ''' field left as Nothing is not written.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private eRelatField As AttributeType
    
    Private emrContactField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private emrPhoneField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    ''' <summary>
    ''' The property is ERelat with a capital E while the field is eRelatField. With no XmlElement
    ''' attribute the element is named ERelat, and the notification also uses ERelat. Renaming the
    ''' property changes both the XML and the binding name.
    ''' </summary>
    Public Property ERelat() As AttributeType
        Get
            Return Me.eRelatField
        End Get
        Set
            Me.eRelatField = value
            ' The string matches the property's capitalization rather than the field's, which is
            ' what binding listeners compare against.
            Me.RaisePropertyChanged("ERelat")
        End Set
    End Property
    
    Public Property emrContact() As AttributeType
        Get
            Return Me.emrContactField
        End Get
        Set
            Me.emrContactField = value
            Me.RaisePropertyChanged("emrContact")
        End Set
    End Property
    
    ''' <summary>
    ''' description also exists on AeHEmpEvalTypeAttributes. The two are separate members of
    ''' separate classes and hold separate values.
    ''' </summary>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    ''' <summary>
    ''' No format is checked on emrPhone; whatever AttributeType value is assigned is stored and
    ''' serialized unchanged.
    ''' </summary>
    Public Property emrPhone() As AttributeType
        Get
            Return Me.emrPhoneField
        End Get
        Set
            Me.emrPhoneField = value
            Me.RaisePropertyChanged("emrPhone")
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpEmergencyTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' An empty details type like AeHEmpDTypeDetails. It only gives the XML a typed details element
    ''' to write and read.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpEvalType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Paired with AeHEmpEvalTypeDetails under the same Order rules as the other item types.
    ''' </summary>
    Private attributesField As AeHEmpEvalTypeAttributes
    
    Private detailsField As AeHEmpEvalTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpEvalTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Written after attributes because of Order:=1. Keep the pair numbered 0 and 1 when changing
    ''' either one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpEvalTypeDetails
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
Partial Public Class AeHEmpEvalTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Eight properties, each serialized as a same-named child element of the attributes element.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private evalDateField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private ratingField As AttributeType
    
    Private incrseAmtField As AttributeType
    
    Private incrsePercentField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    ''' <summary>
    ''' evalDate holds an AttributeType, not a DateTime, so no date parsing or validation happens in
    ''' this class.
    ''' </summary>
    Public Property evalDate() As AttributeType
        Get
            Return Me.evalDateField
        End Get
        Set
            Me.evalDateField = value
            Me.RaisePropertyChanged("evalDate")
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
    
    Public Property rating() As AttributeType
        Get
            Return Me.ratingField
        End Get
        Set
            Me.ratingField = value
            Me.RaisePropertyChanged("rating")
        End Set
    End Property
    
    ''' <summary>
    ''' incrseAmt and incrsePercent are stored independently. Nothing here derives one from the
    ''' other or checks that they agree.
    ''' </summary>
    Public Property incrseAmt() As AttributeType
        Get
            Return Me.incrseAmtField
        End Get
        Set
            Me.incrseAmtField = value
            Me.RaisePropertyChanged("incrseAmt")
        End Set
    End Property
    
    ''' <summary>
    ''' Like incrseAmt, this value is only stored and serialized as given.
    ''' </summary>
    Public Property incrsePercent() As AttributeType
        Get
            Return Me.incrsePercentField
        End Get
        Set
            Me.incrsePercentField = value
            Me.RaisePropertyChanged("incrsePercent")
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
            ' Raised after the field is set, as in every setter in the file.
            Me.RaisePropertyChanged("editClerk")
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
Partial Public Class AeHEmpEvalTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' An empty details type. It serializes as an empty element, and unknown child content on input
    ''' is ignored by the serializer.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed as AeHEmpEUdfTypeAttributes and serialized first because of the Order on its property.
    ''' </summary>
    Private attributesField As AeHEmpEUdfTypeAttributes
    
    Private detailsField As AeHEmpEUdfTypeDetails
    
    ''' <summary>
    ''' Order:=0, so attributes is the first element inside each aeHEmpEUdf item.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 places details after attributes, matching the other three item types in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Replacing details raises this item's own event with the name details. The parent
            ' list's event does not fire.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same helper as in the other classes: it wraps the given name in new event args and
        ' raises PropertyChanged with Me as the sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
