' Holds the XML data classes and WCF message and client types for two SOAP operations, plus the
' body classes for an employee lookup by document. A caller fills a body object, and a client
' wrapper puts it into an unwrapped request message and calls the channel through the service
' interface; the synchronous form then pulls the payload out of the response message. Every data
' class stores a property's new value and then raises PropertyChanged with that property's name,
' so bound views see each change. The facade attribute gets a default in the constructors but is
' written to XML only when facadeSpecified is True, because XmlSerializer reads a matching
' "Specified" Boolean to decide whether to emit a value-type member.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeCpPrjCompAcctTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field backs the public property with the same stem. None carries an XML attribute, so
    ''' XmlSerializer writes each one as a child element named after its property, and a field left
    ''' Nothing is omitted from the output.
    ''' </summary>
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private budgetPercentField As AttributeType
    
    Private lockedYnField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Like every property below, the getter returns the stored field as it is. The setter does no
    ''' validation or equality check, so assigning the same value again still raises
    ''' PropertyChanged.
    ''' </summary>
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            ' The event is raised only after the field is assigned, so a handler that reads
            ' capitalProject already sees the new value. The string must match the property name
            ' exactly for name-based bindings to refresh.
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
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
    
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    Public Property budgetPercent() As AttributeType
        Get
            Return Me.budgetPercentField
        End Get
        Set
            Me.budgetPercentField = value
            Me.RaisePropertyChanged("budgetPercent")
        End Set
    End Property
    
    Public Property lockedYn() As AttributeType
        Get
            Return Me.lockedYnField
        End Get
        Set
            Me.lockedYnField = value
            Me.RaisePropertyChanged("lockedYn")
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
    
    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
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
    ''' Handlers attached here receive the sender and the changed property's name from
    ''' RaisePropertyChanged, which all thirteen setters above call.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so partial or derived code can signal a change without going through a setter;
    ''' each setter passes its own property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setting properties on an
        ' unobserved instance simply stores the value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeCpPrjCompAcctTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No properties are declared in this part, so an instance serializes as an empty element. The
    ''' event and helper match the other data classes so the type can be bound the same way.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class findAeCpPrjCompAcctByDocumentRequest
    
    ''' <summary>
    ''' With IsWrapped:=false on the class, this single body member is written straight into the
    ''' SOAP body as the operation's payload element, in the service namespace, at position 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCpPrjCompAcctByDocument As findAeCpPrjCompAcctByDocument
    
    ''' <summary>
    ''' The parameterless form leaves the body member Nothing; the client wrappers below assign it
    ''' right after construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload in one step, in place of the separate assignment the wrappers use.
    ''' </summary>
    Public Sub New(ByVal findAeCpPrjCompAcctByDocument As findAeCpPrjCompAcctByDocument)
        MyBase.New
        Me.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class findAeCpPrjCompAcctByDocumentResponse
    
    ''' <summary>
    ''' The reply is read as a sequence of aeCpPrjCompAcct elements, each becoming one array entry.
    ''' IsNullable:=false means a Nothing entry is not written as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0), _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompAcct", IsNullable:=false)> _
    Public aeCpPrjCompAcctList() As AeCpPrjCompAcctType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as given, so the message and the caller share the same array
    ''' object.
    ''' </summary>
    Public Sub New(ByVal aeCpPrjCompAcctList() As AeCpPrjCompAcctType)
        MyBase.New
        Me.aeCpPrjCompAcctList = aeCpPrjCompAcctList
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class findAeCpPrjCompAcctByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for this service contract in the application configuration;
    ''' construction fails if no usable endpoint for the contract can be resolved.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configured endpoint element whose name matches endpointConfigurationName.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named endpoint but replaces its address with
    ''' remoteAddress, given here as a URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code from the given binding and address, without reading
    ''' endpoint configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract operation, hidden from editor listings. It forwards
    ''' the request message unchanged to the channel proxy, which performs the SOAP exchange and
    ''' blocks until a reply arrives or a fault or timeout surfaces as an exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCpPrjCompAcctByDocumentPortType_findAeCpPrjCompAcctByDocument(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentRequest) As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentResponse Implements OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentPortType.findAeCpPrjCompAcctByDocument
        ' Channel is the typed contract proxy that ClientBase creates; this call is where the
        ' network exchange happens.
        Return MyBase.Channel.findAeCpPrjCompAcctByDocument(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call. It wraps the body object in a request message, sends it
    ''' through the interface method above, and returns only the aeCpPrjCompAcctList array, dropping
    ''' the message wrapper.
    ''' </summary>
    Public Function findAeCpPrjCompAcctByDocument(ByVal findAeCpPrjCompAcctByDocument1 As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocument) As OnlineForms.QUADALIN.AeCpPrjCompAcctType()
        ' A fresh request message is built for each call, so separate calls never share a message
        ' object.
        Dim inValue As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentRequest = New OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentRequest()
        inValue.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument1
        ' Casting Me to the contract interface is what reaches the explicit implementation,
        ' because that method's public name differs from the interface member's name.
        Dim retVal As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentPortType).findAeCpPrjCompAcctByDocument(inValue)
        Return retVal.aeCpPrjCompAcctList
    End Function
    
    ''' <summary>
    ''' Async counterpart of the explicit implementation; it hands back the channel's task directly
    ''' without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCpPrjCompAcctByDocumentPortType_findAeCpPrjCompAcctByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentPortType.findAeCpPrjCompAcctByDocumentAsync
        Return MyBase.Channel.findAeCpPrjCompAcctByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, the returned task yields the whole response message, so
    ''' awaiting code must read aeCpPrjCompAcctList itself.
    ''' </summary>
    Public Function findAeCpPrjCompAcctByDocumentAsync(ByVal findAeCpPrjCompAcctByDocument As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentRequest = New OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentRequest()
        inValue.findAeCpPrjCompAcctByDocument = findAeCpPrjCompAcctByDocument
        ' Routes through the explicit async implementation to Channel, so the task completes when
        ' the reply is received, or faults if the call fails.
        Return CType(Me,OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentPortType).findAeCpPrjCompAcctByDocumentAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class templateAeJPrjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as an XML attribute on the request element rather than as a child element.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Paired flag for the XmlSerializer Specified pattern. While it is False, facade is left out
    ''' of the XML even though the field always holds a value.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets WORKMGT for this operation. Because facadeFieldSpecified starts False, this
        ' default is sent only after facadeSpecified is set True.
        Me.facadeField = FacadeType.WORKMGT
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
    ''' XmlIgnore keeps the flag itself out of the XML. On deserialization, XmlSerializer sets it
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class templateAeJPrjERequest
    
    ''' <summary>
    ''' Same unwrapped single-part body layout as the other request message, here carrying a
    ''' templateAeJPrjE body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeJPrjE As templateAeJPrjE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the body in one step, in place of the assignment the client wrappers perform after the
    ''' parameterless constructor.
    ''' </summary>
    Public Sub New(ByVal templateAeJPrjE As templateAeJPrjE)
        MyBase.New
        Me.templateAeJPrjE = templateAeJPrjE
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class templateAeJPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeJPrjEPortType)
    Implements OnlineForms.QUADALIN.templateAeJPrjEPortType
    
    ''' <summary>
    ''' The five constructors mirror those of the other client: default endpoint, named endpoint,
    ''' named endpoint with an overriding address, or binding and address built in code.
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
    ''' The template operation's reply is typed as findAeJPrjEByKeyResponse, the same message class
    ''' used for the lookup by key. This method passes the request to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeJPrjEPortType_templateAeJPrjE(ByVal request As OnlineForms.QUADALIN.templateAeJPrjERequest) As OnlineForms.QUADALIN.findAeJPrjEByKeyResponse Implements OnlineForms.QUADALIN.templateAeJPrjEPortType.templateAeJPrjE
        Return MyBase.Channel.templateAeJPrjE(request)
    End Function
    
    ''' <summary>
    ''' Sends the template request and returns only the aeJPrjE member of the reply message.
    ''' </summary>
    Public Function templateAeJPrjE(ByVal templateAeJPrjE1 As OnlineForms.QUADALIN.templateAeJPrjE) As OnlineForms.QUADALIN.AeJPrjEType
        Dim inValue As OnlineForms.QUADALIN.templateAeJPrjERequest = New OnlineForms.QUADALIN.templateAeJPrjERequest()
        inValue.templateAeJPrjE = templateAeJPrjE1
        ' The cast reaches the explicit implementation above, since only the interface exposes the
        ' templateAeJPrjE member with the message signature.
        Dim retVal As OnlineForms.QUADALIN.findAeJPrjEByKeyResponse = CType(Me,OnlineForms.QUADALIN.templateAeJPrjEPortType).templateAeJPrjE(inValue)
        Return retVal.aeJPrjE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeJPrjEPortType_templateAeJPrjEAsync(ByVal request As OnlineForms.QUADALIN.templateAeJPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeJPrjEByKeyResponse) Implements OnlineForms.QUADALIN.templateAeJPrjEPortType.templateAeJPrjEAsync
        Return MyBase.Channel.templateAeJPrjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the full reply message, so awaiting code reads aeJPrjE from it itself.
    ''' </summary>
    Public Function templateAeJPrjEAsync(ByVal templateAeJPrjE As OnlineForms.QUADALIN.templateAeJPrjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeJPrjEByKeyResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAeJPrjERequest = New OnlineForms.QUADALIN.templateAeJPrjERequest()
        inValue.templateAeJPrjE = templateAeJPrjE
        ' Same routing as the synchronous wrapper, but the task is returned to the caller without
        ' being awaited.
        Return CType(Me,OnlineForms.QUADALIN.templateAeJPrjEPortType).templateAeJPrjEAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeHEmpEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The employee record to match against, written as the first child element.
    ''' </summary>
    Private aeHEmpEField As AeHEmpEType
    
    ''' <summary>
    ''' Optional sort specification, serialized after aeHEmpE inside a list element with one
    ''' sortOrder child per entry; while Nothing, no list element is written.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults to HR here, but as with the template body, the attribute is emitted only once
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.HR
    End Sub
    
    ''' <summary>
    ''' Order 0 places this element before the sort list; a Nothing value omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeHEmpE() As AeHEmpEType
        Get
            Return Me.aeHEmpEField
        End Get
        Set
            Me.aeHEmpEField = value
            Me.RaisePropertyChanged("aeHEmpE")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places the list wrapper after aeHEmpE. IsNullable:=false on the items means Nothing
    ''' entries are not written as nil sortOrder elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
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
    ''' Written as an attribute on the findAeHEmpEByDocument element, not as a child.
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
    ''' XmlIgnore keeps this flag out of the XML; it must be True for facade to be sent.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A named XML type, unlike the anonymous attribute holders. It is split into an attributes
    ''' part and a details part, written in that order.
    ''' </summary>
    Private attributesField As AeHEmpETypeAttributes
    
    Private detailsField As AeHEmpETypeDetails
    
    ''' <summary>
    ''' Order 0 puts the attributes element before details; a Nothing value omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 follows attributes; left Nothing, no details element is produced.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpETypeDetails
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
Partial Public Class AeHEmpETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field backs the property with the same stem. Each is an AttributeType written as a
    ''' child element named after its property and omitted while Nothing.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private lnameField As AttributeType
    
    Private fnameField As AttributeType
    
    Private miField As AttributeType
    
    Private userIdField As AttributeType
    
    Private empTypeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private laborClassField As AttributeType
    
    Private timeTypeField As AttributeType
    
    Private activeField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private docIdField As AttributeType
    
    ''' <summary>
    ''' Same store-then-notify pattern as the project component class: no property here checks or
    ''' converts its value, and each assignment raises the event once.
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
    
    Public Property lname() As AttributeType
        Get
            Return Me.lnameField
        End Get
        Set
            Me.lnameField = value
            Me.RaisePropertyChanged("lname")
        End Set
    End Property
    
    Public Property fname() As AttributeType
        Get
            Return Me.fnameField
        End Get
        Set
            Me.fnameField = value
            Me.RaisePropertyChanged("fname")
        End Set
    End Property
    
    Public Property mi() As AttributeType
        Get
            Return Me.miField
        End Get
        Set
            Me.miField = value
            Me.RaisePropertyChanged("mi")
        End Set
    End Property
    
    Public Property userId() As AttributeType
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
            Me.RaisePropertyChanged("userId")
        End Set
    End Property
    
    Public Property empType() As AttributeType
        Get
            Return Me.empTypeField
        End Get
        Set
            Me.empTypeField = value
            Me.RaisePropertyChanged("empType")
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
    
    Public Property laborClass() As AttributeType
        Get
            Return Me.laborClassField
        End Get
        Set
            Me.laborClassField = value
            Me.RaisePropertyChanged("laborClass")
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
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
    ''' Last of the thirteen properties; like the others, its setter raises PropertyChanged even
    ''' when the new value equals the old one.
    ''' </summary>
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by all thirteen setters in this class; each passes its own property name so handlers
    ''' can tell which member changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
