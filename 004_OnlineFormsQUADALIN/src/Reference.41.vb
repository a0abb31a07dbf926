' Holds the XML data shapes for the aeUmAssetDist rate, rate-H and offset records and the
' AeAAssetEClass record, so XmlSerializer can read and write them as elements in the service's
' namespace. AeUmAssetDistTypeDetails holds two arrays of record wrappers. Each wrapper pairs an
' attributes object, written first, with a details object, written second. Each attribute class
' holds one AttributeType per column. Every property setter here stores the new value and then
' raises PropertyChanged, so a bound view sees the value already in place. No member validates or
' converts data; instances carry only what the serializer or caller assigns.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' AnonymousType true maps this class to a complex type declared inline under its parent element
''' rather than a named schema type. The class name therefore never appears in the XML; only the
''' parent property's element name does. DebuggerStepThrough makes the debugger step over these
''' trivial accessors, and DesignerCategory("code") keeps the file opening in the code view.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the array reference exactly as assigned, with no copy. It stays Nothing until a caller
    ''' sets it or the serializer finds the wrapper element. An empty wrapper element yields an
    ''' empty array instead.
    ''' </summary>
    Private aeUmAssetDistRateListField() As AeUmAssetDistRateType
    
    Private aeUmAssetDistRateHListField() As AeUmAssetDistRateHType
    
    ''' <summary>
    ''' The array is written as a wrapper element named aeUmAssetDistRateList with one
    ''' aeUmAssetDistRate child per entry. For example, two entries produce one wrapper holding two
    ''' aeUmAssetDistRate elements. IsNullable false means a Nothing entry gets no xsi:nil
    ''' placeholder.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDistRate", IsNullable:=false)>  _
    Public Property aeUmAssetDistRateList() As AeUmAssetDistRateType()
        Get
            ' Returns the stored array itself. Replacing or editing one of its elements raises no
            ' PropertyChanged, because only assigning a whole new array goes through the setter.
            Return Me.aeUmAssetDistRateListField
        End Get
        Set
            Me.aeUmAssetDistRateListField = value
            ' The event fires after the field is updated and fires on every assignment, even when
            ' the same array reference is assigned again. The string must match the property name
            ' exactly, or listeners filtering by name will miss the change.
            Me.RaisePropertyChanged("aeUmAssetDistRateList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper scheme as the rate list. Here the wrapper is aeUmAssetDistRateHList and each
    ''' entry is written as an aeUmAssetDistRateH child element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUmAssetDistRateH", IsNullable:=false)>  _
    Public Property aeUmAssetDistRateHList() As AeUmAssetDistRateHType()
        Get
            Return Me.aeUmAssetDistRateHListField
        End Get
        Set
            Me.aeUmAssetDistRateHListField = value
            ' Raised on every set, including a reassignment of the same reference. Two consecutive
            ' sets therefore produce two notifications.
            Me.RaisePropertyChanged("aeUmAssetDistRateHList")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event instead of sharing a base class. With no subscribers
    ''' attached, RaiseEvent does nothing, so setters are harmless when nothing is bound.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can announce changes under its own property names. Passing an
    ''' empty or misspelled name still raises the event, but name-based listeners will not match it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the anonymous attributes and details classes, this record type has its own named schema
''' type, which is why the array properties above can declare it as their item type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned or deserialized. When it is Nothing, the attributes element is left
    ''' out of the output.
    ''' </summary>
    Private attributesField As AeUmAssetDistRateTypeAttributes
    
    Private detailsField As AeUmAssetDistRateTypeDetails
    
    ''' <summary>
    ''' Order fixes the attributes element before the details element in the output. Once any
    ''' serialized member of a class sets Order, XmlSerializer requires all of them to set it. A new
    ''' property added here without an Order would make the serializer throw when it builds this
    ''' type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmAssetDistRateTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes. A new member would need the next free order number,
    ''' such as 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUmAssetDistRateTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Notifies after storing, so a handler reading details sees the new object. The event
            ' does not fire for changes made inside that object.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries the record's columns as separate AttributeType members. Each one is written as a child
''' element named after its property, in the service's namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like every field in this class, it defaults to Nothing. A Nothing member is omitted from the
    ''' serialized element instead of being written empty.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private invoiceClassField As AttributeType
    
    Private sortOrderField As AttributeType
    
    Private uomField As AttributeType
    
    Private ratePercentField As AttributeType
    
    Private amountField As AttributeType
    
    Private activeField As AttributeType
    
    Private utilityTypeField As AttributeType
    
    Private rateTypeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Each property in this class follows one pattern: the getter returns the stored AttributeType
    ''' object, and the setter replaces it and then raises PropertyChanged with the matching literal
    ''' name. Renaming a property therefore means updating that string too.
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
    
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    Public Property invoiceClass() As AttributeType
        Get
            Return Me.invoiceClassField
        End Get
        Set
            Me.invoiceClassField = value
            Me.RaisePropertyChanged("invoiceClass")
        End Set
    End Property
    
    Public Property sortOrder() As AttributeType
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("sortOrder")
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
    
    ''' <summary>
    ''' Stored as an AttributeType like every other column. No numeric range or percentage check is
    ''' applied when it is assigned.
    ''' </summary>
    Public Property ratePercent() As AttributeType
        Get
            Return Me.ratePercentField
        End Get
        Set
            Me.ratePercentField = value
            Me.RaisePropertyChanged("ratePercent")
        End Set
    End Property
    
    Public Property amount() As AttributeType
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            Me.RaisePropertyChanged("amount")
        End Set
    End Property
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property utilityType() As AttributeType
        Get
            Return Me.utilityTypeField
        End Get
        Set
            Me.utilityTypeField = value
            Me.RaisePropertyChanged("utilityType")
        End Set
    End Property
    
    Public Property rateType() As AttributeType
        Get
            Return Me.rateTypeField
        End Get
        Set
            Me.rateTypeField = value
            Me.RaisePropertyChanged("rateType")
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
    
    ''' <summary>
    ''' Passes through unchanged in both directions. Nothing here stamps or updates it when another
    ''' property changes.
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
    ''' Handlers see one notification per property assignment. Setting all fourteen columns in turn
    ''' raises fourteen events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, so it serializes as an empty details element. Any child content in an
''' incoming details element has no member to land in and is not kept on the object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Never called within this class, since it has no setters. It remains available to derived
        ' classes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same wrapper layout as AeUmAssetDistRateType, with attributes at Order 0 and details at Order 1.
''' The difference is that it points at the rate-H attribute and details classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateHType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeUmAssetDistRateHTypeAttributes
    
    Private detailsField As AeUmAssetDistRateHTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmAssetDistRateHTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUmAssetDistRateHTypeDetails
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
''' Holds the same columns as AeUmAssetDistRateTypeAttributes plus subSeq, placed after lineSeq. A
''' value copied between the two classes has no counterpart for subSeq in the non-H class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateHTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private subSeqField As AttributeType
    
    Private invoiceClassField As AttributeType
    
    Private sortOrderField As AttributeType
    
    Private uomField As AttributeType
    
    Private ratePercentField As AttributeType
    
    Private amountField As AttributeType
    
    Private activeField As AttributeType
    
    Private utilityTypeField As AttributeType
    
    Private rateTypeField As AttributeType
    
    Private descriptionField As AttributeType
    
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
    
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    ''' <summary>
    ''' The only column not shared with the plain rate attributes. It is written as a subSeq element
    ''' and stays Nothing, and is left out of the output, if never set.
    ''' </summary>
    Public Property subSeq() As AttributeType
        Get
            Return Me.subSeqField
        End Get
        Set
            Me.subSeqField = value
            Me.RaisePropertyChanged("subSeq")
        End Set
    End Property
    
    Public Property invoiceClass() As AttributeType
        Get
            Return Me.invoiceClassField
        End Get
        Set
            Me.invoiceClassField = value
            Me.RaisePropertyChanged("invoiceClass")
        End Set
    End Property
    
    Public Property sortOrder() As AttributeType
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("sortOrder")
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
    
    Public Property ratePercent() As AttributeType
        Get
            Return Me.ratePercentField
        End Get
        Set
            Me.ratePercentField = value
            Me.RaisePropertyChanged("ratePercent")
        End Set
    End Property
    
    Public Property amount() As AttributeType
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            Me.RaisePropertyChanged("amount")
        End Set
    End Property
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property utilityType() As AttributeType
        Get
            Return Me.utilityTypeField
        End Get
        Set
            Me.utilityTypeField = value
            Me.RaisePropertyChanged("utilityType")
        End Set
    End Property
    
    Public Property rateType() As AttributeType
        Get
            Return Me.rateTypeField
        End Get
        Set
            Me.rateTypeField = value
            Me.RaisePropertyChanged("rateType")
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
''' Like the rate details class, it declares no members, so its element always serializes empty and
''' incoming child content is not retained.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateHTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps an offset record in the same two-part shape as the rate types. Its named schema type lets
''' other schema elements refer to it directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistOffsetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeUmAssetDistOffsetTypeAttributes
    
    Private detailsField As AeUmAssetDistOffsetTypeDetails
    
    ''' <summary>
    ''' Order 0 again puts attributes first. Its sibling details carries Order 1, keeping both
    ''' members under the all-or-none Order rule.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmAssetDistOffsetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUmAssetDistOffsetTypeDetails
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
''' The offset columns differ from the rate columns: they share assetTag, seq, utilityType, editDate
''' and editClerk but carry their own code, date range and lockedDist members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private utilityTypeField As AttributeType
    
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    Private startDateField As AttributeType
    
    Private expireDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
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
    
    Public Property utilityType() As AttributeType
        Get
            Return Me.utilityTypeField
        End Get
        Set
            Me.utilityTypeField = value
            Me.RaisePropertyChanged("utilityType")
        End Set
    End Property
    
    ''' <summary>
    ''' The lowercase f in offsetfundingCode is part of the element name the serializer reads and
    ''' writes. Changing the property's case would change the XML name and stop matching incoming
    ''' documents.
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
    
    Public Property offsetsubCode() As AttributeType
        Get
            Return Me.offsetsubCodeField
        End Get
        Set
            Me.offsetsubCodeField = value
            Me.RaisePropertyChanged("offsetsubCode")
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
    ''' Held independently of startDate. Nothing here checks that the two dates are in order or that
    ''' either is present.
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
''' Declares no members, so an offset details element is always written empty and loses any incoming
''' child content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has the same attributes-then-details wrapper shape as the other record types, with its own
''' AeAAssetEClass attribute and details classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeAAssetEClassType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeAAssetEClassTypeAttributes
    
    Private detailsField As AeAAssetEClassTypeDetails
    
    ''' <summary>
    ''' As with the other wrappers, Order 0 makes attributes the first child element, ahead of
    ''' details at Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetEClassTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetEClassTypeDetails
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
    ''' Shared notification helper for this wrapper. Both setters call it only after storing the new
    ''' value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
