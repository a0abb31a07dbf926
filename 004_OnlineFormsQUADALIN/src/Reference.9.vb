' Defines the XML message shapes and a WCF client for calling a SOAP service under the QUADALIN
' namespace. Each record class pairs an attributes element, written first, with a details element,
' and the attribute classes hold one AttributeType value per column. Every setter stores the value
' and then raises PropertyChanged with the property's name, so bound views refresh on each
' assignment, including the assignments XmlSerializer makes while reading a reply.
' findAeIRecEByKeyPortTypeClient wraps a key object in an unwrapped message contract, sends it
' through its ClientBase channel and hands back the returned record. insertAeCInvD carries a
' record to insert plus an optional facade XML attribute.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeIPoeFTypeAttributes
  Inherits Object
  Implements System.ComponentModel.INotifyPropertyChanged
  
  ''' <summary>
  ''' Every backing field starts as Nothing. When writing, XmlSerializer leaves out a member that is
  ''' Nothing, so a property that was never assigned produces no element at all rather than an empty
  ''' one.
  ''' </summary>
  Private docNumField As AttributeType
  
  Private docItemField As AttributeType
  
  Private vendPartField As AttributeType
  
  Private vendQtyField As AttributeType
  
  Private recQtyField As AttributeType
  
  Private totDistQtyField As AttributeType
  
  Private editDateField As AttributeType
  
  Private editClerkField As AttributeType
  
  Private poItemField As AttributeType
  
  Private longDescField As AttributeType
  
  ''' <summary>
  ''' Setters do not compare old and new values, so assigning the same object again still raises
  ''' PropertyChanged. The name passed must match the property name exactly, or listeners that
  ''' filter by name will miss the change.
  ''' </summary>
  Public Property docNum() As AttributeType
    Get
      Return Me.docNumField
    End Get
    Set
      Me.docNumField = value
      Me.RaisePropertyChanged("docNum")
    End Set
  End Property
  
  Public Property docItem() As AttributeType
    Get
      Return Me.docItemField
    End Get
    Set
      Me.docItemField = value
      Me.RaisePropertyChanged("docItem")
    End Set
  End Property
  
  Public Property vendPart() As AttributeType
    Get
      Return Me.vendPartField
    End Get
    Set
      Me.vendPartField = value
      Me.RaisePropertyChanged("vendPart")
    End Set
  End Property
  
  Public Property vendQty() As AttributeType
    Get
      Return Me.vendQtyField
    End Get
    Set
      Me.vendQtyField = value
      Me.RaisePropertyChanged("vendQty")
    End Set
  End Property
  
  Public Property recQty() As AttributeType
    Get
      Return Me.recQtyField
    End Get
    Set
      Me.recQtyField = value
      Me.RaisePropertyChanged("recQty")
    End Set
  End Property
  
  Public Property totDistQty() As AttributeType
    Get
      Return Me.totDistQtyField
    End Get
    Set
      Me.totDistQtyField = value
      Me.RaisePropertyChanged("totDistQty")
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
  
  Public Property poItem() As AttributeType
    Get
      Return Me.poItemField
    End Get
    Set
      Me.poItemField = value
      Me.RaisePropertyChanged("poItem")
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
  
  Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
  
  ''' <summary>
  ''' Raising an event that has no handlers does nothing in Visual Basic, so no null check is needed
  ''' here. The sender is always this instance, and the name string is passed through unchanged.
  ''' </summary>
  Protected Sub RaisePropertyChanged(ByVal propertyName As String)
    RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
  End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeIPoeFTypeDetails
  Inherits Object
  Implements System.ComponentModel.INotifyPropertyChanged
  
  ''' <summary>
  ''' Entries keep the order in which their elements appeared in the XML, and they are written back
  ''' in array order.
  ''' </summary>
  Private aeIPoeFInvoicedListListField() As AeIPoeFInvoicedListType
  
  Private aeIPoeRListField() As AeIPoeRType
  
  ''' <summary>
  ''' Serialized as a wrapper element named aeIPoeFInvoicedListList with one aeIPoeFInvoicedList
  ''' child per entry. Three entries give three children, an empty array gives an empty wrapper, and
  ''' Nothing leaves the wrapper out. Because IsNullable is false, Nothing entries inside the array
  ''' are skipped rather than written as nil.
  ''' </summary>
  <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeFInvoicedList", IsNullable:=false)>  _
  Public Property aeIPoeFInvoicedListList() As AeIPoeFInvoicedListType()
    Get
      Return Me.aeIPoeFInvoicedListListField
    End Get
    Set
      ' The setter keeps the caller's array itself rather than a copy. Later edits the caller
      ' makes to that array's elements show through this property without raising PropertyChanged.
      Me.aeIPoeFInvoicedListListField = value
      Me.RaisePropertyChanged("aeIPoeFInvoicedListList")
    End Set
  End Property
  
  ''' <summary>
  ''' Uses the same wrapper-and-item layout as the invoiced list, with each rejection record written
  ''' as an aeIPoeR child.
  ''' </summary>
  <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeR", IsNullable:=false)>  _
  Public Property aeIPoeRList() As AeIPoeRType()
    Get
      Return Me.aeIPoeRListField
    End Get
    Set
      Me.aeIPoeRListField = value
      Me.RaisePropertyChanged("aeIPoeRList")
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeIPoeFInvoicedListType
  Inherits Object
  Implements System.ComponentModel.INotifyPropertyChanged
  
  ''' <summary>
  ''' A record's attributes and details are separate child elements, and their Order values fix
  ''' attributes first and details second when the record is written.
  ''' </summary>
  Private attributesField As AeIPoeFInvoicedListTypeAttributes
  
  Private detailsField As AeIPoeFInvoicedListTypeDetails
  
  ''' <summary>
  ''' Once one element member has an Order, XmlSerializer requires every element member of the type
  ''' to have one. Any property added to this class therefore needs its own Order value, or the type
  ''' will fail to serialize.
  ''' </summary>
  <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
  Public Property attributes() As AeIPoeFInvoicedListTypeAttributes
    Get
      Return Me.attributesField
    End Get
    Set
      Me.attributesField = value
      Me.RaisePropertyChanged("attributes")
    End Set
  End Property
  
  ''' <summary>
  ''' The details class shown declares no properties. With only these members, an instance
  ''' serializes as an empty element, and XmlSerializer ignores any child content a reply places
  ''' inside it.
  ''' </summary>
  <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
  Public Property details() As AeIPoeFInvoicedListTypeDetails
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
Partial Public Class AeIPoeFInvoicedListTypeAttributes
  Inherits Object
  Implements System.ComponentModel.INotifyPropertyChanged
  
  ''' <summary>
  ''' Like the other attribute classes, these properties carry no Order, so the all-or-none
  ''' sequencing rule does not apply here. New properties can be added without one.
  ''' </summary>
  Private docNumField As AttributeType
  
  Private docItemField As AttributeType
  
  Private seqField As AttributeType
  
  Private revDisbDocNoField As AttributeType
  
  Private revDisbItemNoField As AttributeType
  
  Private invoiceTranxNoField As AttributeType
  
  Private invoiceLineSeqField As AttributeType
  
  Private invoiceSeqField As AttributeType
  
  Private disbDocNoField As AttributeType
  
  Private disbItemNoField As AttributeType
  
  Private rejectedField As AttributeType
  
  Private extUnitCostField As AttributeType
  
  Private editClerkField As AttributeType
  
  Private editDateField As AttributeType
  
  Private invoicedQtyField As AttributeType
  
  Public Property docNum() As AttributeType
    Get
      Return Me.docNumField
    End Get
    Set
      Me.docNumField = value
      Me.RaisePropertyChanged("docNum")
    End Set
  End Property
  
  Public Property docItem() As AttributeType
    Get
      Return Me.docItemField
    End Get
    Set
      Me.docItemField = value
      Me.RaisePropertyChanged("docItem")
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
  
  Public Property revDisbDocNo() As AttributeType
    Get
      Return Me.revDisbDocNoField
    End Get
    Set
      Me.revDisbDocNoField = value
      Me.RaisePropertyChanged("revDisbDocNo")
    End Set
  End Property
  
  Public Property revDisbItemNo() As AttributeType
    Get
      Return Me.revDisbItemNoField
    End Get
    Set
      Me.revDisbItemNoField = value
      Me.RaisePropertyChanged("revDisbItemNo")
    End Set
  End Property
  
  Public Property invoiceTranxNo() As AttributeType
    Get
      Return Me.invoiceTranxNoField
    End Get
    Set
      Me.invoiceTranxNoField = value
      Me.RaisePropertyChanged("invoiceTranxNo")
    End Set
  End Property
  
  Public Property invoiceLineSeq() As AttributeType
    Get
      Return Me.invoiceLineSeqField
    End Get
    Set
      Me.invoiceLineSeqField = value
      Me.RaisePropertyChanged("invoiceLineSeq")
    End Set
  End Property
  
  Public Property invoiceSeq() As AttributeType
    Get
      Return Me.invoiceSeqField
    End Get
    Set
      Me.invoiceSeqField = value
      Me.RaisePropertyChanged("invoiceSeq")
    End Set
  End Property
  
  Public Property disbDocNo() As AttributeType
    Get
      Return Me.disbDocNoField
    End Get
    Set
      Me.disbDocNoField = value
      Me.RaisePropertyChanged("disbDocNo")
    End Set
  End Property
  
  Public Property disbItemNo() As AttributeType
    Get
      Return Me.disbItemNoField
    End Get
    Set
      Me.disbItemNoField = value
      Me.RaisePropertyChanged("disbItemNo")
    End Set
  End Property
  
  Public Property rejected() As AttributeType
    Get
      Return Me.rejectedField
    End Get
    Set
      Me.rejectedField = value
      Me.RaisePropertyChanged("rejected")
    End Set
  End Property
  
  Public Property extUnitCost() As AttributeType
    Get
      Return Me.extUnitCostField
    End Get
    Set
      Me.extUnitCostField = value
      Me.RaisePropertyChanged("extUnitCost")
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
  
  Public Property editDate() As AttributeType
    Get
      Return Me.editDateField
    End Get
    Set
      Me.editDateField = value
      Me.RaisePropertyChanged("editDate")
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
Partial Public Class AeIPoeFInvoicedListTypeDetails
  Inherits Object
  Implements System.ComponentModel.INotifyPropertyChanged
  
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
Partial Public Class AeIPoeRType
  Inherits Object
  Implements System.ComponentModel.INotifyPropertyChanged
  
  ''' <summary>
  ''' Rejection records use the same two-part layout as invoiced-list records: attributes at Order 0
  ''' and details at Order 1, under the same all-or-none Order rule.
  ''' </summary>
  Private attributesField As AeIPoeRTypeAttributes
  
  Private detailsField As AeIPoeRTypeDetails
  
  <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
  Public Property attributes() As AeIPoeRTypeAttributes
    Get
      Return Me.attributesField
    End Get
    Set
      Me.attributesField = value
      Me.RaisePropertyChanged("attributes")
    End Set
  End Property
  
  <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
  Public Property details() As AeIPoeRTypeDetails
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
Partial Public Class AeIPoeRTypeAttributes
  Inherits Object
  Implements System.ComponentModel.INotifyPropertyChanged
  
  Private docNumField As AttributeType
  
  Private docItemField As AttributeType
  
  Private rejDateField As AttributeType
  
  Private rejQtyField As AttributeType
  
  Private descriptionField As AttributeType
  
  Private seqField As AttributeType
  
  Private rejectCodeField As AttributeType
  
  Private loginField As AttributeType
  
  Private editDateField As AttributeType
  
  Private editClerkField As AttributeType
  
  Public Property docNum() As AttributeType
    Get
      Return Me.docNumField
    End Get
    Set
      Me.docNumField = value
      Me.RaisePropertyChanged("docNum")
    End Set
  End Property
  
  Public Property docItem() As AttributeType
    Get
      Return Me.docItemField
    End Get
    Set
      Me.docItemField = value
      Me.RaisePropertyChanged("docItem")
    End Set
  End Property
  
  Public Property rejDate() As AttributeType
    Get
      Return Me.rejDateField
    End Get
    Set
      Me.rejDateField = value
      Me.RaisePropertyChanged("rejDate")
    End Set
  End Property
  
  Public Property rejQty() As AttributeType
    Get
      Return Me.rejQtyField
    End Get
    Set
      Me.rejQtyField = value
      Me.RaisePropertyChanged("rejQty")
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
  
  Public Property seq() As AttributeType
    Get
      Return Me.seqField
    End Get
    Set
      Me.seqField = value
      Me.RaisePropertyChanged("seq")
    End Set
  End Property
  
  Public Property rejectCode() As AttributeType
    Get
      Return Me.rejectCodeField
    End Get
    Set
      Me.rejectCodeField = value
      Me.RaisePropertyChanged("rejectCode")
    End Set
  End Property
  
  Public Property login() As AttributeType
    Get
      Return Me.loginField
    End Get
    Set
      Me.loginField = value
      Me.RaisePropertyChanged("login")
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
Partial Public Class AeIPoeRTypeDetails
  Inherits Object
  Implements System.ComponentModel.INotifyPropertyChanged
  
  Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
  
  Protected Sub RaisePropertyChanged(ByVal propertyName As String)
    RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
  End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeIRecEByKeyRequest
  
  ''' <summary>
  ''' With IsWrapped false, the message contract adds no wrapper element, so this single body member
  ''' becomes the SOAP body's content directly, in the service namespace. Order 0 makes it the first
  ''' body part.
  ''' </summary>
  <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
  Public findAeIRecEByKey As Global.OnlineForms.QUADALIN.findAeIRecEByKey
  
  ''' <summary>
  ''' The parameterless constructor leaves the key field Nothing until a caller assigns it.
  ''' </summary>
  Public Sub New()
    MyBase.New
  End Sub
  
  ''' <summary>
  ''' Stores the given key object in the public field without validation, so Nothing is accepted
  ''' here.
  ''' </summary>
  Public Sub New(ByVal findAeIRecEByKey As Global.OnlineForms.QUADALIN.findAeIRecEByKey)
    MyBase.New
    Me.findAeIRecEByKey = findAeIRecEByKey
  End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeIRecEByKeyResponse
  
  ''' <summary>
  ''' The record returned by the service is read straight from the unwrapped reply body into this
  ''' field.
  ''' </summary>
  <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
  Public aeIRecE As AeIRecEType
  
  Public Sub New()
    MyBase.New
  End Sub
  
  Public Sub New(ByVal aeIRecE As AeIRecEType)
    MyBase.New
    Me.aeIRecE = aeIRecE
  End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Partial Public Class findAeIRecEByKeyPortTypeClient
  Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeIRecEByKeyPortType)
  Implements OnlineForms.QUADALIN.findAeIRecEByKeyPortType
  
  ''' <summary>
  ''' With no arguments, ClientBase looks up the client endpoint for this contract in the
  ''' application configuration. Exactly one matching endpoint must be configured for this
  ''' constructor to succeed.
  ''' </summary>
  Public Sub New()
    MyBase.New
  End Sub
  
  ''' <summary>
  ''' Selects a named endpoint from configuration, which is needed when several endpoints are
  ''' defined for the contract.
  ''' </summary>
  Public Sub New(ByVal endpointConfigurationName As String)
    MyBase.New(endpointConfigurationName)
  End Sub
  
  ''' <summary>
  ''' Uses the named endpoint's binding and settings but sends to remoteAddress instead of the
  ''' configured address.
  ''' </summary>
  Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
    MyBase.New(endpointConfigurationName, remoteAddress)
  End Sub
  
  ''' <summary>
  ''' Same as the string overload, but takes an EndpointAddress object, which can also carry
  ''' identity and headers.
  ''' </summary>
  Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
    MyBase.New(endpointConfigurationName, remoteAddress)
  End Sub
  
  ''' <summary>
  ''' Builds the endpoint entirely in code from the binding and address, so no configuration entry
  ''' is read.
  ''' </summary>
  Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
    MyBase.New(binding, remoteAddress)
  End Sub
  
  ''' <summary>
  ''' Explicit implementation of the contract operation. It forwards the whole request message to
  ''' MyBase.Channel, the proxy that ClientBase creates and opens on first use, and blocks until the
  ''' reply arrives. SOAP faults and transport errors come back as exceptions from this call.
  ''' </summary>
  <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
  Public Function QUADALIN_findAeIRecEByKeyPortType_findAeIRecEByKey(ByVal request As OnlineForms.QUADALIN.findAeIRecEByKeyRequest) As OnlineForms.QUADALIN.findAeIRecEByKeyResponse Implements OnlineForms.QUADALIN.findAeIRecEByKeyPortType.findAeIRecEByKey
    Return MyBase.Channel.findAeIRecEByKey(request)
  End Function
  
  ''' <summary>
  ''' Wraps the key in a request message, sends it through the interface method, and unwraps the
  ''' reply so callers get the record directly. The parameter has a trailing 1 because, inside a
  ''' Visual Basic function, the function's own name refers to the return variable, so a parameter
  ''' may not share it.
  ''' </summary>
  Public Function findAeIRecEByKey(ByVal findAeIRecEByKey1 As Global.OnlineForms.QUADALIN.findAeIRecEByKey) As OnlineForms.QUADALIN.AeIRecEType
    Dim inValue As OnlineForms.QUADALIN.findAeIRecEByKeyRequest = New OnlineForms.QUADALIN.findAeIRecEByKeyRequest()
    inValue.findAeIRecEByKey = findAeIRecEByKey1
    ' The cast to the contract interface is needed because the interface method is exposed
    ' publicly under a different name; calling through the interface reaches that implementation.
    Dim retVal As OnlineForms.QUADALIN.findAeIRecEByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeIRecEByKeyPortType).findAeIRecEByKey(inValue)
    Return retVal.aeIRecE
  End Function
  
  <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
  Public Function QUADALIN_findAeIRecEByKeyPortType_findAeIRecEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeIRecEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIRecEByKeyResponse) Implements OnlineForms.QUADALIN.findAeIRecEByKeyPortType.findAeIRecEByKeyAsync
    ' Returns the channel's task without awaiting it, so faults from the service surface when the
    ' caller awaits the task, not at this call.
    Return MyBase.Channel.findAeIRecEByKeyAsync(request)
  End Function
  
  ''' <summary>
  ''' Asynchronous counterpart that builds the same request but returns the task of the whole
  ''' response message, not the record. Callers read aeIRecE from the awaited result. Its parameter
  ''' can reuse the key type's name because this function is named differently.
  ''' </summary>
  Public Function findAeIRecEByKeyAsync(ByVal findAeIRecEByKey As Global.OnlineForms.QUADALIN.findAeIRecEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIRecEByKeyResponse)
    Dim inValue As OnlineForms.QUADALIN.findAeIRecEByKeyRequest = New OnlineForms.QUADALIN.findAeIRecEByKeyRequest()
    inValue.findAeIRecEByKey = findAeIRecEByKey
    Return CType(Me,OnlineForms.QUADALIN.findAeIRecEByKeyPortType).findAeIRecEByKeyAsync(inValue)
  End Function
  
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class insertAeCInvD
  Inherits Object
  Implements System.ComponentModel.INotifyPropertyChanged
  
  ''' <summary>
  ''' The record to insert; with Order 0 it is the first and only element child of the message.
  ''' </summary>
  Private aeCInvDField As AeCInvDType
  
  Private facadeField As FacadeType
  
  ''' <summary>
  ''' Paired with facade under XmlSerializer's Specified convention. The facade attribute is written
  ''' only while this flag is True, and reading a message that contains facade sets the flag to
  ''' True.
  ''' </summary>
  Private facadeFieldSpecified As Boolean
  
  ''' <summary>
  ''' Starts facade at CONTRACT, but facadeSpecified still starts False, so a new instance sends no
  ''' facade attribute until facadeSpecified is set to True. Setting facade alone does not change
  ''' the flag and still leaves the attribute out.
  ''' </summary>
  Public Sub New()
    MyBase.New
    Me.facadeField = FacadeType.CONTRACT
  End Sub
  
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
  ''' Written as an XML attribute of the insertAeCInvD element rather than as a child, so the
  ''' element-ordering rule that applies to aeCInvD does not govern it.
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
  ''' XmlIgnore keeps this flag out of the XML, yet changing it still raises PropertyChanged like
  ''' any data property.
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
