' Declares the XML data classes and WCF client proxies for three service operations: finding
' work-order document records by document, finding notes records by document, and the request side
' of a consult-invoice update. The data classes keep values in private fields behind properties
' whose setters raise PropertyChanged, and their XmlSerializer attributes fix namespace, element
' order and element-versus-attribute placement. Request and response classes are unwrapped message
' contracts with one body member, so the operation object itself becomes the SOAP body content.
' Each client wraps a bare operation object into its request message, sends it through the
' ClientBase channel via its explicit interface implementation, and for the synchronous call
' returns only the array unwrapped from the response.
Option Strict On
Option Explicit On



''' <summary>
''' Holds the attribute set of an offset record. AnonymousType:=true makes it serialize as an inline
''' element type with no schema type name of its own. None of the properties carries an XmlElement
''' attribute, so each one serializes as a child element named exactly after the property, and a
''' property left Nothing is simply omitted from the output.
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
    ''' Backing store for proposal. Like every field in this class it is reached only through its
    ''' property, so code that writes the field directly skips the change notification.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private offsetfundingCodeField As AttributeType
    
    Private offsetsubCodeField As AttributeType
    
    Private seqField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Reads and writes the proposal value; the remaining properties in this class follow the same
    ''' get-field, set-field-then-notify pattern.
    ''' </summary>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            ' Raised after the assignment and without comparing old and new values, so a listener
            ' is notified even when the same instance is assigned again and reads the new value
            ' when handling the event.
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    ''' <summary>
    ''' The notification name must match the property name exactly, because binding code looks
    ''' properties up by that string.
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
    ''' Like every member here, seq holds an AttributeType wrapper rather than a number, so no
    ''' ordering or range is enforced by this class.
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
    ''' startDate and endDate are separate AttributeType values; nothing in this class checks that
    ''' one precedes the other.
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
    ''' editDate and editClerk are plain settable values here; this class does not fill them in
    ''' itself.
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
    ''' Implements INotifyPropertyChanged so UI or binding code can watch the record; the event is
    ''' not serialized as data.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can announce its own changes; in VB, RaiseEvent with no
    ''' attached handlers does nothing, so setting a property on an unobserved object is harmless.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries no data members, only the notification plumbing, so an instance serializes as an empty
''' element in the service namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the work-order document lookup. IsWrapped:=false means no extra wrapper
''' element is added around the body, so the single member below is written directly as the body
''' content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findWorkOrderDocumentDTOByDocumentRequest
    
    ''' <summary>
    ''' Order:=0 places this member first in the body; it is the only body member, so the order
    ''' matters only if more are added.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findWorkOrderDocumentDTOByDocument As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocument
    
    ''' <summary>
    ''' The parameterless constructor leaves the body member Nothing until the caller assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that stores the caller's operation object as the body member without
    ''' copying it.
    ''' </summary>
    Public Sub New(ByVal findWorkOrderDocumentDTOByDocument As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocument)
        MyBase.New
        Me.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument
    End Sub
End Class

''' <summary>
''' Response message for the work-order document lookup, also unwrapped, so the returned list
''' element sits directly in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findWorkOrderDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' XmlArrayItem names each array entry aePProE; IsNullable:=false means a Nothing entry is left
    ''' out rather than written as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePProE", IsNullable:=false)>  _
    Public aePProEList() As AePProEType
    
    ''' <summary>
    ''' Used when a response object is created empty; aePProEList stays Nothing until it is filled.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePProEList() As AePProEType)
        MyBase.New
        Me.aePProEList = aePProEList
    End Sub
End Class

''' <summary>
''' Client proxy for the work-order document lookup. ClientBase supplies the channel and lifetime
''' management, and the class implements the contract interface so callers can use it as that
''' interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findWorkOrderDocumentDTOByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType)
    Implements OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType
    
    ''' <summary>
    ''' Uses the single endpoint configured for this contract in the application configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint from configuration, for when more than one is configured for the
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding from the named configuration but replaces the address with the given
    ''' string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, without reading endpoint configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation with a long prefixed name, so the short public name stays
    ''' free for the convenience overload below; hidden from IntelliSense by EditorBrowsable
    ''' Advanced.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findWorkOrderDocumentDTOByDocumentPortType_findWorkOrderDocumentDTOByDocument(ByVal request As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest) As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse Implements OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType.findWorkOrderDocumentDTOByDocument
        ' Sends the request message synchronously over the ClientBase channel and blocks until the
        ' service replies or the channel throws.
        Return MyBase.Channel.findWorkOrderDocumentDTOByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience call taking the bare operation object: wrap it in a request message, send it,
    ''' and hand back only the record array.
    ''' </summary>
    Public Function findWorkOrderDocumentDTOByDocument(ByVal findWorkOrderDocumentDTOByDocument1 As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocument) As AePProEType()
        ' A fresh request is built per call, so concurrent calls on one client do not share
        ' message objects.
        Dim inValue As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest = New OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest()
        inValue.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument1
        ' The cast to the contract interface is needed to reach the implementation above, because
        ' its public name differs from the interface member name.
        Dim retVal As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType).findWorkOrderDocumentDTOByDocument(inValue)
        ' The caller receives only the array; it is Nothing when the response carried no list
        ' element, and can also be an empty array.
        Return retVal.aePProEList
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation, returning the channel's Task
    ''' without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findWorkOrderDocumentDTOByDocumentPortType_findWorkOrderDocumentDTOByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse) Implements OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType.findWorkOrderDocumentDTOByDocumentAsync
        Return MyBase.Channel.findWorkOrderDocumentDTOByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns a Task of the whole response, so callers read
    ''' aePProEList themselves after awaiting it.
    ''' </summary>
    Public Function findWorkOrderDocumentDTOByDocumentAsync(ByVal findWorkOrderDocumentDTOByDocument As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest = New OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentRequest()
        inValue.findWorkOrderDocumentDTOByDocument = findWorkOrderDocumentDTOByDocument
        ' Goes through the interface cast for the same reason as the synchronous path; faults
        ' surface when the returned Task is awaited.
        Return CType(Me,OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentPortType).findWorkOrderDocumentDTOByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for the notes lookup: the notes record to match, an optional sort list and a
''' facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSSecCNotesByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the notes record whose filled-in fields describe what to look up.
    ''' </summary>
    Private aeSSecCNotesField As AeSSecCNotesType
    
    ''' <summary>
    ''' Array of sort entries; left Nothing, the list element is omitted from the request.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Defaults to NOTES, but that default reaches the wire only when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.NOTES
    
    ''' <summary>
    ''' Presence flag read by XmlSerializer for facade: False, the starting value, keeps the
    ''' attribute out of the XML entirely.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Once any element member in a class carries Order, XmlSerializer requires every element
    ''' member to carry one, so a new element property here needs an Order too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSSecCNotes() As AeSSecCNotesType
        Get
            Return Me.aeSSecCNotesField
        End Get
        Set
            Me.aeSSecCNotesField = value
            Me.RaisePropertyChanged("aeSSecCNotes")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray writes a list wrapper element at position 1, and XmlArrayItem names each entry
    ''' inside it sortOrder; Nothing entries are dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the operation element rather than a child element, so it
    ''' needs no Order.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Setting facade alone does not send it; facadeSpecified must be set True as well.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; on deserialization XmlSerializer sets it
    ''' True when the facade attribute is present.
    ''' </summary>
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
''' Named schema type, unlike the anonymous attribute and detail classes, pairing a notes record's
''' attributes with its details in a fixed order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSSecCNotesType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written first, per Order:=0 on its property.
    ''' </summary>
    Private attributesField As AeSSecCNotesTypeAttributes
    
    ''' <summary>
    ''' Written second, per Order:=1; reordering these values changes the element sequence the
    ''' service receives.
    ''' </summary>
    Private detailsField As AeSSecCNotesTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSSecCNotesTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSSecCNotesTypeDetails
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
''' Attribute set of a notes record; as in the offset attributes class, each member is an
''' AttributeType with no XML attribute, so it serializes under its own property name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSSecCNotesTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for login; only the property setter raises the change notification.
    ''' </summary>
    Private loginField As AttributeType
    
    ''' <summary>
    ''' seq, like the other members, is an AttributeType wrapper, so any numeric meaning lives
    ''' inside that type.
    ''' </summary>
    Private seqField As AttributeType
    
    Private notesTypeField As AttributeType
    
    ''' <summary>
    ''' notes and notesType are separate values; this class does not relate one to the other.
    ''' </summary>
    Private notesField As AttributeType
    
    ''' <summary>
    ''' Edit date and clerk are ordinary settable members, and this class does not stamp them.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Same pattern as every property in this class: return the field on get; store it, then
    ''' notify, on set.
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
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property notesType() As AttributeType
        Get
            Return Me.notesTypeField
        End Get
        Set
            Me.notesTypeField = value
            ' The string passed must match the property name so binding code can find the changed
            ' property.
            Me.RaisePropertyChanged("notesType")
        End Set
    End Property
    
    Public Property notes() As AttributeType
        Get
            Return Me.notesField
        End Get
        Set
            Me.notesField = value
            Me.RaisePropertyChanged("notes")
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
    ''' Lets a form bound to this object react when a value is replaced.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so derived classes can raise notifications for their own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries no data members; instances serialize as an empty details element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSSecCNotesTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request message for the notes lookup; its single member becomes the body content
''' directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSSecCNotesByDocumentRequest
    
    ''' <summary>
    ''' The only body member, placed first in the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSSecCNotesByDocument As OnlineForms.QUADALIN.findAeSSecCNotesByDocument
    
    ''' <summary>
    ''' Leaves the body member Nothing until assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given operation object as the body without copying it.
    ''' </summary>
    Public Sub New(ByVal findAeSSecCNotesByDocument As OnlineForms.QUADALIN.findAeSSecCNotesByDocument)
        MyBase.New
        Me.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped response message for the notes lookup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSSecCNotesByDocumentResponse
    
    ''' <summary>
    ''' Each returned record appears as an aeSSecCNotes element inside the list; Nothing entries are
    ''' not written.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSSecCNotes", IsNullable:=false)>  _
    Public aeSSecCNotesList() As AeSSecCNotesType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array as-is, so later changes to that array show through this response.
    ''' </summary>
    Public Sub New(ByVal aeSSecCNotesList() As AeSSecCNotesType)
        MyBase.New
        Me.aeSSecCNotesList = aeSSecCNotesList
    End Sub
End Class

''' <summary>
''' Client proxy for the notes lookup, built the same way as the work-order document client:
''' config-driven or code-built constructors, explicit contract implementation and convenience
''' overloads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSSecCNotesByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType
    
    ''' <summary>
    ''' Uses the one endpoint configured for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Named configuration for the binding, with the address supplied as an EndpointAddress object.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client from a binding and address without touching configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Hidden explicit implementation that forwards the request message to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSSecCNotesByDocumentPortType_findAeSSecCNotesByDocument(ByVal request As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest) As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentResponse Implements OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType.findAeSSecCNotesByDocument
        Return MyBase.Channel.findAeSSecCNotesByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience call: wraps the operation object, sends it and returns only the notes array,
    ''' which is Nothing if the response had no list.
    ''' </summary>
    Public Function findAeSSecCNotesByDocument(ByVal findAeSSecCNotesByDocument1 As OnlineForms.QUADALIN.findAeSSecCNotesByDocument) As AeSSecCNotesType()
        Dim inValue As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest = New OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest()
        inValue.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument1
        ' The interface cast routes the call through the explicit implementation above.
        Dim retVal As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType).findAeSSecCNotesByDocument(inValue)
        Return retVal.aeSSecCNotesList
    End Function
    
    ''' <summary>
    ''' Asynchronous forwarder that returns the channel's Task without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSSecCNotesByDocumentPortType_findAeSSecCNotesByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSSecCNotesByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType.findAeSSecCNotesByDocumentAsync
        Return MyBase.Channel.findAeSSecCNotesByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the full response rather than of the array, unlike the synchronous
    ''' overload.
    ''' </summary>
    Public Function findAeSSecCNotesByDocumentAsync(ByVal findAeSSecCNotesByDocument As OnlineForms.QUADALIN.findAeSSecCNotesByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSSecCNotesByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest = New OnlineForms.QUADALIN.findAeSSecCNotesByDocumentRequest()
        inValue.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeSSecCNotesByDocumentPortType).findAeSSecCNotesByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for the consult-invoice update: the record to update plus a facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCpConsultInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record sent for update; serialized first, per Order:=0.
    ''' </summary>
    Private aeCpConsultInvField As AeCpConsultInvType
    
    ''' <summary>
    ''' Defaults to PURCHASING, but that default reaches the wire only when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING
    
    ''' <summary>
    ''' XmlSerializer presence flag for facade; while it stays False the attribute is left out of
    ''' the request.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpConsultInv() As AeCpConsultInvType
        Get
            Return Me.aeCpConsultInvField
        End Get
        Set
            Me.aeCpConsultInvField = value
            Me.RaisePropertyChanged("aeCpConsultInv")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute of the operation element.
    ''' </summary>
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
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; it only controls whether facade is written.
    ''' </summary>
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
    
    ''' <summary>
    ''' Change notification for binding; this event is not part of the serialized data.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request message for the consult-invoice update, carrying the update payload as its
''' only body member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeCpConsultInvRequest
    
    ''' <summary>
    ''' Written directly as the body content in the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCpConsultInv As OnlineForms.QUADALIN.updateAeCpConsultInv
    
    ''' <summary>
    ''' Leaves the payload Nothing until the caller assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's payload as the body member without copying it.
    ''' </summary>
    Public Sub New(ByVal updateAeCpConsultInv As OnlineForms.QUADALIN.updateAeCpConsultInv)
        MyBase.New
        Me.updateAeCpConsultInv = updateAeCpConsultInv
    End Sub
End Class
