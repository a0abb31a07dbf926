
''' <summary>
''' Defines the XML data classes and the WCF client for a service call that looks up aePReqE records
''' by document, together with the body type for an aeCInvD update. The data classes keep each value
''' in a private field behind a property. Each setter stores the value and then calls
''' RaisePropertyChanged, so code bound through INotifyPropertyChanged hears of every assignment,
''' including those XmlSerializer makes while reading. findAePReqEByDocumentRequest and
''' findAePReqEByDocumentResponse each carry one unwrapped body member. The client builds a request
''' around the caller's argument, sends it over its channel and passes back either the array or the
''' whole response. Nothing in these classes validates or converts the values they hold.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every value here is an AttributeType, including the edit date and clerk. Read them
    ''' through that type, not as plain strings or dates.
    ''' </summary>
    Private docNoField As AttributeType
    
    ''' <summary>
    ''' custom001Field through custom060Field are sixty slots of one shape, each backing the
    ''' property with the same number. No constructor in this class fills them, so each keeps its
    ''' field default until set. The numbering carries no meaning the code can check: a value put in
    ''' custom007 is only ever read back from custom007.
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
    ''' editDateField and editClerkField come after the sixty slots. No member in this class carries
    ''' an Order, so the serializer takes element order from the members as it finds them. Keep this
    ''' sequence when editing, or the element order on the wire may shift.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' XmlSerializer fills this element on read by calling the public setter, so deserializing an
    ''' instance raises PropertyChanged once for each element it finds. When no handler is attached
    ''' yet, as right after construction, those raises do nothing.
    ''' </summary>
    Public Property docNo() As AttributeType
        Get
            Return Me.docNoField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads docNo back
            ' sees the new value. Swapping the two lines would let handlers see the old value
            ' while being told it changed.
            Me.docNoField = value
            ' Renaming the property does not update this literal, because nothing ties the two
            ' together at compile time. Both must be changed together.
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
    ''' <summary>
    ''' Each numbered property repeats the docNo pattern. Its XML element name is taken from the
    ''' property name, so custom001 is read from and written to an element called custom001, and
    ''' renaming the property changes the wire name.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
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
    ''' custom060 is the last numbered slot. Adding another slot means adding a new field and a
    ''' property whose setter passes its own exact name. It also needs a place in the member
    ''' sequence, which sets its position in the element order.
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
    ''' editDate and editClerk are plain stored values. Nothing here updates them when another
    ''' property changes, so they change only when a caller or the serializer assigns them.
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
    ''' Implements ties this event to the interface member, so code holding the object only as
    ''' INotifyPropertyChanged subscribes to the same event the setters raise. The instance holds
    ''' its handlers, which keeps their targets reachable while it lives.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The name passed must equal the property name exactly, or bound controls will not
    ''' refresh. The setters raise the event even when the new value equals the old one.
    ''' RaiseEvent does nothing when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is made on every call. Handlers run one after another on
        ' the thread that ran the setter, before the setter returns. An exception from a handler
        ' reaches the setter's caller after the field has already been changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, only change notification, so XmlSerializer writes it as an empty element.
''' When reading, it skips any child content the service sent instead of keeping it, so a round trip
''' through this class drops that content. Like the class above, the type is anonymous in the
''' schema, defined inline under its element rather than by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Protected, so a subclass can raise the event for any name it passes. The name is not
        ' checked against the class's members.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs one AePReqOffsetTypeAttributes with one AePReqOffsetTypeDetails. Its XmlType is not marked
''' anonymous, unlike its two parts, so it maps to a named type in the schema that other elements
''' can refer to. Both members start as Nothing, and XmlSerializer leaves out an element whose
''' member is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqOffsetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The setter stores the caller's object itself, not a copy, so later edits made through that
    ''' object appear here too. Those edits raise PropertyChanged on the attributes object, not on
    ''' this one. A listener on this instance only hears when the whole object is replaced.
    ''' </summary>
    Private attributesField As AePReqOffsetTypeAttributes
    
    ''' <summary>
    ''' When set, details goes out as an empty element, because AePReqOffsetTypeDetails has no data
    ''' members. When left as Nothing, the element is omitted.
    ''' </summary>
    Private detailsField As AePReqOffsetTypeDetails
    
    ''' <summary>
    ''' Order fixes attributes before details in the XML. XmlSerializer needs Order on every
    ''' element member of a type once any member uses it, so a new element member must be given
    ''' the next number.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePReqOffsetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Must stay after attributes; the service schema expects this sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePReqOffsetTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Storing a new details object leaves attributes as it was, since the two members are
            ' set and notified separately.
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
''' Holds the nine values of one offset record, each an AttributeType behind the store-then-notify
''' property used throughout. No member carries an Order. No code here relates one value to another
''' or checks that any value is present, so whatever rules apply are left to callers or the service.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' docNo here is a separate field from docNo in AePReqEUdfTypeAttributes. Setting one leaves
    ''' the other as it was, so a caller building both must set each.
    ''' </summary>
    Private docNoField As AttributeType
    
    ''' <summary>
    ''' The element names come from the property names, lower-case f and s included.
    ''' offsetfundingCode and offsetsubCode must keep their exact spelling and case for the XML to
    ''' match.
    ''' </summary>
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    ''' <summary>
    ''' The sequence value is an AttributeType like the rest, not a number. Any ordering by it
    ''' is up to the caller.
    ''' </summary>
    Private seqField As AttributeType
    
    Private subLedgerField As AttributeType
    
    ''' <summary>
    ''' startDate and endDate are stored independently and nothing compares them, so an end before a
    ''' start is held and sent as given.
    ''' </summary>
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property docNo() As AttributeType
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = value
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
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
    ''' Setting startDate and then endDate raises two separate notifications. A handler that reads
    ''' both on the first one sees the new start with the old end.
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
''' Same shape as AePReqEUdfTypeDetails: an anonymous type with no data members, written as an empty
''' element, whose child content is skipped on read rather than kept. It is the type of the details
''' member of AePReqOffsetType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the lookup. IsWrapped False tells WCF to put the body member straight into
''' the SOAP body with no wrapper element, so the body's top element is findAePReqEByDocument
''' itself. The member is a public field rather than a property, so assigning it raises no
''' notification. EditorBrowsable Advanced keeps the type out of default IntelliSense lists without
''' limiting its use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePReqEByDocumentRequest
    
    ''' <summary>
    ''' The namespace must match the service's schema, or the service will not recognise the
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePReqEByDocument As OnlineForms.MiviRa.findAePReqEByDocument
    
    ''' <summary>
    ''' WCF needs a parameterless constructor to create the message when reading. The body member
    ''' stays Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The argument is stored without a check, so Nothing is accepted and the request is built with
    ''' an empty body member.
    ''' </summary>
    Public Sub New(ByVal findAePReqEByDocument As OnlineForms.MiviRa.findAePReqEByDocument)
        MyBase.New
        ' Me. is required because the parameter has the same name as the field. Without it, the
        ' line would assign the parameter to itself and leave the field Nothing.
        Me.findAePReqEByDocument = findAePReqEByDocument
    End Sub
End Class

''' <summary>
''' Response message for the lookup, also unwrapped, so its one body member is the list element
''' placed directly in the SOAP body. The array items are aePReqE elements inside it, each mapped to
''' AePReqEType. The member is a plain field, so callers can replace or edit the array freely.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePReqEByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is written as an aePReqE child of the aePReqEList element. IsNullable
    ''' False means an entry that is Nothing is not written with xsi:nil.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePReqE", IsNullable:=false)>  _
    Public aePReqEList() As AePReqEType
    
    ''' <summary>
    ''' Used when WCF builds the response from the reply. aePReqEList starts as Nothing and is set
    ''' only by deserialization or by a caller.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array itself, so changes made afterwards to its entries show through
    ''' this response.
    ''' </summary>
    Public Sub New(ByVal aePReqEList() As AePReqEType)
        MyBase.New
        Me.aePReqEList = aePReqEList
    End Sub
End Class

''' <summary>
''' Each instance owns one channel to the service. Close it when done, or abort it if it has
''' faulted, so the connection is released.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePReqEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAePReqEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAePReqEByDocumentPortType
    
    ''' <summary>
    ''' Uses the only endpoint configured for this contract in the application configuration. It
    ''' fails if there are none or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the endpoint by its name in the configuration file. The name must match exactly.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' ClientBase looks up the named endpoint while constructing, so an unknown name throws
        ' here rather than on the first call.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The address given here replaces the one in the named endpoint configuration; the binding
    ''' still comes from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' The base class turns the string into an EndpointAddress, so a string that is not a valid
        ' absolute URI throws here.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Same as the string overload, but takes a ready EndpointAddress, which can carry an
        ' identity and headers as well as the URI.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client from code alone, with no configuration file lookup.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' The binding and the address scheme must agree. For example, an https address paired with
        ' a binding set up for plain http is rejected when the channel is created.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Hidden from IntelliSense because callers are meant to use the typed
    ''' findAePReqEByDocument overload below. This method exists to satisfy the port type
    ''' contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAePReqEByDocumentPortType_findAePReqEByDocument(ByVal request As OnlineForms.MiviRa.findAePReqEByDocumentRequest) As OnlineForms.MiviRa.findAePReqEByDocumentResponse Implements OnlineForms.MiviRa.findAePReqEByDocumentPortType.findAePReqEByDocument
        ' The channel is created by ClientBase on first use. After a fault the client cannot
        ' be reused and must be aborted and recreated.
        Return MyBase.Channel.findAePReqEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the argument in an unwrapped request message, calls the service and unwraps the
    ''' result. Any communication or SOAP fault from the channel reaches the caller as an
    ''' exception; nothing here catches it.
    ''' </summary>
    Public Function findAePReqEByDocument(ByVal findAePReqEByDocument1 As OnlineForms.MiviRa.findAePReqEByDocument) As OnlineForms.MiviRa.AePReqEType()
        ' A new request object is built on every call, so no message object is reused between
        ' calls on the same client.
        Dim inValue As OnlineForms.MiviRa.findAePReqEByDocumentRequest = New OnlineForms.MiviRa.findAePReqEByDocumentRequest()
        ' The caller's object goes into the message as is, without a copy, and is serialized
        ' during this call. Its contents at that moment are what the service receives.
        inValue.findAePReqEByDocument = findAePReqEByDocument1
        ' The cast to the port type is needed because the interface member is implemented
        ' under a different, non-public-facing name. Calling through the interface reaches
        ' that implementation, which in turn calls the channel.
        Dim retVal As OnlineForms.MiviRa.findAePReqEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAePReqEByDocumentPortType).findAePReqEByDocument(inValue)
        ' The caller gets the bare array, not the response object. The array holds only what
        ' the response body carried. Check it for Nothing as well as for zero length before
        ' indexing.
        Return retVal.aePReqEList
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the synchronous interface member, hidden the same way. It returns
    ''' the channel's task directly without awaiting it, so no continuation runs inside this method
    ''' and the caller decides where to await.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAePReqEByDocumentPortType_findAePReqEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAePReqEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAePReqEByDocumentResponse) Implements OnlineForms.MiviRa.findAePReqEByDocumentPortType.findAePReqEByDocumentAsync
        ' This is the same channel the synchronous path uses, so both kinds of call on one client
        ' share its connection and its fault state.
        Return MyBase.Channel.findAePReqEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous method, this returns the whole response message. After awaiting,
    ''' read aePReqEList from the result, and treat it with the same Nothing and empty checks.
    ''' </summary>
    Public Function findAePReqEByDocumentAsync(ByVal findAePReqEByDocument As OnlineForms.MiviRa.findAePReqEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAePReqEByDocumentResponse)
        ' Builds the request the same way as the synchronous method: one new message per call
        ' around the caller's object.
        Dim inValue As OnlineForms.MiviRa.findAePReqEByDocumentRequest = New OnlineForms.MiviRa.findAePReqEByDocumentRequest()
        inValue.findAePReqEByDocument = findAePReqEByDocument
        ' Calling through the interface reaches the Advanced implementation above. The response is
        ' not unwrapped here, so the array is read from the completed task's result.
        Return CType(Me,OnlineForms.MiviRa.findAePReqEByDocumentPortType).findAePReqEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body type for updating one AeCInvDType record. The record travels as a child element. facade
''' travels as an XML attribute of this element and is written only when facadeSpecified is True.
''' The type is anonymous in the schema, defined inline under its element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCInvD
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned. When it is Nothing, XmlSerializer writes no aeCInvD child, leaving
    ''' an update element with no record in it.
    ''' </summary>
    Private aeCInvDField As AeCInvDType
    
    ''' <summary>
    ''' Holds a value from the constructor on. Whether that value is sent depends only on
    ''' facadeSpecified, not on the value itself.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' False by default, which is what keeps the facade attribute out of outgoing XML.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The constructor writes the field directly rather than through the property, so creating an
    ''' instance raises no PropertyChanged.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' The facade defaults to CONTRACT, but it goes on the wire only when facadeSpecified
        ' is True. A new instance therefore sends no facade attribute until a caller sets
        ' facadeSpecified as well as facade.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    ''' <summary>
    ''' Order 0 puts aeCInvD first among child elements. facade is an XML attribute, so it takes no
    ''' Order and is not counted in the element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCInvD() As AeCInvDType
        Get
            Return Me.aeCInvDField
        End Get
        Set
            Me.aeCInvDField = value
            Me.RaisePropertyChanged("aeCInvD")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute of the updateAeCInvD element, not as a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Returns the stored value whether or not facadeSpecified is True. A new instance
            ' therefore reads back CONTRACT even though none of it would be sent.
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            ' Only facade is named in the notification, so a binding on facadeSpecified is not
            ' told when facade changes.
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer reads a member named &lt;name&gt;Specified to decide whether to write the
    ''' matching member. Setting facade does not set this flag. When the attribute is present on
    ''' read, the serializer sets this to True. XmlIgnore keeps the flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting this back to False keeps facade out of the next serialization while the
            ' stored facade value is kept. Turning it on again sends that same value.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same notification helper as the other classes: handlers run synchronously before the
        ' setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
