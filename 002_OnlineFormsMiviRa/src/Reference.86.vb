' Defines XML-serializable payload classes and System.ServiceModel client proxies for four SOAP
' operations: one lookup by document and three write operations, an insert and two updates. A
' caller fills a payload object and passes it to a client's plain-named method. That method wraps
' the payload in a Request message contract, calls the interface member through a cast, and the
' interface member forwards to ClientBase.Channel. Each payload setter raises PropertyChanged. In
' the three write payloads, a facadeSpecified flag decides whether the facade attribute, whose
' default is set in the constructor, is written at all.
Option Strict On
Option Explicit On



''' <summary>
''' AnonymousType:=True makes XmlSerializer treat this class as the inline type of its parent
''' element, not as a named schema type. INotifyPropertyChanged lets bound UI or other listeners see
''' each assignment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Fifteen backing fields, all AttributeType. None of the properties below carries an Xml
    ''' attribute, so XmlSerializer writes each one as a child element named after the property, in
    ''' the class namespace.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private statusDateField As AttributeType
    
    Private statusTimeField As AttributeType
    
    Private loginField As AttributeType
    
    Private reasonCodeField As AttributeType
    
    Private refField As AttributeType
    
    Private commField As AttributeType
    
    Private qtyField As AttributeType
    
    Private totalField As AttributeType
    
    Private categoryField As AttributeType
    
    Private editDateField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every setter in this class follows the same order: store first, then raise PropertyChanged,
    ''' so handlers read the new value. The event fires even when the assigned value equals the old
    ''' one, and a Nothing assignment still notifies.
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
    
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property statusDate() As AttributeType
        Get
            Return Me.statusDateField
        End Get
        Set
            Me.statusDateField = value
            Me.RaisePropertyChanged("statusDate")
        End Set
    End Property
    
    Public Property statusTime() As AttributeType
        Get
            Return Me.statusTimeField
        End Get
        Set
            Me.statusTimeField = value
            Me.RaisePropertyChanged("statusTime")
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
    
    Public Property reasonCode() As AttributeType
        Get
            Return Me.reasonCodeField
        End Get
        Set
            Me.reasonCodeField = value
            Me.RaisePropertyChanged("reasonCode")
        End Set
    End Property
    
    ''' <summary>
    ''' The lowercase names here, such as ref and comm, are the XML element names on the wire.
    ''' Renaming a property would change the serialized element unless an XmlElement name is added.
    ''' </summary>
    Public Property ref() As AttributeType
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = value
            Me.RaisePropertyChanged("ref")
        End Set
    End Property
    
    Public Property comm() As AttributeType
        Get
            Return Me.commField
        End Get
        Set
            Me.commField = value
            Me.RaisePropertyChanged("comm")
        End Set
    End Property
    
    Public Property qty() As AttributeType
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = value
            Me.RaisePropertyChanged("qty")
        End Set
    End Property
    
    Public Property total() As AttributeType
        Get
            Return Me.totalField
        End Get
        Set
            Me.totalField = value
            Me.RaisePropertyChanged("total")
        End Set
    End Property
    
    Public Property category() As AttributeType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
            Me.RaisePropertyChanged("category")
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
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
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
    
    ''' <summary>
    ''' In VB, RaiseEvent does nothing when no handler is attached, so no null check is needed
    ''' before raising. It is Protected so that a derived class can raise notifications for its own
    ''' members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members. An instance serializes as an empty element, and the class carries only the
''' change-notification plumbing, which nothing inside it ever triggers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=false puts the single body member directly in the SOAP body, with no extra wrapper
''' element named after the operation. The body member's own element is therefore the outermost
''' element sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPstEByDocumentRequest
    
    ''' <summary>
    ''' Order:=0 fixes this as the first and only body part. The namespace must match the service's
    ''' schema, or the server will not recognize the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPstEByDocument As OnlineForms.MiviRa.findAePPstEByDocument
    
    ''' <summary>
    ''' The parameterless constructor leaves the payload field Nothing. The plain-named client
    ''' method below uses this constructor and assigns the field afterward.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAePPstEByDocument As OnlineForms.MiviRa.findAePPstEByDocument)
        MyBase.New
        Me.findAePPstEByDocument = findAePPstEByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPstEByDocumentResponse
    
    ''' <summary>
    ''' XmlArrayItem names each array entry aePPstE. IsNullable:=false means a Nothing entry is left
    ''' out of the XML instead of being written with xsi:nil.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePPstE", IsNullable:=false)>  _
    Public aePPstEList() As AePPstEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference itself, so later changes to that array are visible
    ''' through aePPstEList.
    ''' </summary>
    Public Sub New(ByVal aePPstEList() As AePPstEType)
        MyBase.New
        Me.aePPstEList = aePPstEList
    End Sub
End Class

''' <summary>
''' Typed client for the lookup operation. ClientBase builds and owns the channel, so the instance
''' should be closed or aborted by the caller once it is done.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePPstEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAePPstEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAePPstEByDocumentPortType
    
    ''' <summary>
    ''' These five constructors cover the ClientBase options. With no arguments, the endpoint comes
    ''' from the single matching configuration entry. A name picks a named configuration entry, and
    ''' the address overloads replace that entry's address. The binding overload needs no
    ''' configuration at all.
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
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the interface member under a prefixed name, and EditorBrowsable Advanced hides it
    ''' from IntelliSense. It passes the request message straight to the channel proxy, where
    ''' transport errors and SOAP faults surface as exceptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePPstEByDocumentPortType_findAePPstEByDocument(ByVal request As OnlineForms.MiviRa.findAePPstEByDocumentRequest) As OnlineForms.MiviRa.findAePPstEByDocumentResponse Implements OnlineForms.MiviRa.findAePPstEByDocumentPortType.findAePPstEByDocument
        Return MyBase.Channel.findAePPstEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience form: it takes the bare payload and returns only the array from the response. It
    ''' hands back the response's array reference without copying it.
    ''' </summary>
    Public Function findAePPstEByDocument(ByVal findAePPstEByDocument1 As OnlineForms.MiviRa.findAePPstEByDocument) As OnlineForms.MiviRa.AePPstEType()
        Dim inValue As OnlineForms.MiviRa.findAePPstEByDocumentRequest = New OnlineForms.MiviRa.findAePPstEByDocumentRequest()
        inValue.findAePPstEByDocument = findAePPstEByDocument1
        ' The cast to the port-type interface is how this class reaches its own interface
        ' implementation, because that implementation is exposed under the prefixed name above.
        Dim retVal As OnlineForms.MiviRa.findAePPstEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAePPstEByDocumentPortType).findAePPstEByDocument(inValue)
        Return retVal.aePPstEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePPstEByDocumentPortType_findAePPstEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAePPstEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAePPstEByDocumentResponse) Implements OnlineForms.MiviRa.findAePPstEByDocumentPortType.findAePPstEByDocumentAsync
        ' Returns the channel's task directly, so faults appear when the task is awaited rather
        ' than when this method is called.
        Return MyBase.Channel.findAePPstEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this returns the whole response message. After awaiting, the
    ''' caller reads aePPstEList.
    ''' </summary>
    Public Function findAePPstEByDocumentAsync(ByVal findAePPstEByDocument As OnlineForms.MiviRa.findAePPstEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAePPstEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAePPstEByDocumentRequest = New OnlineForms.MiviRa.findAePPstEByDocumentRequest()
        inValue.findAePPstEByDocument = findAePPstEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAePPstEByDocumentPortType).findAePPstEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the insert operation. It carries one data element, plus a facade attribute that is
''' written only when facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCpPrjActivity
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order:=0 on its property makes this the first child element. It starts as Nothing until the
    ''' caller assigns it.
    ''' </summary>
    Private aeCpPrjActivityField As AeCpPrjActivityType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Defaults to False. XmlSerializer's Specified convention therefore omits the facade
    ''' attribute, even though the constructor has set facade to a value.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to CP. Example: a new instance with only aeCpPrjActivity set serializes
        ' with no facade attribute. After facadeSpecified = True, the same object serializes with
        ' facade carrying this value.
        Me.facadeField = FacadeType.CP
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPrjActivity() As AeCpPrjActivityType
        Get
            Return Me.aeCpPrjActivityField
        End Get
        Set
            Me.aeCpPrjActivityField = value
            Me.RaisePropertyChanged("aeCpPrjActivity")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute writes facade as an attribute on this payload's element, not as a child
    ''' element.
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer reads it to decide whether to
    ''' write facade, and sets it to True when it deserializes a facade attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting facade does not touch this flag, and setting this flag does not touch
            ' facade. The two must be set separately to get the attribute written.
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
''' Message contract for the insert call. As with the lookup request, it is unwrapped, so the
''' payload element goes directly into the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeCpPrjActivityRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCpPrjActivity As OnlineForms.MiviRa.insertAeCpPrjActivity
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeCpPrjActivity As OnlineForms.MiviRa.insertAeCpPrjActivity)
        MyBase.New
        Me.insertAeCpPrjActivity = insertAeCpPrjActivity
    End Sub
End Class

''' <summary>
''' Client for the insert operation. It has the same constructor set and the same call path as the
''' lookup client above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCpPrjActivityPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeCpPrjActivityPortType)
    Implements OnlineForms.MiviRa.insertAeCpPrjActivityPortType
    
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
    ''' The reply is typed updateAePPhsPredResponse, the same response message class used by the two
    ''' update clients below. Its success member is all the convenience method returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCpPrjActivityPortType_insertAeCpPrjActivity(ByVal request As OnlineForms.MiviRa.insertAeCpPrjActivityRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeCpPrjActivityPortType.insertAeCpPrjActivity
        Return MyBase.Channel.insertAeCpPrjActivity(request)
    End Function
    
    ''' <summary>
    ''' Builds the request, calls through the interface, and returns just retVal.success. The rest
    ''' of the response message is discarded.
    ''' </summary>
    Public Function insertAeCpPrjActivity(ByVal insertAeCpPrjActivity1 As OnlineForms.MiviRa.insertAeCpPrjActivity) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeCpPrjActivityRequest = New OnlineForms.MiviRa.insertAeCpPrjActivityRequest()
        inValue.insertAeCpPrjActivity = insertAeCpPrjActivity1
        ' Any fault or transport failure throws here, before retVal is read.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeCpPrjActivityPortType).insertAeCpPrjActivity(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCpPrjActivityPortType_insertAeCpPrjActivityAsync(ByVal request As OnlineForms.MiviRa.insertAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeCpPrjActivityPortType.insertAeCpPrjActivityAsync
        Return MyBase.Channel.insertAeCpPrjActivityAsync(request)
    End Function
    
    ''' <summary>
    ''' The async form returns the full response task instead of unwrapping success. Callers read
    ''' success after awaiting.
    ''' </summary>
    Public Function insertAeCpPrjActivityAsync(ByVal insertAeCpPrjActivity As OnlineForms.MiviRa.insertAeCpPrjActivity) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeCpPrjActivityRequest = New OnlineForms.MiviRa.insertAeCpPrjActivityRequest()
        inValue.insertAeCpPrjActivity = insertAeCpPrjActivity
        Return CType(Me,OnlineForms.MiviRa.insertAeCpPrjActivityPortType).insertAeCpPrjActivityAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the first update operation. It has the same layout as the insert payload, with a
''' different data element and a different default facade.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeXSubE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeXSubEField As AeXSubEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so facade is omitted from the XML until the caller sets this flag True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default facade here is SYSADMIN. It reaches the wire only if facadeSpecified is
        ' True, because XmlSerializer skips the attribute otherwise.
        Me.facadeField = FacadeType.SYSADMIN
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeXSubE() As AeXSubEType
        Get
            Return Me.aeXSubEField
        End Get
        Set
            Me.aeXSubEField = value
            Me.RaisePropertyChanged("aeXSubE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute of this element. Changing it also raises PropertyChanged, but it
    ''' leaves facadeSpecified unchanged.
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
''' Unwrapped message contract that places the updateAeXSubE payload directly in the SOAP body as
''' its only part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeXSubERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeXSubE As OnlineForms.MiviRa.updateAeXSubE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the payload reference as given, without copying it. The client methods below use the
    ''' parameterless constructor and assign the field instead.
    ''' </summary>
    Public Sub New(ByVal updateAeXSubE As OnlineForms.MiviRa.updateAeXSubE)
        MyBase.New
        Me.updateAeXSubE = updateAeXSubE
    End Sub
End Class

''' <summary>
''' Client for the first update operation. Its constructors and call path match the insert client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeXSubEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeXSubEPortType)
    Implements OnlineForms.MiviRa.updateAeXSubEPortType
    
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
    ''' Explicit interface implementation. It forwards the request message to the channel and
    ''' returns the shared updateAePPhsPredResponse type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeXSubEPortType_updateAeXSubE(ByVal request As OnlineForms.MiviRa.updateAeXSubERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeXSubEPortType.updateAeXSubE
        Return MyBase.Channel.updateAeXSubE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, calls through the interface cast, and returns only the success member of
    ''' the response.
    ''' </summary>
    Public Function updateAeXSubE(ByVal updateAeXSubE1 As OnlineForms.MiviRa.updateAeXSubE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeXSubERequest = New OnlineForms.MiviRa.updateAeXSubERequest()
        inValue.updateAeXSubE = updateAeXSubE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeXSubEPortType).updateAeXSubE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeXSubEPortType_updateAeXSubEAsync(ByVal request As OnlineForms.MiviRa.updateAeXSubERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeXSubEPortType.updateAeXSubEAsync
        Return MyBase.Channel.updateAeXSubEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the unawaited task of the full response. A fault is observed only when the task is
    ''' awaited.
    ''' </summary>
    Public Function updateAeXSubEAsync(ByVal updateAeXSubE As OnlineForms.MiviRa.updateAeXSubE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeXSubERequest = New OnlineForms.MiviRa.updateAeXSubERequest()
        inValue.updateAeXSubE = updateAeXSubE
        Return CType(Me,OnlineForms.MiviRa.updateAeXSubEPortType).updateAeXSubEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the second update operation. It has the same shape as the other write payloads, with
''' FINANCE as its default facade.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeSFndC
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSFndCField As AeSFndCType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' False by default. Under the Specified convention the facade attribute is absent from the
    ''' request unless this is set True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to FINANCE. If this default is changed, it will only be seen on the wire
        ' by callers who also set facadeSpecified.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
    ''' <summary>
    ''' Order:=0 makes aeSFndC the first child element. It remains Nothing until assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFndC() As AeSFndCType
        Get
            Return Me.aeSFndCField
        End Get
        Set
            Me.aeSFndCField = value
            Me.RaisePropertyChanged("aeSFndC")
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
''' Message contract for the second update call. The payload is the only body part, and it is not
''' wrapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeSFndCRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSFndC As OnlineForms.MiviRa.updateAeSFndC
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeSFndC As OnlineForms.MiviRa.updateAeSFndC)
        MyBase.New
        Me.updateAeSFndC = updateAeSFndC
    End Sub
End Class

''' <summary>
''' Client for the second update operation. The caller owns its channel lifetime.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSFndCPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeSFndCPortType)
    Implements OnlineForms.MiviRa.updateAeSFndCPortType
    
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
    ''' Sends the request message over ClientBase.Channel and returns the response unchanged. This
    ''' member is hidden from IntelliSense, but it can still be called directly.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSFndCPortType_updateAeSFndC(ByVal request As OnlineForms.MiviRa.updateAeSFndCRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeSFndCPortType.updateAeSFndC
        Return MyBase.Channel.updateAeSFndC(request)
    End Function
    
    ''' <summary>
    ''' The synchronous convenience call reduces the reply to its success member. A failed call
    ''' throws instead of returning.
    ''' </summary>
    Public Function updateAeSFndC(ByVal updateAeSFndC1 As OnlineForms.MiviRa.updateAeSFndC) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeSFndCRequest = New OnlineForms.MiviRa.updateAeSFndCRequest()
        inValue.updateAeSFndC = updateAeSFndC1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeSFndCPortType).updateAeSFndC(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSFndCPortType_updateAeSFndCAsync(ByVal request As OnlineForms.MiviRa.updateAeSFndCRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeSFndCPortType.updateAeSFndCAsync
        Return MyBase.Channel.updateAeSFndCAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request as the synchronous form, but returns the task of the full response
    ''' for the caller to await and unwrap.
    ''' </summary>
    Public Function updateAeSFndCAsync(ByVal updateAeSFndC As OnlineForms.MiviRa.updateAeSFndC) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeSFndCRequest = New OnlineForms.MiviRa.updateAeSFndCRequest()
        inValue.updateAeSFndC = updateAeSFndC
        Return CType(Me,OnlineForms.MiviRa.updateAeSFndCPortType).updateAeSFndCAsync(inValue)
    End Function
End Class
