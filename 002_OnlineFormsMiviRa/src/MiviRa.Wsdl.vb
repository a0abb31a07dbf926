' Defines data classes that XmlSerializer maps to and from the XML of an asset web service, all in
' one shared XML namespace. Each container class (AeGisAssetType, AeRmAssetAttrType,
' AeRmAssetDType, AeUmAssetDistType) holds an attributes object and a details object. Reading or
' writing a document walks from the container to its attributes object and then to each
' AttributeType slot. Every shown setter stores the new value and then calls its class's
' RaisePropertyChanged with the property's name, so listeners such as data-bound controls see each
' change. The classes keep state only in their own instances and do no validation.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization


''' <summary>
''' Marked as an anonymous type, so XmlSerializer treats it as the unnamed complex type of an
''' enclosing element rather than as a named schema type. It has no serialized members, so it writes
''' an empty element, and any child elements in incoming XML are skipped as unknown.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAstWarrantyTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' VB backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly. The delegate is Nothing until the first handler is
    ''' added.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Reports a change to every handler attached to PropertyChanged, passing this instance as
    ''' sender and the given name as PropertyName. A caller that passes a name matching no property
    ''' still raises the event; listeners that match on names would then ignore it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The handler is copied to a local before it is tested, so a handler removed on another
        ' thread between the test and the call cannot turn the call into a NullReferenceException.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the method does nothing, so setters cost little when nothing is
        ' bound.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' A named schema type, unlike the anonymous attributes and details types it contains.
''' XmlSerializer expects its two child elements in the sequence fixed by their Order values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeGisAssetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned; XmlSerializer omits the element for a null reference by
    ''' default, so an unset attributes object produces no attributes element.
    ''' </summary>
    Private attributesField As AeGisAssetTypeAttributes
    
    Private detailsField As AeGisAssetTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Order 0 puts attributes before details on both write and read. XmlSerializer requires Order
    ''' on every serialized member once any member has it, so a member added here must also be given
    ''' an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeGisAssetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is assigned before the event fires, so handlers that read the property see
            ' the new value. The event fires even when the same value is assigned again.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes. Input that lists them the other way round may not
    ''' bind both elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeGisAssetTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class carries its own copy of this helper because each inherits straight from Object
    ''' and they share no base class. A change to how events are raised must be repeated in every
    ''' class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' None of its properties carries an XmlElement attribute, so each serializes as a child element
''' named exactly like the property. Element order comes from the member order that reflection
''' reports. Renaming a property therefore changes the XML it reads and writes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeGisAssetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every slot in this class is typed AttributeType, so each holds whatever that type carries
    ''' rather than a plain string or number.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private gisId1Field As AttributeType
    
    Private gisId2Field As AttributeType
    
    Private gisId3Field As AttributeType
    
    Private gisId4Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Setting assetTag to Nothing drops the assetTag element from the output and still raises the
    ''' change event.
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
    
    ''' <summary>
    ''' gisId1 through gisId4 are four independent slots. Nothing here links them or requires them
    ''' to be filled in order.
    ''' </summary>
    Public Property gisId1() As AttributeType
        Get
            Return Me.gisId1Field
        End Get
        Set
            Me.gisId1Field = value
            Me.RaisePropertyChanged("gisId1")
        End Set
    End Property
    
    Public Property gisId2() As AttributeType
        Get
            Return Me.gisId2Field
        End Get
        Set
            Me.gisId2Field = value
            Me.RaisePropertyChanged("gisId2")
        End Set
    End Property
    
    Public Property gisId3() As AttributeType
        Get
            Return Me.gisId3Field
        End Get
        Set
            Me.gisId3Field = value
            Me.RaisePropertyChanged("gisId3")
        End Set
    End Property
    
    Public Property gisId4() As AttributeType
        Get
            Return Me.gisId4Field
        End Get
        Set
            Me.gisId4Field = value
            Me.RaisePropertyChanged("gisId4")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate is an AttributeType, not a DateTime, so any parsing or formatting of the date is
    ''' left to whatever uses this object.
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
    ''' Same pattern as the other helpers: snapshot the delegate, test for Nothing, then invoke with
    ''' this instance as sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' A details placeholder with no data members. Its container always writes it as an empty element
''' when it is set, and as no element when it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeGisAssetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Same two-part shape as AeGisAssetType, with its own attributes and details types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeRmAssetAttrType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record's attribute slots. It is serialized first because of Order 0 below.
    ''' </summary>
    Private attributesField As AeRmAssetAttrTypeAttributes
    
    Private detailsField As AeRmAssetAttrTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Order 0 puts attributes first. Together with Order 1 on details, it fixes the element
    ''' sequence for this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeRmAssetAttrTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 puts details second. A new serialized member added to this class must also be given
    ''' an Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeRmAssetAttrTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Anonymous type nested inside AeRmAssetAttrType. Its eight properties map one to one to child
''' elements named like the properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeRmAssetAttrTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private assetTagField As AttributeType
    
    Private assetTypeField As AttributeType
    
    Private assetGroupField As AttributeType
    
    ''' <summary>
    ''' attrId and attrValue are separate slots, so a record can carry an identifier without a
    ''' value, or the reverse. This class does not check that both are present.
    ''' </summary>
    Private attrIdField As AttributeType
    
    Private attrValueField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The sequence slot is an AttributeType like the others. Nothing in this class uses its
    ''' content to order records.
    ''' </summary>
    Private sequenceField As AttributeType
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    ''' Raises PropertyChanged only when at least one handler is attached. Otherwise the call
    ''' returns without effect.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Empty details type. Listeners can subscribe, but since it has no properties, nothing in this
''' class ever raises the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeRmAssetAttrTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Container for an attributes object and a details object, serialized in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeRmAssetDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeRmAssetDTypeAttributes
    
    Private detailsField As AeRmAssetDTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Order 0. As in the other containers, attributes must come before details in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeRmAssetDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1. Reordering these values would swap the expected element sequence in both
    ''' directions.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeRmAssetDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Anonymous attributes type for AeRmAssetDType. Its amount slots are AttributeType values, so no
''' arithmetic or range checking happens here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeRmAssetDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private assetTagField As AttributeType
    
    Private insuranceCategoryField As AttributeType
    
    ''' <summary>
    ''' estAmount, exclAmount and sovAmount are stored independently. No code in this class relates
    ''' one to another, for example by requiring one to be no larger than another.
    ''' </summary>
    Private estAmountField As AttributeType
    
    Private exclAmountField As AttributeType
    
    Private sovAmountField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning any of these properties raises PropertyChanged with the literal name passed in the
    ''' setter. Renaming a property without updating that string would leave listeners with a name
    ''' they no longer recognize.
    ''' </summary>
    Public Property insuranceCategory() As AttributeType
        Get
            Return Me.insuranceCategoryField
        End Get
        Set
            Me.insuranceCategoryField = value
            Me.RaisePropertyChanged("insuranceCategory")
        End Set
    End Property
    
    Public Property estAmount() As AttributeType
        Get
            Return Me.estAmountField
        End Get
        Set
            Me.estAmountField = value
            Me.RaisePropertyChanged("estAmount")
        End Set
    End Property
    
    Public Property exclAmount() As AttributeType
        Get
            Return Me.exclAmountField
        End Get
        Set
            Me.exclAmountField = value
            Me.RaisePropertyChanged("exclAmount")
        End Set
    End Property
    
    Public Property sovAmount() As AttributeType
        Get
            Return Me.sovAmountField
        End Get
        Set
            Me.sovAmountField = value
            Me.RaisePropertyChanged("sovAmount")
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
    ''' Copies the event delegate before invoking it, as every helper here does, so a handler
    ''' removed concurrently cannot cause a null call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Empty details type, serialized as an empty element when it is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeRmAssetDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' The container for this record type follows the same attributes-then-details layout as the others
''' in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeUmAssetDistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Typed as AeUmAssetDistTypeAttributes. Its element is omitted on write while the field is
    ''' Nothing.
    ''' </summary>
    Private attributesField As AeUmAssetDistTypeAttributes
    
    Private detailsField As AeUmAssetDistTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Order 0 keeps attributes first. Every serialized member of this class needs an Order value
    ''' because these two have one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmAssetDistTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUmAssetDistTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Stores the new details object, then notifies listeners. Setting Nothing is allowed
            ' and also raises the event.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' The event is raised synchronously on the caller's thread, so a slow or throwing handler
    ''' delays the setter or makes it throw after the field has already changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
