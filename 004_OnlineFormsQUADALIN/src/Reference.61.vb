
''' <summary>
''' Defines the SOAP message contracts, XML data classes and WCF client proxies that a caller uses
''' to send records to a remote service and read its replies. For each of the three client classes,
''' a convenience method takes a body object and wraps it in a Request message contract. It sends
''' that request through the ClientBase channel by way of the explicit port-type implementation,
''' then takes one field out of the reply. The body and data classes raise PropertyChanged from
''' every setter, so bound forms can follow edits. Their XmlSerializer attributes fix element order
''' and decide whether a value is written as an element or an attribute. Each body class sets its
''' facade value in its constructor, but that attribute reaches the XML only once the matching
''' facadeSpecified flag is set to True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePPstEByDocumentResponse
    
    ''' <summary>
    ''' With IsWrapped false, this array is the reply body itself, with no extra wrapper element
    ''' around it. Each entry is read from an aePPstE child element. If the reply has no list
    ''' element, the field stays Nothing, so callers of findAePPstEByDocument must check for Nothing
    ''' before reading it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePPstE", IsNullable:=false)>  _
    Public aePPstEList() As AePPstEType
    
    ''' <summary>
    ''' WCF needs this parameterless constructor to build the reply object before it fills
    ''' aePPstEList from the message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference as it is, so changes made to the array later show
    ''' through this response.
    ''' </summary>
    Public Sub New(ByVal aePPstEList() As AePPstEType)
        MyBase.New
        Me.aePPstEList = aePPstEList
    End Sub
End Class

''' <summary>
''' Proxy for the find operation. The ClientBase base class owns the channel, opens it on first use
''' and must be closed or aborted by the caller when finished.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAePPstEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePPstEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAePPstEByDocumentPortType
    
    ''' <summary>
    ''' Takes the binding and address from the single client endpoint in configuration that is
    ''' declared for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration. The name must match an entry declared
    ''' for this contract, or construction throws.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named configuration for the binding but replaces its address with the given URI
    ''' string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Skips configuration entirely, so the binding and address supplied by code fully define the
    ''' endpoint.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation, hidden from IntelliSense. It passes the full message
    ''' contract straight to the channel, and the convenience methods below route through it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePPstEByDocumentPortType_findAePPstEByDocument(ByVal request As OnlineForms.QUADALIN.findAePPstEByDocumentRequest) As OnlineForms.QUADALIN.findAePPstEByDocumentResponse Implements OnlineForms.QUADALIN.findAePPstEByDocumentPortType.findAePPstEByDocument
        Return MyBase.Channel.findAePPstEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience entry point. It hides the message contract so callers work with the
    ''' body object and the result array only.
    ''' </summary>
    Public Function findAePPstEByDocument(ByVal findAePPstEByDocument1 As OnlineForms.QUADALIN.findAePPstEByDocument) As OnlineForms.QUADALIN.AePPstEType()
        ' A fresh request is built on each call, so no request state is shared between calls on
        ' one client.
        Dim inValue As OnlineForms.QUADALIN.findAePPstEByDocumentRequest = New OnlineForms.QUADALIN.findAePPstEByDocumentRequest()
        inValue.findAePPstEByDocument = findAePPstEByDocument1
        ' Casting Me to the port-type interface dispatches to the explicit implementation above
        ' rather than calling this overload again. Fault and communication exceptions from the
        ' channel propagate to the caller unchanged.
        Dim retVal As OnlineForms.QUADALIN.findAePPstEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePPstEByDocumentPortType).findAePPstEByDocument(inValue)
        ' Returns only the array. With an empty reply this is Nothing, not an empty array.
        Return retVal.aePPstEList
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation. It returns the channel's Task
    ''' without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePPstEByDocumentPortType_findAePPstEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPstEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPstEByDocumentResponse) Implements OnlineForms.QUADALIN.findAePPstEByDocumentPortType.findAePPstEByDocumentAsync
        Return MyBase.Channel.findAePPstEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous method, this returns the whole response message, so callers read
    ''' aePPstEList from the Task result themselves.
    ''' </summary>
    Public Function findAePPstEByDocumentAsync(ByVal findAePPstEByDocument As OnlineForms.QUADALIN.findAePPstEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPstEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAePPstEByDocumentRequest = New OnlineForms.QUADALIN.findAePPstEByDocumentRequest()
        inValue.findAePPstEByDocument = findAePPstEByDocument
        ' Any exception from the call surfaces when the Task is awaited, not here.
        Return CType(Me,OnlineForms.QUADALIN.findAePPstEByDocumentPortType).findAePPstEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the update request. AnonymousType means the XML has no named schema type for it; it
''' appears only as the content of its element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAePlanProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Element content of the request; Nothing leaves the element out of the message.
    ''' </summary>
    Private aePlanProEField As AePlanProEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Serializer flag paired with facade by the XmlSerializer Specified naming rule. It starts
    ''' False, so facade is left out of the XML until this is set.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Sets the default facade to WORKMGT. Because facadeSpecified stays False, a new instance
        ' sends no facade attribute. For example, after New() and no further calls the XML has no
        ' facade, but after setting facadeSpecified = True it carries facade with the WORKMGT
        ' value.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Order 0 makes this the first child element, as the service schema requires.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePlanProE() As AePlanProEType
        Get
            Return Me.aePlanProEField
        End Get
        Set
            Me.aePlanProEField = value
            Me.RaisePropertyChanged("aePlanProE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the body element, not as a child element, and only when
    ''' facadeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning a value here does not set facadeSpecified. Callers must set both, or the
            ' new value is never sent.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer reads it only to decide
    ''' whether to emit facade.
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
    ''' Raised from each setter, even when the new value equals the old one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters cost little on objects
    ''' nobody is bound to.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract: the single body member becomes the SOAP body element directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAePlanProERequest
    
    ''' <summary>
    ''' The update payload. If it is Nothing, the SOAP body carries no payload element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePlanProE As OnlineForms.QUADALIN.updateAePlanProE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAePlanProE As OnlineForms.QUADALIN.updateAePlanProE)
        MyBase.New
        Me.updateAePlanProE = updateAePlanProE
    End Sub
End Class

''' <summary>
''' Proxy for the update operation, built the same way as the find client: constructors for
''' configuration or code-supplied endpoints, an explicit channel-forwarding implementation and
''' convenience wrappers.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAePlanProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePlanProEPortType)
    Implements OnlineForms.QUADALIN.updateAePlanProEPortType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Declared by the port-type interface to return updateAePPhsPredResponse, the same reply type
    ''' the insert operation uses. Both read only its success member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAePlanProEPortType_updateAePlanProE(ByVal request As OnlineForms.QUADALIN.updateAePlanProERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePlanProEPortType.updateAePlanProE
        Return MyBase.Channel.updateAePlanProE(request)
    End Function
    
    ''' <summary>
    ''' Returns the service's success value from the reply rather than the reply message itself.
    ''' </summary>
    Public Function updateAePlanProE(ByVal updateAePlanProE1 As OnlineForms.QUADALIN.updateAePlanProE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAePlanProERequest = New OnlineForms.QUADALIN.updateAePlanProERequest()
        inValue.updateAePlanProE = updateAePlanProE1
        ' Calls through the interface cast, so the explicit implementation forwards the request to
        ' the channel.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePlanProEPortType).updateAePlanProE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAePlanProEPortType_updateAePlanProEAsync(ByVal request As OnlineForms.QUADALIN.updateAePlanProERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePlanProEPortType.updateAePlanProEAsync
        Return MyBase.Channel.updateAePlanProEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole reply Task; callers read success from its result after awaiting it.
    ''' </summary>
    Public Function updateAePlanProEAsync(ByVal updateAePlanProE As OnlineForms.QUADALIN.updateAePlanProE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAePlanProERequest = New OnlineForms.QUADALIN.updateAePlanProERequest()
        inValue.updateAePlanProE = updateAePlanProE
        Return CType(Me,OnlineForms.QUADALIN.updateAePlanProEPortType).updateAePlanProEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the insert request, built like the update body but with an AeIAqrRType payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeIAqrR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeIAqrRField As AeIAqrRType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Default facade here is INVENTORY. As with the other bodies, it is sent only after
        ' facadeSpecified is set to True.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIAqrR() As AeIAqrRType
        Get
            Return Me.aeIAqrRField
        End Get
        Set
            Me.aeIAqrRField = value
            Me.RaisePropertyChanged("aeIAqrR")
        End Set
    End Property
    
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
    ''' Start-up value False. Leaving it False drops the facade attribute from the serialized XML
    ''' even though the constructor assigned a value.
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
''' Named XML type for the insert payload. It has two parts, written in the order attributes then
''' details.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIAqrRType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeIAqrRTypeAttributes
    
    Private detailsField As AeIAqrRTypeDetails
    
    ''' <summary>
    ''' Order 0: the attributes element must come before details in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIAqrRTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1: written after attributes. Nothing leaves it out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIAqrRTypeDetails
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
''' Flat set of named values for the insert payload. Each member is an AttributeType and is
''' serialized as a child element named after its property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIAqrRTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field starts as Nothing, and a Nothing property is left out of the XML, so
    ''' callers set only the values they mean to send.
    ''' </summary>
    Private transNumField As AttributeType
    
    Private warehouseField As AttributeType
    
    Private binField As AttributeType
    
    Private unitCostField As AttributeType
    
    Private invPartField As AttributeType
    
    Private invPartQtyField As AttributeType
    
    Private vendorPartField As AttributeType
    
    Private vendorPartQtyField As AttributeType
    
    Private reqNoField As AttributeType
    
    Private invNoField As AttributeType
    
    Private cashNoField As AttributeType
    
    Private batchNoField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private loginField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private paymentDateField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private invDateField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private uomField As AttributeType
    
    Private transDateField As AttributeType
    
    Private postDateField As AttributeType
    
    Private postedYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private poCodeField As AttributeType
    
    Private poLineItemField As AttributeType
    
    Private poLineUnitCostField As AttributeType
    
    ''' <summary>
    ''' Every property here repeats one pattern: store the value, then raise PropertyChanged with
    ''' the property's own name, which is also its XML element name.
    ''' </summary>
    Public Property transNum() As AttributeType
        Get
            Return Me.transNumField
        End Get
        Set
            Me.transNumField = value
            Me.RaisePropertyChanged("transNum")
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
    
    Public Property bin() As AttributeType
        Get
            Return Me.binField
        End Get
        Set
            Me.binField = value
            Me.RaisePropertyChanged("bin")
        End Set
    End Property
    
    Public Property unitCost() As AttributeType
        Get
            Return Me.unitCostField
        End Get
        Set
            Me.unitCostField = value
            Me.RaisePropertyChanged("unitCost")
        End Set
    End Property
    
    Public Property invPart() As AttributeType
        Get
            Return Me.invPartField
        End Get
        Set
            Me.invPartField = value
            Me.RaisePropertyChanged("invPart")
        End Set
    End Property
    
    Public Property invPartQty() As AttributeType
        Get
            Return Me.invPartQtyField
        End Get
        Set
            Me.invPartQtyField = value
            Me.RaisePropertyChanged("invPartQty")
        End Set
    End Property
    
    Public Property vendorPart() As AttributeType
        Get
            Return Me.vendorPartField
        End Get
        Set
            Me.vendorPartField = value
            Me.RaisePropertyChanged("vendorPart")
        End Set
    End Property
    
    Public Property vendorPartQty() As AttributeType
        Get
            Return Me.vendorPartQtyField
        End Get
        Set
            Me.vendorPartQtyField = value
            Me.RaisePropertyChanged("vendorPartQty")
        End Set
    End Property
    
    Public Property reqNo() As AttributeType
        Get
            Return Me.reqNoField
        End Get
        Set
            Me.reqNoField = value
            Me.RaisePropertyChanged("reqNo")
        End Set
    End Property
    
    Public Property invNo() As AttributeType
        Get
            Return Me.invNoField
        End Get
        Set
            Me.invNoField = value
            Me.RaisePropertyChanged("invNo")
        End Set
    End Property
    
    Public Property cashNo() As AttributeType
        Get
            Return Me.cashNoField
        End Get
        Set
            Me.cashNoField = value
            Me.RaisePropertyChanged("cashNo")
        End Set
    End Property
    
    Public Property batchNo() As AttributeType
        Get
            Return Me.batchNoField
        End Get
        Set
            Me.batchNoField = value
            Me.RaisePropertyChanged("batchNo")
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
    
    Public Property login() As AttributeType
        Get
            Return Me.loginField
        End Get
        Set
            Me.loginField = value
            Me.RaisePropertyChanged("login")
        End Set
    End Property
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property paymentDate() As AttributeType
        Get
            Return Me.paymentDateField
        End Get
        Set
            Me.paymentDateField = value
            Me.RaisePropertyChanged("paymentDate")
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
    
    Public Property invDate() As AttributeType
        Get
            Return Me.invDateField
        End Get
        Set
            Me.invDateField = value
            Me.RaisePropertyChanged("invDate")
        End Set
    End Property
    
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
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
    
    Public Property transDate() As AttributeType
        Get
            Return Me.transDateField
        End Get
        Set
            Me.transDateField = value
            Me.RaisePropertyChanged("transDate")
        End Set
    End Property
    
    Public Property postDate() As AttributeType
        Get
            Return Me.postDateField
        End Get
        Set
            Me.postDateField = value
            Me.RaisePropertyChanged("postDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Carried as an AttributeType like the other members, not as a Boolean, so its content follows
    ''' whatever AttributeType holds.
    ''' </summary>
    Public Property postedYn() As AttributeType
        Get
            Return Me.postedYnField
        End Get
        Set
            Me.postedYnField = value
            Me.RaisePropertyChanged("postedYn")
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
    
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    Public Property poLineItem() As AttributeType
        Get
            Return Me.poLineItemField
        End Get
        Set
            Me.poLineItemField = value
            Me.RaisePropertyChanged("poLineItem")
        End Set
    End Property
    
    Public Property poLineUnitCost() As AttributeType
        Get
            Return Me.poLineUnitCostField
        End Get
        Set
            Me.poLineUnitCostField = value
            Me.RaisePropertyChanged("poLineUnitCost")
        End Set
    End Property
    
    ''' <summary>
    ''' Shared by all properties of this class; handlers tell the members apart by PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so an instance serializes as an empty details element and its change
''' event is never raised.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIAqrRTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request for the insert operation; the insertAeIAqrR body becomes the SOAP body element
''' directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeIAqrRRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeIAqrR As OnlineForms.QUADALIN.insertAeIAqrR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps a reference to the caller's body object, so edits made to it before the send are
    ''' included.
    ''' </summary>
    Public Sub New(ByVal insertAeIAqrR As OnlineForms.QUADALIN.insertAeIAqrR)
        MyBase.New
        Me.insertAeIAqrR = insertAeIAqrR
    End Sub
End Class

''' <summary>
''' Proxy for the insert operation, using the same call path as the update client.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeIAqrRPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeIAqrRPortType)
    Implements OnlineForms.QUADALIN.insertAeIAqrRPortType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Forwards the message contract to the channel as it is. The reply type is the same one the
    ''' update operation returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeIAqrRPortType_insertAeIAqrR(ByVal request As OnlineForms.QUADALIN.insertAeIAqrRRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeIAqrRPortType.insertAeIAqrR
        Return MyBase.Channel.insertAeIAqrR(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body, sends it and returns only success, in the same steps as updateAePlanProE.
    ''' </summary>
    Public Function insertAeIAqrR(ByVal insertAeIAqrR1 As OnlineForms.QUADALIN.insertAeIAqrR) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAeIAqrRRequest = New OnlineForms.QUADALIN.insertAeIAqrRRequest()
        inValue.insertAeIAqrR = insertAeIAqrR1
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeIAqrRPortType).insertAeIAqrR(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeIAqrRPortType_insertAeIAqrRAsync(ByVal request As OnlineForms.QUADALIN.insertAeIAqrRRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeIAqrRPortType.insertAeIAqrRAsync
        Return MyBase.Channel.insertAeIAqrRAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the full reply, so the caller reads success after awaiting it.
    ''' </summary>
    Public Function insertAeIAqrRAsync(ByVal insertAeIAqrR As OnlineForms.QUADALIN.insertAeIAqrR) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeIAqrRRequest = New OnlineForms.QUADALIN.insertAeIAqrRRequest()
        inValue.insertAeIAqrR = insertAeIAqrR
        Return CType(Me,OnlineForms.QUADALIN.insertAeIAqrRPortType).insertAeIAqrRAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the save request. It pairs an AeCApiPrjEType payload with a Boolean element, and its
''' facade defaults to PURCHASING.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class saveAdjustment
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCApiPrjEField As AeCApiPrjEType
    
    ''' <summary>
    ''' Value type with no Specified companion, so the boolean element is always written, as false
    ''' when never set.
    ''' </summary>
    Private booleanField As Boolean
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Default facade value. It is left out of the XML unless facadeSpecified is True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiPrjE() As AeCApiPrjEType
        Get
            Return Me.aeCApiPrjEField
        End Get
        Set
            Me.aeCApiPrjEField = value
            Me.RaisePropertyChanged("aeCApiPrjE")
        End Set
    End Property
    
    ''' <summary>
    ''' Brackets are needed because Boolean is a Visual Basic keyword. The XML element is still
    ''' named boolean and comes second, after aeCApiPrjE.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property [boolean]() As Boolean
        Get
            Return Me.booleanField
        End Get
        Set
            Me.booleanField = value
            ' The event name matches the XML element name, not the bracketed identifier.
            Me.RaisePropertyChanged("boolean")
        End Set
    End Property
    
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
    ''' Excluded from the XML. It only controls whether facade is emitted.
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
''' Unwrapped message contract for the save operation, shaped like the other Request classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class saveAdjustmentRequest
    
    ''' <summary>
    ''' The body of the save message, sent as the SOAP body element with no wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public saveAdjustment As OnlineForms.QUADALIN.saveAdjustment
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the body by reference, so the request sees any later edits the caller makes to it.
    ''' </summary>
    Public Sub New(ByVal saveAdjustment As OnlineForms.QUADALIN.saveAdjustment)
        MyBase.New
        Me.saveAdjustment = saveAdjustment
    End Sub
End Class
