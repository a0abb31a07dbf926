' Defines the XML-serializable record classes that carry project-group data to and from a web
' service. Each record wrapper holds one attributes object and one details object, and
' XmlSerializer writes them as child elements in a fixed order. Every property setter stores the
' new value first and then raises PropertyChanged, so data-bound views and listeners can follow
' edits. The classes share no state: each instance keeps its own fields and its own event, and
' nothing needs to be called before the setters or the serializer.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel

''' <summary>
''' Wrapper record pairing an attributes object with a details object. The XmlType namespace
''' qualifies the XML type name. Serializable allows runtime serialization of the private fields,
''' and DebuggerStepThrough makes the debugger step over these simple accessors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for attributes, which stays Nothing until set. A Nothing reference without
    ''' IsNullable is left out of the XML entirely, so a wrapper with no attributes produces no
    ''' attributes element.
    ''' </summary>
    Private attributesField As AeJPrjGCTypeAttributes
    
    Private detailsField As AeJPrjGCTypeDetails
    
    ''' <summary>
    ''' Order:=0 together with Order:=1 on details fixes the element sequence to attributes first,
    ''' then details. When one member of a class uses Order, every serialized member must use it, so
    ''' a new serialized property here also needs an Order. For example, with attributes set and
    ''' details left as Nothing, the output holds only the attributes element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjGCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is assigned before the event is raised, so any handler that reads
            ' attributes sees the new value. No equality check is made, so assigning the same
            ' object again still raises the event.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjGCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Same store-then-notify order as attributes. The name passed below must match the
            ' property name exactly, or binding code listening for "details" will not refresh.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Sole notification channel for the class. With no handler attached, RaiseEvent does nothing,
    ''' so the setters work without any subscribers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so subclasses can raise notifications for their own properties. A new
    ''' PropertyChangedEventArgs is built on each call with the given name, and no check is made
    ''' that the name belongs to a real property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Attribute set for an AeJPrjGCType record. AnonymousType:=true gives it no named schema type of
''' its own, so it appears only inline under its parent's attributes element. None of its 31
''' properties carries an XmlElement Order, unlike the wrapper, so their element sequence is not
''' pinned explicitly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the 31 backing fields below holds an AttributeType reference and starts as Nothing.
    ''' Fields that are never set are left out of the serialized element.
    ''' </summary>
    Private projectGroupField As AttributeType
    
    Private seqField As AttributeType
    
    Private precedenceField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private subPercentField As AttributeType
    
    Private subAmountField As AttributeType
    
    Private fixedActualField As AttributeType
    
    Private chargedAmountField As AttributeType
    
    Private af1Field As AttributeType
    
    Private af2Field As AttributeType
    
    Private af3Field As AttributeType
    
    Private af4Field As AttributeType
    
    Private af5Field As AttributeType
    
    Private af6Field As AttributeType
    
    Private af7Field As AttributeType
    
    Private af8Field As AttributeType
    
    Private af9Field As AttributeType
    
    Private af10Field As AttributeType
    
    Private af11Field As AttributeType
    
    Private af12Field As AttributeType
    
    Private expireDateField As AttributeType
    
    Private startDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private encumberedAmtField As AttributeType
    
    Private billedAmtField As AttributeType
    
    Private creditAmountField As AttributeType
    
    Private encCreditAmountField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every property here follows the same pattern: the getter returns the backing field, and the
    ''' setter assigns it and then raises PropertyChanged with the property's own name. A copied
    ''' setter must have its string updated to match its property, or listeners will be told the
    ''' wrong member changed.
    ''' </summary>
    Public Property projectGroup() As AttributeType
        Get
            Return Me.projectGroupField
        End Get
        Set
            Me.projectGroupField = value
            Me.RaisePropertyChanged("projectGroup")
        End Set
    End Property
    
    ''' <summary>
    ''' Notifies under "seq". A handler that tests e.PropertyName against this exact string will not
    ''' match any other spelling.
    ''' </summary>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property precedence() As AttributeType
        Get
            Return Me.precedenceField
        End Get
        Set
            Me.precedenceField = value
            Me.RaisePropertyChanged("precedence")
        End Set
    End Property
    
    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            Me.RaisePropertyChanged("subLedger")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning Nothing here is allowed. It clears the value and still raises the event, and the
    ''' element then disappears from the next serialized output.
    ''' </summary>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds the value as an AttributeType object like the other members, not as a number. No range
    ''' or arithmetic check is made on assignment.
    ''' </summary>
    Public Property subPercent() As AttributeType
        Get
            Return Me.subPercentField
        End Get
        Set
            Me.subPercentField = value
            Me.RaisePropertyChanged("subPercent")
        End Set
    End Property
    
    Public Property subAmount() As AttributeType
        Get
            Return Me.subAmountField
        End Get
        Set
            Me.subAmountField = value
            Me.RaisePropertyChanged("subAmount")
        End Set
    End Property
    
    Public Property fixedActual() As AttributeType
        Get
            Return Me.fixedActualField
        End Get
        Set
            Me.fixedActualField = value
            Me.RaisePropertyChanged("fixedActual")
        End Set
    End Property
    
    ''' <summary>
    ''' Plain storage and notification. Nothing in this class relates chargedAmount to subAmount,
    ''' subPercent or any other amount field.
    ''' </summary>
    Public Property chargedAmount() As AttributeType
        Get
            Return Me.chargedAmountField
        End Get
        Set
            Me.chargedAmountField = value
            Me.RaisePropertyChanged("chargedAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' The twelve properties af1 through af12 share one shape. Each raises PropertyChanged with its
    ''' own distinct name, so a listener can tell them apart.
    ''' </summary>
    Public Property af1() As AttributeType
        Get
            Return Me.af1Field
        End Get
        Set
            Me.af1Field = value
            Me.RaisePropertyChanged("af1")
        End Set
    End Property
    
    Public Property af2() As AttributeType
        Get
            Return Me.af2Field
        End Get
        Set
            Me.af2Field = value
            Me.RaisePropertyChanged("af2")
        End Set
    End Property
    
    Public Property af3() As AttributeType
        Get
            Return Me.af3Field
        End Get
        Set
            Me.af3Field = value
            Me.RaisePropertyChanged("af3")
        End Set
    End Property
    
    Public Property af4() As AttributeType
        Get
            Return Me.af4Field
        End Get
        Set
            Me.af4Field = value
            Me.RaisePropertyChanged("af4")
        End Set
    End Property
    
    Public Property af5() As AttributeType
        Get
            Return Me.af5Field
        End Get
        Set
            Me.af5Field = value
            Me.RaisePropertyChanged("af5")
        End Set
    End Property
    
    Public Property af6() As AttributeType
        Get
            Return Me.af6Field
        End Get
        Set
            Me.af6Field = value
            Me.RaisePropertyChanged("af6")
        End Set
    End Property
    
    Public Property af7() As AttributeType
        Get
            Return Me.af7Field
        End Get
        Set
            Me.af7Field = value
            Me.RaisePropertyChanged("af7")
        End Set
    End Property
    
    Public Property af8() As AttributeType
        Get
            Return Me.af8Field
        End Get
        Set
            Me.af8Field = value
            Me.RaisePropertyChanged("af8")
        End Set
    End Property
    
    Public Property af9() As AttributeType
        Get
            Return Me.af9Field
        End Get
        Set
            Me.af9Field = value
            Me.RaisePropertyChanged("af9")
        End Set
    End Property
    
    Public Property af10() As AttributeType
        Get
            Return Me.af10Field
        End Get
        Set
            Me.af10Field = value
            Me.RaisePropertyChanged("af10")
        End Set
    End Property
    
    Public Property af11() As AttributeType
        Get
            Return Me.af11Field
        End Get
        Set
            Me.af11Field = value
            Me.RaisePropertyChanged("af11")
        End Set
    End Property
    
    ''' <summary>
    ''' Last of the af series. Its event name is "af12", which keeps it distinct from "af1" for
    ''' handlers that compare names exactly.
    ''' </summary>
    Public Property af12() As AttributeType
        Get
            Return Me.af12Field
        End Get
        Set
            Me.af12Field = value
            Me.RaisePropertyChanged("af12")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter keeps expireDate and startDate independent. Setting one never touches or checks
    ''' the other, so any ordering rule between the dates is left to the caller.
    ''' </summary>
    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            Me.expireDateField = value
            Me.RaisePropertyChanged("expireDate")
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
    
    ''' <summary>
    ''' Stored and raised like every other member. No other property reads lockedDist inside this
    ''' class.
    ''' </summary>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
        End Set
    End Property
    
    ''' <summary>
    ''' encumberedAmt, billedAmt, creditAmount and encCreditAmount are each set on their own. The
    ''' class keeps no totals or derived values among them.
    ''' </summary>
    Public Property encumberedAmt() As AttributeType
        Get
            Return Me.encumberedAmtField
        End Get
        Set
            Me.encumberedAmtField = value
            Me.RaisePropertyChanged("encumberedAmt")
        End Set
    End Property
    
    Public Property billedAmt() As AttributeType
        Get
            Return Me.billedAmtField
        End Get
        Set
            Me.billedAmtField = value
            Me.RaisePropertyChanged("billedAmt")
        End Set
    End Property
    
    Public Property creditAmount() As AttributeType
        Get
            Return Me.creditAmountField
        End Get
        Set
            Me.creditAmountField = value
            Me.RaisePropertyChanged("creditAmount")
        End Set
    End Property
    
    Public Property encCreditAmount() As AttributeType
        Get
            Return Me.encCreditAmountField
        End Get
        Set
            Me.encCreditAmountField = value
            Me.RaisePropertyChanged("encCreditAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk are not filled in automatically when other properties change. They
    ''' change only when assigned directly.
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
    ''' One event covers all 31 properties, and handlers tell changes apart by PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class routes through here. A subclass can call it directly, but it must
    ''' pass a name that matches an existing property to keep binding coherent.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details part of an AeJPrjGCType record. It declares no data members, so when set on the wrapper
''' it serializes as an empty details element. Nothing in this class calls RaisePropertyChanged, so
''' the event fires only if a subclass invokes the helper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared to satisfy INotifyPropertyChanged, so this object can be bound the same way as its
    ''' sibling classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same helper as in the other classes. A derived type that adds properties would call it from
    ''' its setters to notify listeners.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper for an offset record with the same two-part layout as AeJPrjGCType: an attributes
''' element first, then a details element. Each part has its own class type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGOffsetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. A wrapper serialized without an assigned value omits the attributes
    ''' element.
    ''' </summary>
    Private attributesField As AeJPrjGOffsetTypeAttributes
    
    Private detailsField As AeJPrjGOffsetTypeDetails
    
    ''' <summary>
    ''' Order:=0 places attributes before details (Order:=1) in both writing and reading. Swapping
    ''' the values would change the XML sequence this class expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjGOffsetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Store first, then notify, so handlers observe the updated reference.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjGOffsetTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Per-instance event. Subscribers on one wrapper are not told about changes made to another
    ''' wrapper.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Attribute set for an offset record, with ten AttributeType members and no explicit element
''' Order. Like the other attribute classes, it is anonymous and appears only inline under its
''' parent element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All ten backing fields start as Nothing, and any that stay unset are left out of the
    ''' serialized attributes element.
    ''' </summary>
    Private projectGroupField As AttributeType
    
    Private seqField As AttributeType
    
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property projectGroup() As AttributeType
        Get
            Return Me.projectGroupField
        End Get
        Set
            Me.projectGroupField = value
            Me.RaisePropertyChanged("projectGroup")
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
    ''' The property name is written with a lowercase "f" after "offset". The notification string
    ''' below uses the same spelling, so handlers must compare against "offsetfundingCode" exactly.
    ''' </summary>
    Public Property offsetfundingCode() As AttributeType
        Get
            Return Me.offsetfundingCodeField
        End Get
        Set
            Me.offsetfundingCodeField = value
            Me.RaisePropertyChanged("offsetfundingCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Same spelling rule as offsetfundingCode: the event name is "offsetsubCode".
    ''' </summary>
    Public Property offsetsubCode() As AttributeType
        Get
            Return Me.offsetsubCodeField
        End Get
        Set
            Me.offsetsubCodeField = value
            Me.RaisePropertyChanged("offsetsubCode")
        End Set
    End Property
    
    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            Me.RaisePropertyChanged("subLedger")
        End Set
    End Property
    
    ''' <summary>
    ''' startDate and endDate are stored independently. The setters neither compare the two dates
    ''' nor reject an end that falls before the start.
    ''' </summary>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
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
    
    ''' <summary>
    ''' Plain storage with notification. Setting lockedDist has no effect on any other member.
    ''' </summary>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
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
    ''' Like editDate, this member is set only by direct assignment and is never updated as a side
    ''' effect of other setters.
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
    ''' Single event shared by all ten properties of this attribute set.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details part of an offset record. With no data members, it serializes as an empty element when
''' present. Its event fires only if a subclass calls RaisePropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept so the class offers the same binding interface as the attributes class beside it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wrapper for a record holding a user-defined-field group, built on the same two-part pattern: an
''' attributes child, then a details child. Each child has its own class type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unset means Nothing, and the element is then dropped from the output rather than written
    ''' empty.
    ''' </summary>
    Private attributesField As AeJPrjGUdfTypeAttributes
    
    Private detailsField As AeJPrjGUdfTypeDetails
    
    ''' <summary>
    ''' Sequence position 0. The serializer expects attributes ahead of details, both when writing
    ''' and when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjGUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Sequence position 1. When reading, a details element placed before attributes does not match
    ''' this declared order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjGUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assigns, then raises "details", so listeners read the new reference in their
            ' handler.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by both setters of this wrapper. The event stays silent when neither property is
    ''' assigned.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the event with the supplied name. Callers must pass "attributes" or "details" so that
    ''' binding updates the right member.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
