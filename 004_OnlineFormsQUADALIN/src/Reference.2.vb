' Defines the XML-serializable data classes and the service client used to send a templateAePWkaE
' request to a SOAP service and receive an AePWkaEType reply, plus a parallel templateAeIExtE and
' AeIExtEType pair. A caller builds a templateAePWkaE and passes it to
' templateAePWkaEPortTypeClient. The client wraps it in templateAePWkaERequest, sends it over the
' ClientBase channel and unwraps templateAePWkaEResponse into an AePWkaEType. That reply nests
' header fields under attributes and an array of AePWkaDType lines under details, and each line
' again splits into attributes and details. Every data class has its own RaisePropertyChanged
' helper, so each property setter notifies bound listeners.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Request payload whose only content is the facade XML attribute. The constructor presets facade
''' but leaves facadeSpecified False, so XmlSerializer omits the attribute until a caller sets
''' facadeSpecified to True. AnonymousType means the schema has no named type for this element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class templateAePWkaE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for facade; it holds WORKMGT from construction until a caller assigns another
    ''' value.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Paired with facade through XmlSerializer's name-plus-Specified convention and starts False,
    ''' so a fresh instance serializes without the facade attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Example: New templateAePWkaE() serializes as a bare element; after facadeSpecified =
        ' True the same object writes facade with the FacadeType value WORKMGT.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Written as an attribute on the enclosing element rather than as a child element, so it takes
    ''' no part in element ordering.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            ' No comparison with the old value is made, so assigning the same value still raises
            ' PropertyChanged.
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML itself; the serializer only reads it to decide
    ''' whether facade is written, and on reading a document it sets it True when the attribute is
    ''' present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            ' The flag raises its own notification, so listeners see a change to whether facade
            ' will be sent separately from a change to its value.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden PropertyChangedEvent field, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared notification path for every setter in this class; being Protected, it can also be
    ''' called from a derived class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means a handler removed on another thread between
        ' the check and the call cannot turn the invocation into a null reference.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers nothing happens, so setters stay cheap when nothing is bound.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Reply body for the templateAePWkaE operation, made of a header block and a details block. Unlike
''' the anonymous classes it is a named schema type, so the response message contract can refer to
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AePWkaEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Left Nothing until set or deserialized; a Nothing value is omitted from the XML rather than
    ''' written as an empty element.
    ''' </summary>
    Private attributesField As AePWkaETypeAttributes
    
    Private detailsField As AePWkaETypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 force attributes to be written before details. XmlSerializer requires that if
    ''' any member carries Order, all serialized elements do, so adding a member without an Order
    ''' makes the serializer fail when it is created.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePWkaETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes; a document with them reversed will not match this
    ''' sequence when read back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePWkaETypeDetails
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
    ''' Same delegate-copy pattern as the other classes; each class keeps its own copy because the
    ''' event and helper are not inherited from a common base.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Header fields of the AePWkaEType reply, each held as an AttributeType. No XmlElement attribute
''' is given, so each property maps to a child element with the property's name, and a Nothing
''' property is left out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AePWkaETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field starts as Nothing and stays so unless the reply contains the matching
    ''' element.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private schedDateField As AttributeType
    
    Private entryClerkField As AttributeType
    
    Private entryDateField As AttributeType
    
    Private postFlagField As AttributeType
    
    Private transNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' Every property here follows one shape: store the value, then raise PropertyChanged with the
    ''' property's own name, so a binding keyed on that name refreshes.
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
    
    Public Property schedDate() As AttributeType
        Get
            Return Me.schedDateField
        End Get
        Set
            Me.schedDateField = value
            Me.RaisePropertyChanged("schedDate")
        End Set
    End Property
    
    Public Property entryClerk() As AttributeType
        Get
            Return Me.entryClerkField
        End Get
        Set
            Me.entryClerkField = value
            Me.RaisePropertyChanged("entryClerk")
        End Set
    End Property
    
    Public Property entryDate() As AttributeType
        Get
            Return Me.entryDateField
        End Get
        Set
            Me.entryDateField = value
            Me.RaisePropertyChanged("entryDate")
        End Set
    End Property
    
    Public Property postFlag() As AttributeType
        Get
            Return Me.postFlagField
        End Get
        Set
            Me.postFlagField = value
            Me.RaisePropertyChanged("postFlag")
        End Set
    End Property
    
    ''' <summary>
    ''' transNo also appears on each detail line in AePWkaDTypeAttributes; nothing in this code
    ''' links the two, so any matching of header to lines is up to the caller.
    ''' </summary>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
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
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    ''' <summary>
    ''' description is also repeated on the detail lines, each an independent AttributeType
    ''' instance.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the event for the header object only; changes inside an AttributeType instance held
    ''' here do not pass through these setters and raise nothing on this class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Holds the line items of the reply as an array that is serialized inside a wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AePWkaETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing means no lines; when serializing, Nothing omits the aePWkaDList wrapper while a
    ''' zero-length array writes an empty wrapper.
    ''' </summary>
    Private aePWkaDListField() As AePWkaDType
    
    ''' <summary>
    ''' Each entry becomes an aePWkaD element inside aePWkaDList; for example, two entries produce
    ''' one wrapper holding two aePWkaD children. IsNullable False means Nothing entries are skipped
    ''' instead of written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePWkaD", IsNullable:=false)>  _
    Public Property aePWkaDList() As AePWkaDType()
        Get
            Return Me.aePWkaDListField
        End Get
        Set
            ' Only replacing the whole array raises the event; writing to an element of the
            ' existing array bypasses this setter and notifies no one.
            Me.aePWkaDListField = value
            Me.RaisePropertyChanged("aePWkaDList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One line item of the reply, with the same attributes-then-details shape and ordering rule as
''' AePWkaEType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AePWkaDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePWkaDTypeAttributes
    
    Private detailsField As AePWkaDTypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 mirror the parent type, so both members must keep an Order value for the
    ''' serializer to accept the class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePWkaDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePWkaDTypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Twenty-four line-level fields, each an AttributeType, covering identifiers, timing, labor, cost
''' and edit data for one line. As in the header class, each property is a child element named after
''' it, and Nothing values are omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AePWkaDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' transNo and itemNo together appear to identify a line, but this class enforces no uniqueness
    ''' or link to the header's transNo.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private itemNoField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private proposalField As AttributeType
    
    Private actHrsField As AttributeType
    
    Private timeTypeField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private actionTakenField As AttributeType
    
    Private laborClassField As AttributeType
    
    Private levCodeField As AttributeType
    
    ''' <summary>
    ''' startTime and stopTime are independent AttributeType values; nothing here checks their order
    ''' or derives actHrs from them.
    ''' </summary>
    Private startTimeField As AttributeType
    
    Private stopTimeField As AttributeType
    
    Private adjTimeTypeField As AttributeType
    
    Private approvalDateField As AttributeType
    
    Private negAdjAmtField As AttributeType
    
    Private origItemNoField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private actCostField As AttributeType
    
    Private currentRateField As AttributeType
    
    Private crewTcSubmittedField As AttributeType
    
    ''' <summary>
    ''' Each property stores its value and then raises PropertyChanged with its own name; the same
    ''' two steps repeat for all twenty-four properties below.
    ''' </summary>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    Public Property itemNo() As AttributeType
        Get
            Return Me.itemNoField
        End Get
        Set
            Me.itemNoField = value
            Me.RaisePropertyChanged("itemNo")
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
    
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    Public Property actHrs() As AttributeType
        Get
            Return Me.actHrsField
        End Get
        Set
            Me.actHrsField = value
            Me.RaisePropertyChanged("actHrs")
        End Set
    End Property
    
    Public Property timeType() As AttributeType
        Get
            Return Me.timeTypeField
        End Get
        Set
            Me.timeTypeField = value
            Me.RaisePropertyChanged("timeType")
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
    
    Public Property actionTaken() As AttributeType
        Get
            Return Me.actionTakenField
        End Get
        Set
            Me.actionTakenField = value
            Me.RaisePropertyChanged("actionTaken")
        End Set
    End Property
    
    Public Property laborClass() As AttributeType
        Get
            Return Me.laborClassField
        End Get
        Set
            Me.laborClassField = value
            Me.RaisePropertyChanged("laborClass")
        End Set
    End Property
    
    Public Property levCode() As AttributeType
        Get
            Return Me.levCodeField
        End Get
        Set
            Me.levCodeField = value
            Me.RaisePropertyChanged("levCode")
        End Set
    End Property
    
    Public Property startTime() As AttributeType
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
            Me.RaisePropertyChanged("startTime")
        End Set
    End Property
    
    Public Property stopTime() As AttributeType
        Get
            Return Me.stopTimeField
        End Get
        Set
            Me.stopTimeField = value
            Me.RaisePropertyChanged("stopTime")
        End Set
    End Property
    
    Public Property adjTimeType() As AttributeType
        Get
            Return Me.adjTimeTypeField
        End Get
        Set
            Me.adjTimeTypeField = value
            Me.RaisePropertyChanged("adjTimeType")
        End Set
    End Property
    
    Public Property approvalDate() As AttributeType
        Get
            Return Me.approvalDateField
        End Get
        Set
            Me.approvalDateField = value
            Me.RaisePropertyChanged("approvalDate")
        End Set
    End Property
    
    Public Property negAdjAmt() As AttributeType
        Get
            Return Me.negAdjAmtField
        End Get
        Set
            Me.negAdjAmtField = value
            Me.RaisePropertyChanged("negAdjAmt")
        End Set
    End Property
    
    ''' <summary>
    ''' origItemNo and adjTranxNo are plain values here; no method in this class resolves them to
    ''' another line.
    ''' </summary>
    Public Property origItemNo() As AttributeType
        Get
            Return Me.origItemNoField
        End Get
        Set
            Me.origItemNoField = value
            Me.RaisePropertyChanged("origItemNo")
        End Set
    End Property
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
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
    
    Public Property adjTranxNo() As AttributeType
        Get
            Return Me.adjTranxNoField
        End Get
        Set
            Me.adjTranxNoField = value
            Me.RaisePropertyChanged("adjTranxNo")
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
    
    Public Property actCost() As AttributeType
        Get
            Return Me.actCostField
        End Get
        Set
            Me.actCostField = value
            Me.RaisePropertyChanged("actCost")
        End Set
    End Property
    
    Public Property currentRate() As AttributeType
        Get
            Return Me.currentRateField
        End Get
        Set
            Me.currentRateField = value
            Me.RaisePropertyChanged("currentRate")
        End Set
    End Property
    
    Public Property crewTcSubmitted() As AttributeType
        Get
            Return Me.crewTcSubmittedField
        End Get
        Set
            Me.crewTcSubmittedField = value
            Me.RaisePropertyChanged("crewTcSubmitted")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Only whole-property replacement is reported; edits made inside a held AttributeType object
    ''' are not seen here.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Has no data members, so an instance serializes as an empty details element under its line; the
''' event and helper are ignored by the serializer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AePWkaDTypeDetails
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
''' Message contract for the outgoing call. IsWrapped False puts the templateAePWkaE element
''' directly in the SOAP body with no extra wrapper element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAePWkaERequest
    
    ''' <summary>
    ''' A public field rather than a property, so changes to it raise no notification; Order 0 makes
    ''' it the first and only body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePWkaE As OnlineForms.QUADALIN.templateAePWkaE
    
    ''' <summary>
    ''' Leaves the payload Nothing; the caller or the framework fills it before use.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload object itself, so later changes to that object before the send are
    ''' what gets serialized.
    ''' </summary>
    Public Sub New(ByVal templateAePWkaE As OnlineForms.QUADALIN.templateAePWkaE)
        MyBase.New
        Me.templateAePWkaE = templateAePWkaE
    End Sub
End Class

''' <summary>
''' Message contract for the reply; with IsWrapped False the body's aePWkaE element is read straight
''' into the field below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAePWkaEResponse
    
    ''' <summary>
    ''' Nothing if the reply body carries no aePWkaE element, which the synchronous client method
    ''' then passes on unchanged.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePWkaE As OnlineForms.QUADALIN.AePWkaEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePWkaE As OnlineForms.QUADALIN.AePWkaEType)
        MyBase.New
        Me.aePWkaE = aePWkaE
    End Sub
End Class

''' <summary>
''' Client proxy built on ClientBase. It offers an interface-level method that takes the request
''' contract and a convenience method that takes and returns the bare payloads, for both blocking
''' and Task-based calls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePWkaEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAePWkaEPortType)
    Implements OnlineForms.QUADALIN.templateAePWkaEPortType
    
    ''' <summary>
    ''' Uses the configuration file's client endpoint for this contract; ClientBase fails here
    ''' unless exactly one matching endpoint is configured.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint from configuration, useful when several endpoints share this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behavior from the named endpoint but replaces its address with the given
    ''' URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, so no configuration entry is needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the interface's templateAePWkaE member; the Advanced browse state
    ''' hides it from routine IntelliSense, steering callers to the payload-level method.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAePWkaEPortType_templateAePWkaE(ByVal request As OnlineForms.QUADALIN.templateAePWkaERequest) As OnlineForms.QUADALIN.templateAePWkaEResponse Implements OnlineForms.QUADALIN.templateAePWkaEPortType.templateAePWkaE
        ' Hands the request to the channel proxy; service faults and communication errors
        ' propagate to the caller unhandled.
        Return MyBase.Channel.templateAePWkaE(request)
    End Function
    
    ''' <summary>
    ''' Payload-level entry point: the caller passes the request object and gets the AePWkaEType
    ''' reply body without handling message contracts.
    ''' </summary>
    Public Function templateAePWkaE(ByVal templateAePWkaE1 As OnlineForms.QUADALIN.templateAePWkaE) As OnlineForms.QUADALIN.AePWkaEType
        Dim inValue As OnlineForms.QUADALIN.templateAePWkaERequest = New OnlineForms.QUADALIN.templateAePWkaERequest()
        inValue.templateAePWkaE = templateAePWkaE1
        ' The cast to the interface sends the call through
        ' QUADALIN_templateAePWkaEPortType_templateAePWkaE, because the payload method's own name
        ' cannot serve as the interface member.
        Dim retVal As OnlineForms.QUADALIN.templateAePWkaEResponse = CType(Me,OnlineForms.QUADALIN.templateAePWkaEPortType).templateAePWkaE(inValue)
        ' If the reply had no aePWkaE element this returns Nothing, so callers should check before
        ' reading attributes or details.
        Return retVal.aePWkaE
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit implementation, passing the request to the channel's
    ''' asynchronous operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAePWkaEPortType_templateAePWkaEAsync(ByVal request As OnlineForms.QUADALIN.templateAePWkaERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAePWkaEResponse) Implements OnlineForms.QUADALIN.templateAePWkaEPortType.templateAePWkaEAsync
        Return MyBase.Channel.templateAePWkaEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking method, this returns the whole response contract, so after awaiting, the
    ''' caller must read aePWkaE from it and check it for Nothing.
    ''' </summary>
    Public Function templateAePWkaEAsync(ByVal templateAePWkaE As OnlineForms.QUADALIN.templateAePWkaE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAePWkaEResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAePWkaERequest = New OnlineForms.QUADALIN.templateAePWkaERequest()
        inValue.templateAePWkaE = templateAePWkaE
        ' Goes through the interface cast so the call reaches the explicit asynchronous
        ' implementation above.
        Return CType(Me,OnlineForms.QUADALIN.templateAePWkaEPortType).templateAePWkaEAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload of the same shape as templateAePWkaE, differing only in the facade value preset
''' by its constructor; facadeSpecified again starts False, so the attribute is not sent until it is
''' set True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class templateAeIExtE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Example: after facadeSpecified = True, serialization writes facade with the FacadeType
        ' value FINANCE unless a caller assigned another value first.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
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
    ''' As with the other payload, the serializer reads this flag to decide whether facade is
    ''' written and never writes the flag itself.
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
    
    ''' <summary>
    ''' Same thread-tolerant notification helper as in the other classes: copy the delegate, check
    ''' it for Nothing, then invoke it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Reply body type paired with templateAeIExtE, with the same attributes-then-details layout as
''' AePWkaEType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeIExtEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeIExtETypeAttributes
    
    Private detailsField As AeIExtETypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 fix attributes before details; as elsewhere, every serialized element in this
    ''' class must keep an Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIExtETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIExtETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Replacing details raises the event; changes made inside the existing details object
            ' raise nothing here.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
