' Declares plain data classes that carry record fields to and from an XML service through
' XmlSerializer, and report each property assignment to listeners through INotifyPropertyChanged.
' Record types such as AeIPoePFundType, AeIPoeEAcctType and AeIPoeEFundType each pair an
' attributes object, whose properties each hold an AttributeType, with a details object, and
' serialize the pair as two ordered child elements. AeIPoePTypeDetails holds the child record
' arrays, each item written under its own element name. Every setter stores the value and then
' raises PropertyChanged with the property's name as a string, so that string must match the
' property name.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Holds the field values of one AeIPoePType record as AttributeType objects; AnonymousType:=true
''' ties its XML shape to the enclosing element instead of a named schema type, so XmlSerializer
''' expects it nested inside its parent record rather than at the top level.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field starts as Nothing until a setter or the deserializer assigns it; the
    ''' class has no constructor, so reading a property that the incoming XML did not contain
    ''' returns Nothing.
    ''' </summary>
    Private poCodeField As AttributeType
    
    Private poItemField As AttributeType
    
    Private seqField As AttributeType
    
    Private warehouseField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private prCodeField As AttributeType
    
    Private prItemField As AttributeType
    
    Private itemQtyField As AttributeType
    
    Private distQtyField As AttributeType
    
    Private invoicedQtyField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    Private locIdField As AttributeType
    
    Private tax1Field As AttributeType
    
    Private tax2Field As AttributeType
    
    Private tax3Field As AttributeType
    
    Private preTaxAmountField As AttributeType
    
    Private subTotalTax12Field As AttributeType
    
    Private subTotalTax123Field As AttributeType
    
    Private tax5Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private binLocationField As AttributeType
    
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private componentField As AttributeType
    
    ''' <summary>
    ''' Each property here follows the same two steps: store the value, then raise PropertyChanged.
    ''' It never compares the new value with the old one, so assigning poCode the same object twice
    ''' raises two events.
    ''' </summary>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            ' The string passed here is what listeners see as PropertyName; if the property is
            ' renamed, this literal must change with it or bound listeners will watch a name that
            ' no longer fires.
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    Public Property poItem() As AttributeType
        Get
            Return Me.poItemField
        End Get
        Set
            Me.poItemField = value
            Me.RaisePropertyChanged("poItem")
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
    
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    Public Property prCode() As AttributeType
        Get
            Return Me.prCodeField
        End Get
        Set
            Me.prCodeField = value
            Me.RaisePropertyChanged("prCode")
        End Set
    End Property
    
    Public Property prItem() As AttributeType
        Get
            Return Me.prItemField
        End Get
        Set
            Me.prItemField = value
            Me.RaisePropertyChanged("prItem")
        End Set
    End Property
    
    ''' <summary>
    ''' itemQty, distQty and invoicedQty are stored as separate AttributeType values; nothing in
    ''' this class checks one against another, so whatever combination is assigned is serialized
    ''' unchanged.
    ''' </summary>
    Public Property itemQty() As AttributeType
        Get
            Return Me.itemQtyField
        End Get
        Set
            Me.itemQtyField = value
            Me.RaisePropertyChanged("itemQty")
        End Set
    End Property
    
    Public Property distQty() As AttributeType
        Get
            Return Me.distQtyField
        End Get
        Set
            Me.distQtyField = value
            Me.RaisePropertyChanged("distQty")
        End Set
    End Property
    
    Public Property invoicedQty() As AttributeType
        Get
            Return Me.invoicedQtyField
        End Get
        Set
            Me.invoicedQtyField = value
            Me.RaisePropertyChanged("invoicedQty")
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
    
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            Me.RaisePropertyChanged("locationCode")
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
    ''' tax1, tax2 and tax3 are independent properties, each with its own event name; a caller that
    ''' sets all three raises three separate PropertyChanged events, one per assignment, in the
    ''' order the assignments run.
    ''' </summary>
    Public Property tax1() As AttributeType
        Get
            Return Me.tax1Field
        End Get
        Set
            Me.tax1Field = value
            Me.RaisePropertyChanged("tax1")
        End Set
    End Property
    
    Public Property tax2() As AttributeType
        Get
            Return Me.tax2Field
        End Get
        Set
            Me.tax2Field = value
            Me.RaisePropertyChanged("tax2")
        End Set
    End Property
    
    Public Property tax3() As AttributeType
        Get
            Return Me.tax3Field
        End Get
        Set
            Me.tax3Field = value
            Me.RaisePropertyChanged("tax3")
        End Set
    End Property
    
    ''' <summary>
    ''' preTaxAmount, subTotalTax12 and subTotalTax123 are plain stored values; no member here
    ''' derives one from the others, so any totals must already agree when they are assigned.
    ''' </summary>
    Public Property preTaxAmount() As AttributeType
        Get
            Return Me.preTaxAmountField
        End Get
        Set
            Me.preTaxAmountField = value
            Me.RaisePropertyChanged("preTaxAmount")
        End Set
    End Property
    
    Public Property subTotalTax12() As AttributeType
        Get
            Return Me.subTotalTax12Field
        End Get
        Set
            Me.subTotalTax12Field = value
            Me.RaisePropertyChanged("subTotalTax12")
        End Set
    End Property
    
    Public Property subTotalTax123() As AttributeType
        Get
            Return Me.subTotalTax123Field
        End Get
        Set
            Me.subTotalTax123Field = value
            Me.RaisePropertyChanged("subTotalTax123")
        End Set
    End Property
    
    Public Property tax5() As AttributeType
        Get
            Return Me.tax5Field
        End Get
        Set
            Me.tax5Field = value
            Me.RaisePropertyChanged("tax5")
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
    
    Public Property discountAmt() As AttributeType
        Get
            Return Me.discountAmtField
        End Get
        Set
            Me.discountAmtField = value
            Me.RaisePropertyChanged("discountAmt")
        End Set
    End Property
    
    Public Property binLocation() As AttributeType
        Get
            Return Me.binLocationField
        End Get
        Set
            Me.binLocationField = value
            Me.RaisePropertyChanged("binLocation")
        End Set
    End Property
    
    ''' <summary>
    ''' The amount properties (tax1Amt, tax2Amt, taxRebateAmt, shipAmt, markupAmt) carry values
    ''' only; this class does no arithmetic on them and does not reject missing or inconsistent
    ''' amounts.
    ''' </summary>
    Public Property tax1Amt() As AttributeType
        Get
            Return Me.tax1AmtField
        End Get
        Set
            Me.tax1AmtField = value
            Me.RaisePropertyChanged("tax1Amt")
        End Set
    End Property
    
    Public Property tax2Amt() As AttributeType
        Get
            Return Me.tax2AmtField
        End Get
        Set
            Me.tax2AmtField = value
            Me.RaisePropertyChanged("tax2Amt")
        End Set
    End Property
    
    Public Property taxRebateAmt() As AttributeType
        Get
            Return Me.taxRebateAmtField
        End Get
        Set
            Me.taxRebateAmtField = value
            Me.RaisePropertyChanged("taxRebateAmt")
        End Set
    End Property
    
    Public Property shipAmt() As AttributeType
        Get
            Return Me.shipAmtField
        End Get
        Set
            Me.shipAmtField = value
            Me.RaisePropertyChanged("shipAmt")
        End Set
    End Property
    
    Public Property markupAmt() As AttributeType
        Get
            Return Me.markupAmtField
        End Get
        Set
            Me.markupAmtField = value
            Me.RaisePropertyChanged("markupAmt")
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
    
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    Public Property component() As AttributeType
        Get
            Return Me.componentField
        End Get
        Set
            Me.componentField = value
            Me.RaisePropertyChanged("component")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attach here; a handler added before deserialization fills the object sees one
    ''' event per property the serializer assigns, because XmlSerializer sets the public properties,
    ''' which run these setters.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Central notifier called by every setter in this class; RaiseEvent does nothing when no
    ''' handler is attached, so setting properties on an unobserved instance costs only the
    ''' assignment.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always this instance, so a handler shared by several records can tell them
        ' apart by the sender argument.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the child record lists of an AeIPoePType record: one array of AeIPoePAcctType and one of
''' AeIPoePFundType, each serialized as a wrapper element that contains one item element per array
''' entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Arrays rather than lists, so adding a record means building a new array and assigning it
    ''' through the property; changing an element in place raises no PropertyChanged event.
    ''' </summary>
    Private aeIPoePAcctListField() As AeIPoePAcctType
    
    Private aeIPoePFundListField() As AeIPoePFundType
    
    ''' <summary>
    ''' Each entry is written as an aeIPoePAcct element inside the aeIPoePAcctList wrapper;
    ''' IsNullable:=false means a Nothing entry produces no element, so a three-entry array with one
    ''' Nothing yields two aeIPoePAcct elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePAcct", IsNullable:=false)>  _
    Public Property aeIPoePAcctList() As AeIPoePAcctType()
        Get
            Return Me.aeIPoePAcctListField
        End Get
        Set
            ' The array reference is stored as given, with no copy, so later changes the caller
            ' makes to the same array object show up here without any event.
            Me.aeIPoePAcctListField = value
            Me.RaisePropertyChanged("aeIPoePAcctList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule as the account list: entries go out as aeIPoePFund elements, and Nothing entries
    ''' are skipped rather than written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePFund", IsNullable:=false)>  _
    Public Property aeIPoePFundList() As AeIPoePFundType()
        Get
            Return Me.aeIPoePFundListField
        End Get
        Set
            ' Replacing the whole array is the only change that notifies listeners; the event
            ' reports the list property name, not which entries differ.
            Me.aeIPoePFundListField = value
            Me.RaisePropertyChanged("aeIPoePFundList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One fund record pairing its attribute values with a details part; this type has no AnonymousType
''' flag, so it maps to a named schema type that arrays such as aeIPoePFundList can refer to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing; if the incoming XML has no attributes element the record keeps Nothing
    ''' here, so callers must check before reading its fields.
    ''' </summary>
    Private attributesField As AeIPoePFundTypeAttributes
    
    Private detailsField As AeIPoePFundTypeDetails
    
    ''' <summary>
    ''' Order:=0 and Order:=1 fix the element sequence to attributes first, then details.
    ''' XmlSerializer requires that if any member in a class uses Order, all of its serialized
    ''' members do, so a new property here needs its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoePFundTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' details comes second in the XML; giving it an Order below attributes would swap the element
    ''' sequence the service sees.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoePFundTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notifier pattern as the other classes; each class declares its own event and helper
    ''' rather than sharing a base class, so a change to notification behavior has to be repeated in
    ''' each one.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Field values for one fund record of an AeIPoeP purchase order; like the other attributes classes
''' it is anonymous in the schema and nested inside AeIPoePFundType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePFundTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' poCode, poItem and seq repeat names from AeIPoePTypeAttributes; nothing here links the two
    ''' objects, so matching values between a fund record and its parent line is left to whoever
    ''' fills them.
    ''' </summary>
    Private poCodeField As AttributeType
    
    Private poItemField As AttributeType
    
    Private seqField As AttributeType
    
    Private fundingSourceField As AttributeType
    
    Private encumbranceAmtField As AttributeType
    
    ''' <summary>
    ''' sequence, refSequence, seqNo and seq are four separate properties with separate event names;
    ''' setting one never changes or checks another.
    ''' </summary>
    Private sequenceField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Setters in this class follow the store-then-notify order; a listener that reads the property
    ''' inside its handler therefore sees the new value.
    ''' </summary>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    Public Property poItem() As AttributeType
        Get
            Return Me.poItemField
        End Get
        Set
            Me.poItemField = value
            Me.RaisePropertyChanged("poItem")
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
    
    Public Property fundingSource() As AttributeType
        Get
            Return Me.fundingSourceField
        End Get
        Set
            Me.fundingSourceField = value
            Me.RaisePropertyChanged("fundingSource")
        End Set
    End Property
    
    ''' <summary>
    ''' encumbranceAmt is held as an AttributeType like every other field, so no numeric range or
    ''' sign check happens when it is set or serialized.
    ''' </summary>
    Public Property encumbranceAmt() As AttributeType
        Get
            Return Me.encumbranceAmtField
        End Get
        Set
            Me.encumbranceAmtField = value
            Me.RaisePropertyChanged("encumbranceAmt")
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
    
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
        End Set
    End Property
    
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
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

''' <summary>
''' Declares no data members, so it serializes as an empty details element; when reading,
''' XmlSerializer ignores child elements that match no member by default instead of failing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePFundTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The event exists to satisfy INotifyPropertyChanged; with no properties declared here, no
    ''' setter in this class raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One account record of an AeIPoeE document, built like AeIPoePFundType: an attributes object and
''' a details object written in fixed order. It is a named schema type, so collections elsewhere can
''' hold it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeEAcctType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds AeIPoeEAcctTypeAttributes; the reference is stored as assigned, so one attributes
    ''' object shared by two records changes for both.
    ''' </summary>
    Private attributesField As AeIPoeEAcctTypeAttributes
    
    Private detailsField As AeIPoeEAcctTypeDetails
    
    ''' <summary>
    ''' Order:=0 keeps attributes ahead of details in the XML, matching the sequence used by the
    ''' other paired record types in this file.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoeEAcctTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' details is always written second; since AeIPoeEAcctTypeDetails has no members, a non-Nothing
    ''' value produces an empty element and Nothing produces none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoeEAcctTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notifier as the rest of the file; replacing attributes or details raises one event,
    ''' while changes made inside those child objects raise events only on the child.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Field values for one account record of an AeIPoeE document; anonymous in the schema and nested
''' inside AeIPoeEAcctType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeEAcctTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' poCode, fundingCode and subCode are separate values; nothing in this class checks that they
    ''' belong together, so callers fill them as a set.
    ''' </summary>
    Private poCodeField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' encumbranceAmt here and in AeIPoePFundTypeAttributes are unrelated properties on different
    ''' classes; changing one never affects the other.
    ''' </summary>
    Private encumbranceAmtField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' As in the other attributes classes, each setter stores first and then raises the event named
    ''' after itself, with no equality check and no validation of value.
    ''' </summary>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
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
    
    Public Property encumbranceAmt() As AttributeType
        Get
            Return Me.encumbranceAmtField
        End Get
        Set
            Me.encumbranceAmtField = value
            Me.RaisePropertyChanged("encumbranceAmt")
        End Set
    End Property
    
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
        End Set
    End Property
    
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk are plain stored values; setting other properties does not update
    ''' them, so a caller that wants them current assigns them itself.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty details part for AeIPoeEAcctType; it carries no fields, so anything inside the incoming
''' details element is ignored on read and nothing is written on send.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeEAcctTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Present to meet the same notification pattern as the other classes; no member of this class
    ''' calls it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One fund record of an AeIPoeE document, again an attributes object plus a details object; it is
''' a named schema type like AeIPoeEAcctType, so arrays of it can refer to it by type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeEFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds AeIPoeEFundTypeAttributes; left as Nothing when the incoming record lacks an
    ''' attributes element.
    ''' </summary>
    Private attributesField As AeIPoeEFundTypeAttributes
    
    Private detailsField As AeIPoeEFundTypeDetails
    
    ''' <summary>
    ''' Order:=0 keeps attributes first; every serialized member of this class carries an Order, as
    ''' XmlSerializer requires once one does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoeEFundTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 puts details after attributes; if the order values are changed, the element
    ''' sequence the service receives changes with them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoeEFundTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged for this record only; listeners on the attributes or details objects
    ''' receive their own events, which do not reach this object's handlers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
