' Declares the XML data classes and the client for one SOAP operation,
' findWorkOrderDocumentDTOByDocument, called over System.ServiceModel. The data classes keep
' AttributeType values in private fields behind public properties, and every setter stores the
' value and then raises PropertyChanged with the property's own name. A caller hands the client a
' findWorkOrderDocumentDTOByDocument query object. The client wraps it in an unwrapped request
' message and sends it through the ClientBase channel, then reads the aePProEList array of
' AePProEType from the response message. The only state is each instance's own fields. A client
' must be built with an endpoint, from configuration or from a binding and address, before any
' call.
Option Strict On
Option Explicit On



''' <summary>
''' Property bag for one aePProE record: a proposal slot, sixty numbered custom slots and two
''' edit-audit slots. AnonymousType:=true makes the serializer map this class to an inline complex
''' type nested under its parent's element, not to a named schema type. No property sets an element
''' Order or ElementName, so each XML element name is the property name exactly as spelled, and the
''' match is case-sensitive.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for proposal. It stays Nothing until a caller or the deserializer sets it.
    ''' While it is Nothing, XmlSerializer writes no proposal element, because the member is not
    ''' marked IsNullable.
    ''' </summary>
    Private proposalField As AttributeType
    
    ''' <summary>
    ''' custom001Field through custom060Field are sixty independent slots with the same shape.
    ''' Nothing in this class gives any number a meaning, checks a value or links one slot to
    ''' another. Each slot holds whatever AttributeType was last assigned.
    ''' </summary>
    Private custom001Field As AttributeType
    
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    Private custom060Field As AttributeType
    
    ''' <summary>
    ''' editDateField and editClerkField hold AttributeType values like every other slot. No date or
    ''' text conversion happens in this class, so any parsing is up to the code that reads
    ''' AttributeType.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every property in this class follows this pattern: the getter returns the field and the
    ''' setter stores the value and raises the change event. The setter has no equality check, so
    ''' assigning the value the property already holds still raises PropertyChanged.
    ''' </summary>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads proposal
            ' back sees the new value. If the two steps were swapped, listeners would read the
            ' stale value.
            Me.proposalField = value
            ' The string passed must match the property name exactly. Bindings compare it to the
            ' name, so renaming the property without changing this literal would stop bound views
            ' from refreshing.
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    ''' <summary>
    ''' First of the sixty numbered properties. Its XML element is named custom001. When
    ''' XmlSerializer reads a document it builds a fresh instance and calls this setter, so the
    ''' event fires while no handler is attached yet.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            ' Store first, then notify, the same order as in proposal.
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    ''' <summary>
    ''' The custom slots from 001 to 060 differ only in their field and in the name literal. When
    ''' copying the pattern, change both, or one property would write to or announce another's slot.
    ''' </summary>
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    ''' <summary>
    ''' Last numbered slot. No element is read for custom061 or higher: the serializer has no member
    ''' for such a name and skips it.
    ''' </summary>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    ''' <summary>
    ''' Edit date for the record. It is kept as AttributeType, the same as the other slots, so the
    ''' setter does no date validation.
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
    
    ''' <summary>
    ''' Edit clerk for the record. Its setter raises PropertyChanged("editClerk") after storing,
    ''' like every other setter here.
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
    ''' Implements INotifyPropertyChanged.PropertyChanged directly, so binding frameworks that look
    ''' for the interface find this event. There is one event per instance, shared by all
    ''' sixty-three properties, and handlers tell them apart by PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Central raise helper called from every setter. It is Protected so that a subclass can
    ''' announce changes in the same way. In VB, RaiseEvent does nothing when no handler is
    ''' attached, so no null check is needed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each call builds new PropertyChangedEventArgs carrying the name, with this instance as
        ' the sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous nested type with no fields or properties. Writing an instance produces an empty
''' element. On reading, XmlSerializer creates the instance and skips any child elements it finds,
''' because it has no member to map them to.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same INotifyPropertyChanged event as the other data classes. This class has no setters of
    ''' its own that raise it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same raise helper as the other data classes: it sends this instance and the given name to
    ''' any attached handlers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named (non-anonymous) type that pairs an offset's attributes block with its details block.
''' Unlike the other classes here, its elements carry an explicit Order, so their sequence on the
''' wire is fixed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProOffsetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the nested attributes object. Assigning a new object replaces the reference.
    ''' PropertyChanged then reports "attributes", not the inner property names.
    ''' </summary>
    Private attributesField As AePProOffsetTypeAttributes
    
    ''' <summary>
    ''' Holds the empty details object, or Nothing when the element is absent.
    ''' </summary>
    Private detailsField As AePProOffsetTypeDetails
    
    ''' <summary>
    ''' Order:=0 puts attributes first. Once one member of a type sets Order, XmlSerializer requires
    ''' every element member of that type to set one. A new element property added here without an
    ''' Order would make serialization of this type fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePProOffsetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Raised only when the whole attributes object is replaced. Changes to properties
            ' inside it are raised on that object's own event, not on this one.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 writes details after attributes. On reading, the two elements are expected in this
    ''' sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePProOffsetTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Change event for the attributes and details properties of this class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raise helper shared by both setters of this class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous property bag for one offset row: proposal, offset funding and sub codes, sequence,
''' sub-ledger, start and end dates, locked distribution and edit-audit slots. All ten are
''' AttributeType, and none sets an Order or ElementName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Proposal slot for the offset row, with the same serializer handling as proposal in
    ''' AePProEUdfTypeAttributes.
    ''' </summary>
    Private proposalField As AttributeType
    
    ''' <summary>
    ''' The element name comes from the property spelling, offsetfundingCode with a lowercase f.
    ''' Changing the case of the property changes the wire name, and incoming data would then no
    ''' longer bind to it.
    ''' </summary>
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    ''' <summary>
    ''' seq is stored as AttributeType, so no numeric ordering or range is enforced here.
    ''' </summary>
    Private seqField As AttributeType
    
    Private subLedgerField As AttributeType
    
    ''' <summary>
    ''' startDate and endDate are independent slots. Nothing in this class checks that the start
    ''' comes before the end.
    ''' </summary>
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    ''' <summary>
    ''' lockedDist is AttributeType like the rest. No Boolean conversion happens here.
    ''' </summary>
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Getter and setter follow the class-wide pattern: store, then raise with the literal name.
    ''' </summary>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    ''' <summary>
    ''' A PropertyChanged event for this property carries "offsetfundingCode" with the same
    ''' lowercase f as the property.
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
    
    ''' <summary>
    ''' The setter raises PropertyChanged("seq") on every assignment, including assignments of the
    ''' same object.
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
    ''' Raises "startDate". A handler that checks the range against endDate has to read both
    ''' properties itself.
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
    ''' Edit date slot of the offset row, stored without conversion.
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
    
    ''' <summary>
    ''' Edit clerk slot of the offset row.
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
    ''' One event per instance shared by all ten properties. Handlers tell them apart by
    ''' PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raise helper called after each field assignment in this class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty anonymous details type. It serializes as an empty element, and the serializer skips any
''' child elements it reads into it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Change event kept for the INotifyPropertyChanged contract. This class has no properties that
    ''' raise it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same raise helper as in the other data classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the operation. IsWrapped:=false means the SOAP body holds the single body
''' member directly, with no operation wrapper element around it. The member's name and namespace
''' therefore decide the element the service receives.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findWorkOrderDocumentDTOByDocumentRequest
    
    ''' <summary>
    ''' The only body part, at Order 0. Its field name becomes the body element name, so renaming
    ''' this field changes what is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findWorkOrderDocumentDTOByDocument As findWorkOrderDocumentDTOByDocument
    
    ''' <summary>
    ''' Parameterless constructor, which the message framework uses to create instances. It leaves
    ''' the body member Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that stores the caller's query object by reference.
    ''' </summary>
    Public Sub New(ByVal findWorkOrderDocumentDTOByDocument As findWorkOrderDocumentDTOByDocument)
        MyBase.New
        Me.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument
    End Sub
End Class

''' <summary>
''' Response message, also unwrapped, so the array wrapper element sits directly in the SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findWorkOrderDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' The array reads from and writes to an aePProEList element whose children are each named
    ''' aePProE. With IsNullable:=false, entries are plain elements with no nil marker. For example,
    ''' a body with an aePProEList element holding two aePProE children gives an array of length 2.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    <System.Xml.Serialization.XmlArrayItemAttribute("aePProE", IsNullable:=false)>  _
    Public aePProEList() As AePProEType
    
    ''' <summary>
    ''' Parameterless constructor for the framework. It leaves aePProEList Nothing, and that is what
    ''' remains when the response has no aePProEList element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference as is.
    ''' </summary>
    Public Sub New(ByVal aePProEList() As AePProEType)
        MyBase.New
        Me.aePProEList = aePProEList
    End Sub
End Class

''' <summary>
''' Client proxy for the operation. It inherits ClientBase for channel and endpoint handling and
''' implements the contract interface itself. Each public method routes through the interface so
''' that the request reaches the Channel.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findWorkOrderDocumentDTOByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentPortType)
    Implements OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentPortType
    
    ''' <summary>
    ''' Uses the client endpoint in configuration for this contract. ClientBase requires that
    ''' exactly one such endpoint exists when no name is given.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configured endpoint with this name, which must exist in configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviors from the named configuration but replaces its address with the
    ''' given string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string form, with the address given as an EndpointAddress object.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client from code alone, with no configuration entry needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract's synchronous method under a long, hidden name, so
    ''' IntelliSense shows the simpler overload instead. It forwards the message-contract request to
    ''' the Channel, which ClientBase creates when the property is first used.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findWorkOrderDocumentDTOByDocumentPortType_findWorkOrderDocumentDTOByDocument(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse Implements OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentPortType.findWorkOrderDocumentDTOByDocument
        Return MyBase.Channel.findWorkOrderDocumentDTOByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that takes the bare query object and returns the array directly. It
    ''' hides the request and response wrappers from callers.
    ''' </summary>
    Public Function findWorkOrderDocumentDTOByDocument(ByVal findWorkOrderDocumentDTOByDocument1 As findWorkOrderDocumentDTOByDocument) As AePProEType()
        ' Each call builds a fresh request, so no request state is shared between calls.
        Dim inValue As findWorkOrderDocumentDTOByDocumentRequest = New findWorkOrderDocumentDTOByDocumentRequest()
        inValue.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument1
        ' The cast to the contract interface is needed because the implementing method has a
        ' different public name. Calling through the interface reaches the method that sends on
        ' the Channel.
        Dim retVal As findWorkOrderDocumentDTOByDocumentResponse = CType(Me,OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentPortType).findWorkOrderDocumentDTOByDocument(inValue)
        ' Returns the array as received. If the response had no aePProEList element this is
        ' Nothing, so callers should check before iterating.
        Return retVal.aePProEList
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation. It hands the request to the Channel
    ''' and returns its Task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findWorkOrderDocumentDTOByDocumentPortType_findWorkOrderDocumentDTOByDocumentAsync(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse) Implements OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentPortType.findWorkOrderDocumentDTOByDocumentAsync
        ' Returns the Channel's Task unchanged, so any fault or error from the call shows up when
        ' the task is awaited, not here.
        Return MyBase.Channel.findWorkOrderDocumentDTOByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Async convenience overload. Unlike the synchronous one, it returns a Task of the whole
    ''' response message, so callers read aePProEList from the result themselves.
    ''' </summary>
    Public Function findWorkOrderDocumentDTOByDocumentAsync(ByVal findWorkOrderDocumentDTOByDocument As findWorkOrderDocumentDTOByDocument) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
        Dim inValue As findWorkOrderDocumentDTOByDocumentRequest = New findWorkOrderDocumentDTOByDocumentRequest()
        ' Wraps the query object in a new request message, as the synchronous path does.
        inValue.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument
        ' Goes through the interface cast so the call reaches the explicitly implemented async
        ' method and so the Channel.
        Return CType(Me,OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentPortType).findWorkOrderDocumentDTOByDocumentAsync(inValue)
    End Function
End Class
