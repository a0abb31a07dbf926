' Defines the data classes and SOAP service clients for three service operations: looking up
' AeIWhsE records, looking up AePProE records, and updating an AeCpExtE record. The data classes
' mirror XML elements through XmlSerializer attributes and raise PropertyChanged on every property
' set. The request classes each wrap one data object as the SOAP body. Each client's public method
' wraps its argument in a request, calls its own interface implementation through a cast, and that
' implementation hands the request to the WCF channel. The synchronous client methods unwrap a
' single member of the reply, while the Async methods return the whole response object. Option
' Strict and Option Explicit make every narrowing conversion and every variable declaration
' explicit.
Option Strict On
Option Explicit On



''' <summary>
''' Pairs an attributes object with a details object under a named XML type in the service
''' namespace; Serializable also lets the instance be copied by the runtime's binary formatters, and
''' DebuggerStepThrough makes the debugger step over its property bodies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIWhsSecurityType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes child; when it is Nothing, XmlSerializer leaves the attributes element
    ''' out of the XML instead of writing an empty one.
    ''' </summary>
    Private attributesField As AeIWhsSecurityTypeAttributes
    
    Private detailsField As AeIWhsSecurityTypeDetails
    
    ''' <summary>
    ''' XmlSerializer writes attributes before details and expects that order when reading; once any
    ''' member of a class carries Order, every serialized member must, so a new property here would
    ''' need Order:=2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIWhsSecurityTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The event is raised after the field is stored, so a handler that reads the property
            ' sees the new value; it is raised even when the new value equals the old one.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIWhsSecurityTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' VB backs this event with a hidden delegate field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means that, if another thread removes the last
        ' handler between the test and the call, the call still uses the non-Nothing copy.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Is binds tighter than Not, so this reads as Not (handler Is Nothing); with no
        ' subscribers, a setter only stores the value.
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' AnonymousType makes the schema define this element inline inside its parent, with no type name
''' of its own, so it appears only as the attributes child of AeIWhsSecurityType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeIWhsSecurityTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' None of the four AttributeType members carries an Order, so XmlSerializer uses declaration
    ''' order: warehouse, roleId, editDate, editClerk; reordering these properties changes the XML
    ''' sequence.
    ''' </summary>
    Private warehouseField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            ' The string passed must match the property name exactly, because data-binding
            ' listeners compare it against property names; a rename has to update the literal too.
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Declares no data members, so XmlSerializer writes it as an empty details element and reads any
''' details element into an instance with no state.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeIWhsSecurityTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' With IsWrapped set to False, WCF writes the single body member directly into the SOAP body, with
''' no extra element named after the operation around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeIWhsEByDocumentRequest
    
    ''' <summary>
    ''' Order 0 makes this the first and only body part; the namespace given here is the one the
    ''' service expects on the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIWhsEByDocument As findAeIWhsEByDocument
    
    ''' <summary>
    ''' WCF uses the parameterless constructor when it builds the message contract; the second
    ''' constructor fills the body in one step.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeIWhsEByDocument As findAeIWhsEByDocument)
        MyBase.New
        Me.findAeIWhsEByDocument = findAeIWhsEByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped response contract whose only body part is the array of records found.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeIWhsEByDocumentResponse
    
    ''' <summary>
    ''' The array is written as one element holding an aeIWhsE element per entry; IsNullable False
    ''' means no entry is written as an xsi:nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsE", IsNullable:=false)>  _
    Public aeIWhsEList() As AeIWhsEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeIWhsEList() As AeIWhsEType)
        MyBase.New
        Me.aeIWhsEList = aeIWhsEList
    End Sub
End Class

''' <summary>
''' WCF client for the AeIWhsE lookup; ClientBase supplies the channel built from the endpoint
''' chosen in the constructor, and this class adds the contract methods on top of it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeIWhsEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeIWhsEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeIWhsEByDocumentPortType
    
    ''' <summary>
    ''' With no arguments, ClientBase reads the single client endpoint for this contract from
    ''' configuration; the other constructors select a named endpoint, override its address, or give
    ''' binding and address in code without configuration.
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
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIWhsEByDocumentPortType_findAeIWhsEByDocument(ByVal request As OnlineForms.MiviRa.findAeIWhsEByDocumentRequest) As OnlineForms.MiviRa.findAeIWhsEByDocumentResponse Implements OnlineForms.MiviRa.findAeIWhsEByDocumentPortType.findAeIWhsEByDocument
        Return MyBase.Channel.findAeIWhsEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Lets callers pass the bare query object: it is placed in a new request, sent, and only
    ''' aeIWhsEList from the reply is returned, so a caller never handles the message contract
    ''' classes.
    ''' </summary>
    Public Function findAeIWhsEByDocument(ByVal findAeIWhsEByDocument1 As OnlineForms.MiviRa.findAeIWhsEByDocument) As OnlineForms.MiviRa.AeIWhsEType()
        Dim inValue As OnlineForms.MiviRa.findAeIWhsEByDocumentRequest = New OnlineForms.MiviRa.findAeIWhsEByDocumentRequest()
        inValue.findAeIWhsEByDocument = findAeIWhsEByDocument1
        ' The cast to the interface is needed because the contract member is reached through its
        ' interface name, and the call lands in the renamed implementation above.
        Dim retVal As OnlineForms.MiviRa.findAeIWhsEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeIWhsEByDocumentPortType).findAeIWhsEByDocument(inValue)
        Return retVal.aeIWhsEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIWhsEByDocumentPortType_findAeIWhsEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeIWhsEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIWhsEByDocumentResponse) Implements OnlineForms.MiviRa.findAeIWhsEByDocumentPortType.findAeIWhsEByDocumentAsync
        Return MyBase.Channel.findAeIWhsEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous method, this returns a Task of the whole response, so the caller
    ''' reads aeIWhsEList from the result after awaiting.
    ''' </summary>
    Public Function findAeIWhsEByDocumentAsync(ByVal findAeIWhsEByDocument As OnlineForms.MiviRa.findAeIWhsEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIWhsEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeIWhsEByDocumentRequest = New OnlineForms.MiviRa.findAeIWhsEByDocumentRequest()
        inValue.findAeIWhsEByDocument = findAeIWhsEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeIWhsEByDocumentPortType).findAeIWhsEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Query body for the AePProE lookup: a sample aePProE record, an optional list of sort orders, and
''' a facade attribute that is written only when facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findAePProEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePProEField As AePProEType
    
    ''' <summary>
    ''' Backing array for the sort orders; when it is Nothing, no list element is written.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Tracks whether facade takes part in serialization; it is separate from the value, because an
    ''' enum member always holds some value.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The facade starts at WORKMGT, but facadeSpecified stays False, so a freshly built object
    ''' sends no facade attribute. After setting facadeSpecified to True, the attribute is written
    ''' with the current facade value. Assigning facade on its own does not set facadeSpecified.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePProE() As AePProEType
        Get
            Return Me.aePProEField
        End Get
        Set
            Me.aePProEField = value
            Me.RaisePropertyChanged("aePProE")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray Order 1 puts a list wrapper element after aePProE, and each array entry becomes a
    ''' sortOrder child of it; Nothing entries are skipped because IsNullable is False.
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
    ''' Serialized as an XML attribute on the enclosing element rather than as a child element,
    ''' which is why it has no Order.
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
    ''' XmlIgnore keeps this flag out of the XML itself; XmlSerializer consults facadeSpecified
    ''' before writing facade, and sets it to True when it reads an element that carries the
    ''' attribute.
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped request contract that puts one findAePProEByDocument object directly into the SOAP
''' body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePProEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePProEByDocument As findAePProEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAePProEByDocument As findAePProEByDocument)
        MyBase.New
        Me.findAePProEByDocument = findAePProEByDocument
    End Sub
End Class

''' <summary>
''' WCF client for the AePProE lookup; the constructors and the two-layer call path match the
''' AeIWhsE client above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePProEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAePProEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAePProEByDocumentPortType
    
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
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePProEByDocumentPortType_findAePProEByDocument(ByVal request As OnlineForms.MiviRa.findAePProEByDocumentRequest) As OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentResponse Implements OnlineForms.MiviRa.findAePProEByDocumentPortType.findAePProEByDocument
        Return MyBase.Channel.findAePProEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the query in a request, sends it through the interface implementation, and returns
    ''' only aePProEList from the reply.
    ''' </summary>
    Public Function findAePProEByDocument(ByVal findAePProEByDocument1 As OnlineForms.MiviRa.findAePProEByDocument) As OnlineForms.MiviRa.AePProEType()
        Dim inValue As OnlineForms.MiviRa.findAePProEByDocumentRequest = New OnlineForms.MiviRa.findAePProEByDocumentRequest()
        inValue.findAePProEByDocument = findAePProEByDocument1
        Dim retVal As OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAePProEByDocumentPortType).findAePProEByDocument(inValue)
        Return retVal.aePProEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePProEByDocumentPortType_findAePProEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAePProEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentResponse) Implements OnlineForms.MiviRa.findAePProEByDocumentPortType.findAePProEByDocumentAsync
        Return MyBase.Channel.findAePProEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the pending task for the whole reply message; the caller takes aePProEList from it
    ''' after awaiting.
    ''' </summary>
    Public Function findAePProEByDocumentAsync(ByVal findAePProEByDocument As OnlineForms.MiviRa.findAePProEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findWorkOrderDocumentDTOByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAePProEByDocumentRequest = New OnlineForms.MiviRa.findAePProEByDocumentRequest()
        inValue.findAePProEByDocument = findAePProEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAePProEByDocumentPortType).findAePProEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Update body carrying one AeCpExtEType record, plus a facade attribute that follows the same
''' Specified rule as the query classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class updateAeCpExtE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCpExtEField As AeCpExtEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The facade defaults to CP here, but it is still written only after facadeSpecified is set to
    ''' True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.CP
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpExtE() As AeCpExtEType
        Get
            Return Me.aeCpExtEField
        End Get
        Set
            Me.aeCpExtEField = value
            Me.RaisePropertyChanged("aeCpExtE")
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped request contract that places the updateAeCpExtE object directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAeCpExtERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCpExtE As updateAeCpExtE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeCpExtE As updateAeCpExtE)
        MyBase.New
        Me.updateAeCpExtE = updateAeCpExtE
    End Sub
End Class

''' <summary>
''' WCF client for the AeCpExtE update operation, built on the same ClientBase pattern as the two
''' lookup clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCpExtEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeCpExtEPortType)
    Implements OnlineForms.MiviRa.updateAeCpExtEPortType
    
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
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCpExtEPortType_updateAeCpExtE(ByVal request As OnlineForms.MiviRa.updateAeCpExtERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeCpExtEPortType.updateAeCpExtE
        Return MyBase.Channel.updateAeCpExtE(request)
    End Function
    
    ''' <summary>
    ''' Returns only the success member of the reply, so a caller receives the service's outcome
    ''' object directly.
    ''' </summary>
    Public Function updateAeCpExtE(ByVal updateAeCpExtE1 As OnlineForms.MiviRa.updateAeCpExtE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeCpExtERequest = New OnlineForms.MiviRa.updateAeCpExtERequest()
        inValue.updateAeCpExtE = updateAeCpExtE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeCpExtEPortType).updateAeCpExtE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCpExtEPortType_updateAeCpExtEAsync(ByVal request As OnlineForms.MiviRa.updateAeCpExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeCpExtEPortType.updateAeCpExtEAsync
        Return MyBase.Channel.updateAeCpExtEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the full updateAePPhsPredResponse; the caller reads success from it after
    ''' awaiting.
    ''' </summary>
    Public Function updateAeCpExtEAsync(ByVal updateAeCpExtE As OnlineForms.MiviRa.updateAeCpExtE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeCpExtERequest = New OnlineForms.MiviRa.updateAeCpExtERequest()
        inValue.updateAeCpExtE = updateAeCpExtE
        Return CType(Me,OnlineForms.MiviRa.updateAeCpExtEPortType).updateAeCpExtEAsync(inValue)
    End Function
End Class

''' <summary>
''' Query body for AeBZoneCode records, with the same three-part shape as findAePProEByDocument: a
''' sample record, sort orders, and an optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeBZoneCodeByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeBZoneCodeField As AeBZoneCodeType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The facade defaults to PROPERTY; as in the other query classes, it reaches the XML only
        ' when facadeSpecified is True.
        Me.facadeField = FacadeType.PROPERTY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeBZoneCode() As AeBZoneCodeType
        Get
            Return Me.aeBZoneCodeField
        End Get
        Set
            Me.aeBZoneCodeField = value
            Me.RaisePropertyChanged("aeBZoneCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Sort orders are written after aeBZoneCode, inside a list element that holds one sortOrder
    ''' element per non-Nothing entry.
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Named XML type that pairs AeBZoneCodeTypeAttributes with AeBZoneCodeTypeDetails, with the same
''' attributes-then-details layout as AeIWhsSecurityType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeBZoneCodeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeBZoneCodeTypeAttributes
    
    Private detailsField As AeBZoneCodeTypeDetails
    
    ''' <summary>
    ''' Order 0 and Order 1 fix attributes before details on both writing and reading; any new
    ''' serialized member would also need an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBZoneCodeTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBZoneCodeTypeDetails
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
    ''' Reads the hidden event field into a local before testing it, so an unsubscribe on another
    ''' thread cannot make the invoked delegate Nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
