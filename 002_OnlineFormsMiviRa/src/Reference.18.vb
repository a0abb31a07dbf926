''' <summary>
''' Holds XML-serializable data for a set of web-service records, each built from a container class
''' with an `attributes` element followed by a `details` element, an anonymous attributes class
''' whose properties each hold an AttributeType, and an anonymous details class with no data
''' members. XmlSerializer fills these objects through their public property setters, so a container
''' receives its attributes object first and its details object second, matching the Order values.
''' Every class carries its own PropertyChanged event and protected RaisePropertyChanged helper, and
''' every setter stores the new value before raising the event with its own property name. The
''' classes share no base type beyond Object, so fields common to several attributes classes, such
''' as proposal or editClerk, must be read from each class separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPmsMeasureTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' This class has no data properties to announce, so within it only RaisePropertyChanged can
    ''' fire this event; listeners attach to it through the INotifyPropertyChanged interface.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so that a derived class can announce properties it adds; RaiseEvent does nothing
    ''' when no handler is subscribed, so no null check on the event is needed before calling this.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Container for one record: XmlSerializer maps the attributes and details properties to child
''' elements of those names in the namespace above. Because AnonymousType is not set here, this type
''' is a named schema type, unlike its two parts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProSType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Starts as Nothing until a setter or the deserializer assigns it; XmlSerializer leaves a
    ''' Nothing reference out of the written XML rather than writing an empty element.
    ''' </summary>
    Private attributesField As AePProSTypeAttributes

    ''' <summary>
    ''' Also starts as Nothing, since the implicit constructor creates neither part; callers must
    ''' assign both before reaching into their members.
    ''' </summary>
    Private detailsField As AePProSTypeDetails

    ''' <summary>
    ''' Order:=0 puts this element before details when writing. Both elements declare an Order, so
    ''' any element property added to this class needs one too, because XmlSerializer refuses a type
    ''' that mixes ordered and unordered elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePProSTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is written before the event fires so that a handler reading the property
            ' back sees the new object; the event fires even when the same reference is assigned
            ' again.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Keep the Order values distinct and ascending so the written sequence stays attributes then
    ''' details.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePProSTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Replacing details swaps the whole object, so listeners here learn only that details
            ' changed; changes made later inside that object are announced only by its own event.
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    ''' <summary>
    ''' Separate from the events of the attributes and details objects: setting a property on either
    ''' child does not raise this one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built on each call, and the string passed in is
        ' exactly what a listener sees as PropertyName.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType:=True tells XmlSerializer that this type describes the inline content of the
''' attributes element rather than a named schema type. Its properties carry no XmlElement
''' attribute, so each becomes a child element named exactly as the property and written in
''' declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProSTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each field holds an AttributeType reference and starts as Nothing; no defaults are filled
    ''' in, so an element absent from the input leaves its field Nothing.
    ''' </summary>
    Private proposalField As AttributeType

    Private sortCodeField As AttributeType

    Private shopPersonField As AttributeType

    Private primaryYnField As AttributeType

    Private entClerkField As AttributeType

    Private entrydateField As AttributeType

    Private certifiedYnField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            ' The string must match the property name exactly; a typo would hand listeners a name
            ' that matches no property, and anything bound to proposal would not refresh.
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

    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            ' Assigning Nothing is accepted and still raises the event, so listeners must cope
            ' with a Nothing value.
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property

    Public Property primaryYn() As AttributeType
        Get
            Return Me.primaryYnField
        End Get
        Set
            Me.primaryYnField = value
            Me.RaisePropertyChanged("primaryYn")
        End Set
    End Property

    Public Property entClerk() As AttributeType
        Get
            Return Me.entClerkField
        End Get
        Set
            Me.entClerkField = value
            Me.RaisePropertyChanged("entClerk")
        End Set
    End Property

    ''' <summary>
    ''' entrydate, with its lower-case d, is a distinct member from editDate; the property name is
    ''' also the XML element name, so renaming it changes which element is read and written.
    ''' </summary>
    Public Property entrydate() As AttributeType
        Get
            Return Me.entrydateField
        End Get
        Set
            Me.entrydateField = value
            Me.RaisePropertyChanged("entrydate")
        End Set
    End Property

    Public Property certifiedYn() As AttributeType
        Get
            Return Me.certifiedYnField
        End Get
        Set
            Me.certifiedYnField = value
            Me.RaisePropertyChanged("certifiedYn")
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
    ''' Raised only through RaisePropertyChanged, which each of the nine setters above calls once
    ''' per assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so XmlSerializer writes it as an empty element; child content found
''' inside it on input has no member to land in and is skipped, surfacing only through the
''' serializer's unknown-node events.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProSTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Part of the INotifyPropertyChanged contract only; nothing in this class raises it because
    ''' there is nothing to set.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same two-part shape as AePProSType but typed to the AePPhsUc attributes and details classes; the
''' two containers are unrelated types and cannot be swapped for one another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsUcType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AePPhsUcTypeAttributes

    Private detailsField As AePPhsUcTypeDetails

    ''' <summary>
    ''' Order:=0 keeps attributes first within this record's element, ahead of details at Order:=1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsUcTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsUcTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' As in the other containers, the new details object is stored first and only then
            ' announced, so a handler reading details sees the replacement.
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
''' Seventeen AttributeType properties, serialized in the order declared here, from proposal first
''' to editClerk last.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsUcTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private proposalField As AttributeType

    Private sortCodeField As AttributeType

    Private lineItemField As AttributeType

    ''' <summary>
    ''' rate, rateCost and ratePercent are independent fields: assigning one neither recalculates
    ''' nor notifies the other two.
    ''' </summary>
    Private rateField As AttributeType

    Private uomField As AttributeType

    Private subledgerTypeField As AttributeType

    Private quantityField As AttributeType

    Private rateCostField As AttributeType

    Private ratePercentField As AttributeType

    Private transNoField As AttributeType

    Private sortOrderField As AttributeType

    Private amountField As AttributeType

    Private durationStartField As AttributeType

    Private durationEndField As AttributeType

    Private durationField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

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

    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            Me.RaisePropertyChanged("lineItem")
        End Set
    End Property

    Public Property rate() As AttributeType
        Get
            Return Me.rateField
        End Get
        Set
            Me.rateField = value
            Me.RaisePropertyChanged("rate")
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

    Public Property subledgerType() As AttributeType
        Get
            Return Me.subledgerTypeField
        End Get
        Set
            Me.subledgerTypeField = value
            Me.RaisePropertyChanged("subledgerType")
        End Set
    End Property

    ''' <summary>
    ''' quantity is held as an AttributeType rather than a number, so nothing here multiplies it by
    ''' rate or checks it against amount; setting it raises exactly one PropertyChanged, named
    ''' quantity.
    ''' </summary>
    Public Property quantity() As AttributeType
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
            Me.RaisePropertyChanged("quantity")
        End Set
    End Property

    Public Property rateCost() As AttributeType
        Get
            Return Me.rateCostField
        End Get
        Set
            Me.rateCostField = value
            Me.RaisePropertyChanged("rateCost")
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

    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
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

    ''' <summary>
    ''' amount is never derived in this class; it keeps whatever was last assigned, even after
    ''' quantity or rate change.
    ''' </summary>
    Public Property amount() As AttributeType
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            Me.RaisePropertyChanged("amount")
        End Set
    End Property

    ''' <summary>
    ''' durationStart, durationEnd and duration are not linked in code: setting the start or the end
    ''' leaves duration untouched and raises no event for it.
    ''' </summary>
    Public Property durationStart() As AttributeType
        Get
            Return Me.durationStartField
        End Get
        Set
            Me.durationStartField = value
            Me.RaisePropertyChanged("durationStart")
        End Set
    End Property

    Public Property durationEnd() As AttributeType
        Get
            Return Me.durationEndField
        End Get
        Set
            Me.durationEndField = value
            Me.RaisePropertyChanged("durationEnd")
        End Set
    End Property

    Public Property duration() As AttributeType
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
            Me.RaisePropertyChanged("duration")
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
    ''' Each of the seventeen setters raises this once per assignment, in whatever order the caller
    ''' sets them; during deserialization that is element order.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Like the other details classes, this one has only the event plumbing and serializes as an empty
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsUcTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Container for a trades record, with the same attributes-then-details layout and ordering rules
''' as the other containers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsTradesDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AePPhsTradesDTypeAttributes

    Private detailsField As AePPhsTradesDTypeDetails

    ''' <summary>
    ''' The Order values here must stay in step with the schema sequence; changing them changes the
    ''' order of the written child elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsTradesDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsTradesDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' One event per assignment, named details, regardless of whether the new object
            ' differs from the old.
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Nine properties; proposal, sortCode, editDate and editClerk also appear on the other attributes
''' classes, but each class declares its own copy, so code reading them must handle each type
''' separately.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsTradesDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private proposalField As AttributeType

    Private sortCodeField As AttributeType

    Private wsLineField As AttributeType

    Private seqNoField As AttributeType

    Private tradeField As AttributeType

    Private tradeHrsField As AttributeType

    Private sourceField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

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

    Public Property wsLine() As AttributeType
        Get
            Return Me.wsLineField
        End Get
        Set
            Me.wsLineField = value
            Me.RaisePropertyChanged("wsLine")
        End Set
    End Property

    ''' <summary>
    ''' seqNo, like every member here, is stored as given; the class enforces no ordering or
    ''' uniqueness across records.
    ''' </summary>
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property

    Public Property trade() As AttributeType
        Get
            Return Me.tradeField
        End Get
        Set
            Me.tradeField = value
            Me.RaisePropertyChanged("trade")
        End Set
    End Property

    ''' <summary>
    ''' tradeHrs is typed as AttributeType rather than a numeric type, so any summing or checking of
    ''' hours happens outside this class.
    ''' </summary>
    Public Property tradeHrs() As AttributeType
        Get
            Return Me.tradeHrsField
        End Get
        Set
            Me.tradeHrsField = value
            Me.RaisePropertyChanged("tradeHrs")
        End Set
    End Property

    ''' <summary>
    ''' source exists on this class and on AePPhsKitsDTypeAttributes as two unrelated properties; a
    ''' value set on one is not seen by the other.
    ''' </summary>
    Public Property source() As AttributeType
        Get
            Return Me.sourceField
        End Get
        Set
            Me.sourceField = value
            Me.RaisePropertyChanged("source")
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
    ''' Raised only through RaisePropertyChanged, once per call of any of the nine setters above.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds no data; it exists so the details element has a type, and it serializes as an empty
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsTradesDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Container for a kits record; it pairs AePPhsKitsDTypeAttributes with AePPhsKitsDTypeDetails
''' using the same Order:=0 and Order:=1 layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsKitsDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AePPhsKitsDTypeAttributes

    Private detailsField As AePPhsKitsDTypeDetails

    ''' <summary>
    ''' Until this is assigned, reading attributes returns Nothing, and XmlSerializer writes no
    ''' attributes element for the record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsKitsDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsKitsDTypeDetails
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
''' Ten properties; it shares its first four element names, its last two, and source with
''' AePPhsTradesDTypeAttributes, with kitId, pickTicketNum and warehouse in place of the trade
''' fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsKitsDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private proposalField As AttributeType

    Private sortCodeField As AttributeType

    Private wsLineField As AttributeType

    Private seqNoField As AttributeType

    Private kitIdField As AttributeType

    Private sourceField As AttributeType

    Private pickTicketNumField As AttributeType

    Private warehouseField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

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

    Public Property wsLine() As AttributeType
        Get
            Return Me.wsLineField
        End Get
        Set
            Me.wsLineField = value
            Me.RaisePropertyChanged("wsLine")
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
    ''' kitId is set independently of every other property; nothing here requires it to be present
    ''' before the record is serialized.
    ''' </summary>
    Public Property kitId() As AttributeType
        Get
            Return Me.kitIdField
        End Get
        Set
            Me.kitIdField = value
            Me.RaisePropertyChanged("kitId")
        End Set
    End Property

    Public Property source() As AttributeType
        Get
            Return Me.sourceField
        End Get
        Set
            Me.sourceField = value
            Me.RaisePropertyChanged("source")
        End Set
    End Property

    ''' <summary>
    ''' pickTicketNum and warehouse are stored independently; the class does not require either one
    ''' when the other is present.
    ''' </summary>
    Public Property pickTicketNum() As AttributeType
        Get
            Return Me.pickTicketNumField
        End Get
        Set
            Me.pickTicketNumField = value
            Me.RaisePropertyChanged("pickTicketNum")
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
            ' As in every setter here, the field changes first and the event follows, so a
            ' listener reading editClerk sees the new value.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property

    ''' <summary>
    ''' Raised only through RaisePropertyChanged, once per call of any of the ten setters above.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the caller's thread, so a slow or throwing handler delays
        ' or aborts the setter that triggered it after the field has already changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
