
''' <summary>
''' Client proxies and message types for several SOAP operations, built on WCF's ClientBase and the
''' XmlSerializer. Each operation has a body class with change-notifying properties, a request
''' message contract that carries that body, and a client class; findAeIAqrRByDocument also has its
''' own response contract here. A synchronous call goes from the public convenience method, which
''' wraps the body in a new request, through the explicit interface member to the channel, and then
''' returns one member of the reply. The async methods return the whole reply task instead. On every
''' body class, the facade attribute is only written when facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findTimeCardDocumentDTOByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentPortType)
    Implements OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentPortType
    
    ''' <summary>
    ''' With no arguments, ClientBase takes the endpoint for this contract from the application
    ''' configuration, so that configuration must hold exactly one matching client endpoint or
    ''' construction throws.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named client endpoint entry from configuration, for when several entries exist for
    ''' the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding and behaviors of the named configuration entry but sends to the address
    ''' given as a URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity and
    ''' headers along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file, because the binding and address are supplied entirely in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract member, hidden from IntelliSense by EditorBrowsable
    ''' Advanced. It passes the message-contract request unchanged to the channel that ClientBase
    ''' creates, so transport and fault exceptions reach the caller from here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findTimeCardDocumentDTOByDocumentPortType_findTimeCardDocumentDTOByDocument(ByVal request As OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentRequest) As OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentResponse Implements OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentPortType.findTimeCardDocumentDTOByDocument
        Return MyBase.Channel.findTimeCardDocumentDTOByDocument(request)
    End Function
    
    ''' <summary>
    ''' The parameter carries a trailing 1 because a VB Function's own name is an implicit local for
    ''' its return value, so a parameter with the same name would clash. The method hides the
    ''' message contract from callers, who pass only the body and get back only the document list.
    ''' </summary>
    Public Function findTimeCardDocumentDTOByDocument(ByVal findTimeCardDocumentDTOByDocument1 As OnlineForms.MiviRa.findTimeCardDocumentDTOByDocument) As OnlineForms.MiviRa.TimeCardDocumentDTOType()
        Dim inValue As OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentRequest = New OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentRequest()
        inValue.findTimeCardDocumentDTOByDocument = findTimeCardDocumentDTOByDocument1
        ' The cast to the port type is what reaches the explicit member above, because that
        ' implementation is public under a longer name, and Me.findTimeCardDocumentDTOByDocument
        ' would bind to this overload instead.
        Dim retVal As OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentResponse = CType(Me,OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentPortType).findTimeCardDocumentDTOByDocument(inValue)
        Return retVal.timeCardDocumentDTOList
    End Function
    
    ''' <summary>
    ''' Task-returning counterpart of the explicit member. The channel's async operation produces
    ''' the reply when the task completes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findTimeCardDocumentDTOByDocumentPortType_findTimeCardDocumentDTOByDocumentAsync(ByVal request As OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentResponse) Implements OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentPortType.findTimeCardDocumentDTOByDocumentAsync
        Return MyBase.Channel.findTimeCardDocumentDTOByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the whole response task and does not unwrap it.
    ''' After awaiting, callers must read timeCardDocumentDTOList themselves.
    ''' </summary>
    Public Function findTimeCardDocumentDTOByDocumentAsync(ByVal findTimeCardDocumentDTOByDocument As OnlineForms.MiviRa.findTimeCardDocumentDTOByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentRequest = New OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentRequest()
        inValue.findTimeCardDocumentDTOByDocument = findTimeCardDocumentDTOByDocument
        Return CType(Me,OnlineForms.MiviRa.findTimeCardDocumentDTOByDocumentPortType).findTimeCardDocumentDTOByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the findAeIAqrRByDocument request, written by XmlSerializer in the service namespace as
''' an anonymous type. INotifyPropertyChanged lets bound UI see edits before the object is sent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIAqrRByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Search criteria record, written as the first child element because of Order 0.
    ''' </summary>
    Private aeIAqrRField As AeIAqrRType
    
    ''' <summary>
    ''' Sort specification. If left Nothing, no list element is written at all. An empty array
    ''' writes an empty list element.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' The initializer gives INVENTORY, but this value stays off the wire until facadeSpecified is
    ''' set to True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.INVENTORY
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with facade by the Specified naming convention. It starts
    ''' False, so a freshly built object sends no facade attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The setter raises PropertyChanged on every assignment, even when the value does not change.
    ''' </summary>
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
    
    ''' <summary>
    ''' Serialized after aeIAqrR as a list wrapper element holding one sortOrder element per entry.
    ''' Because IsNullable is False, Nothing entries are skipped and no nil marker is written for
    ''' them.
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
    ''' Written as an attribute on the body element rather than as a child element, and only when
    ''' facadeSpecified is True.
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
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still reads it when writing
    ''' and sets it to True when a facade attribute is found while reading.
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
    ''' Event through which bound views and other listeners learn which property changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' VB's RaiseEvent does nothing when there are no subscribers, so no null check is needed. The
    ''' name passed in must match the property name exactly for listeners that filter by name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Because IsWrapped is False, the body member is written directly as a child of the SOAP body,
''' with no extra operation wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIAqrRByDocumentRequest
    
    ''' <summary>
    ''' The element name comes from this member's name, and its namespace must match the service's
    ''' schema for the call to be understood.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIAqrRByDocument As OnlineForms.MiviRa.findAeIAqrRByDocument
    
    ''' <summary>
    ''' The parameterless constructor is the one the client wrappers use before assigning the field,
    ''' and it is also needed to build the message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the body in one step, the same as creating the request and then setting the field.
    ''' </summary>
    Public Sub New(ByVal findAeIAqrRByDocument As OnlineForms.MiviRa.findAeIAqrRByDocument)
        MyBase.New
        Me.findAeIAqrRByDocument = findAeIAqrRByDocument
    End Sub
End Class

''' <summary>
''' Reply contract for findAeIAqrRByDocument, also unwrapped, so its single member sits directly in
''' the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIAqrRByDocumentResponse
    
    ''' <summary>
    ''' Each returned record arrives as an aeIAqrR element inside aeIAqrRList. Because IsNullable is
    ''' False, nil items are not expected in the list.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeIAqrR", IsNullable:=false)>  _
    Public aeIAqrRList() As OnlineForms.MiviRa.AeIAqrRType
    
    ''' <summary>
    ''' Used when the reply is read, before aeIAqrRList is filled.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the result array directly, for building a reply by hand.
    ''' </summary>
    Public Sub New(ByVal aeIAqrRList() As OnlineForms.MiviRa.AeIAqrRType)
        MyBase.New
        Me.aeIAqrRList = aeIAqrRList
    End Sub
End Class

''' <summary>
''' Client for findAeIAqrRByDocument. Its constructors and call path match the time-card client
''' above, with only the contract type differing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeIAqrRByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeIAqrRByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeIAqrRByDocumentPortType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The named entry must be configured for the findAeIAqrRByDocumentPortType contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Lets the binding and address be built in code, for example from settings read at run time.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Forwards the wrapped request straight to the channel. Transport errors and SOAP faults
    ''' surface here as exceptions.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIAqrRByDocumentPortType_findAeIAqrRByDocument(ByVal request As OnlineForms.MiviRa.findAeIAqrRByDocumentRequest) As OnlineForms.MiviRa.findAeIAqrRByDocumentResponse Implements OnlineForms.MiviRa.findAeIAqrRByDocumentPortType.findAeIAqrRByDocument
        Return MyBase.Channel.findAeIAqrRByDocument(request)
    End Function
    
    ''' <summary>
    ''' The body goes in through a new request, and only aeIAqrRList comes out, so the array element
    ''' type is AeIAqrRType and not the reply wrapper.
    ''' </summary>
    Public Function findAeIAqrRByDocument(ByVal findAeIAqrRByDocument1 As OnlineForms.MiviRa.findAeIAqrRByDocument) As OnlineForms.MiviRa.AeIAqrRType()
        Dim inValue As OnlineForms.MiviRa.findAeIAqrRByDocumentRequest = New OnlineForms.MiviRa.findAeIAqrRByDocumentRequest()
        inValue.findAeIAqrRByDocument = findAeIAqrRByDocument1
        ' Calling through the interface cast reaches the explicit member above, which then calls
        ' the channel.
        Dim retVal As OnlineForms.MiviRa.findAeIAqrRByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeIAqrRByDocumentPortType).findAeIAqrRByDocument(inValue)
        Return retVal.aeIAqrRList
    End Function
    
    ''' <summary>
    ''' Async form of the explicit member. The reply is available once the returned task completes.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIAqrRByDocumentPortType_findAeIAqrRByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeIAqrRByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIAqrRByDocumentResponse) Implements OnlineForms.MiviRa.findAeIAqrRByDocumentPortType.findAeIAqrRByDocumentAsync
        Return MyBase.Channel.findAeIAqrRByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full findAeIAqrRByDocumentResponse task, so callers read aeIAqrRList from the
    ''' awaited result.
    ''' </summary>
    Public Function findAeIAqrRByDocumentAsync(ByVal findAeIAqrRByDocument As OnlineForms.MiviRa.findAeIAqrRByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIAqrRByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeIAqrRByDocumentRequest = New OnlineForms.MiviRa.findAeIAqrRByDocumentRequest()
        inValue.findAeIAqrRByDocument = findAeIAqrRByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeIAqrRByDocumentPortType).findAeIAqrRByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the updateAeIDisbE request: the record to update plus an optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeIDisbE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record being sent, written as the first child element of the body.
    ''' </summary>
    Private aeIDisbEField As AeIDisbEType
    
    ''' <summary>
    ''' Defaults to PURCHASING in this class, but like the other facade fields it is sent only after
    ''' facadeSpecified is set to True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Assigning a new record replaces the reference and raises PropertyChanged. Edits made inside
    ''' the record raise nothing here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIDisbE() As AeIDisbEType
        Get
            Return Me.aeIDisbEField
        End Get
        Set
            Me.aeIDisbEField = value
            Me.RaisePropertyChanged("aeIDisbE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute of the updateAeIDisbE element.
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
    ''' Must be set to True alongside facade for the chosen value to be transmitted.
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
    ''' Called from every setter with that setter's own property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request contract carrying only the updateAeIDisbE body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeIDisbERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeIDisbE As OnlineForms.MiviRa.updateAeIDisbE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body reference as is, so later changes to that object are seen when the
    ''' request is sent.
    ''' </summary>
    Public Sub New(ByVal updateAeIDisbE As OnlineForms.MiviRa.updateAeIDisbE)
        MyBase.New
        Me.updateAeIDisbE = updateAeIDisbE
    End Sub
End Class

''' <summary>
''' Client for updateAeIDisbE. It is built the same way as the other clients in this file.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAeIDisbEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeIDisbEPortType)
    Implements OnlineForms.MiviRa.updateAeIDisbEPortType
    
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
    ''' The reply message here is typed updateAePPhsPredResponse, a contract named after a different
    ''' operation. Only its success member is used by the wrapper below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeIDisbEPortType_updateAeIDisbE(ByVal request As OnlineForms.MiviRa.updateAeIDisbERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeIDisbEPortType.updateAeIDisbE
        Return MyBase.Channel.updateAeIDisbE(request)
    End Function
    
    ''' <summary>
    ''' Returns the success object from the reply rather than the reply itself. Callers inspect that
    ''' object to learn the outcome.
    ''' </summary>
    Public Function updateAeIDisbE(ByVal updateAeIDisbE1 As OnlineForms.MiviRa.updateAeIDisbE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeIDisbERequest = New OnlineForms.MiviRa.updateAeIDisbERequest()
        inValue.updateAeIDisbE = updateAeIDisbE1
        ' The interface cast routes the call through the explicit member and then the channel. The
        ' reply type comes from that member's signature.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeIDisbEPortType).updateAeIDisbE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeIDisbEPortType_updateAeIDisbEAsync(ByVal request As OnlineForms.MiviRa.updateAeIDisbERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeIDisbEPortType.updateAeIDisbEAsync
        Return MyBase.Channel.updateAeIDisbEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole updateAePPhsPredResponse task. After awaiting, callers read success
    ''' themselves.
    ''' </summary>
    Public Function updateAeIDisbEAsync(ByVal updateAeIDisbE As OnlineForms.MiviRa.updateAeIDisbE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeIDisbERequest = New OnlineForms.MiviRa.updateAeIDisbERequest()
        inValue.updateAeIDisbE = updateAeIDisbE
        Return CType(Me,OnlineForms.MiviRa.updateAeIDisbEPortType).updateAeIDisbEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the templateAeIPoeE request. It holds nothing but the facade attribute, so unless
''' facadeSpecified is True the request element goes out empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeIPoeE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to PURCHASING, but is omitted from the XML while facadeSpecified is False.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING
    
    ''' <summary>
    ''' The only switch that decides whether this body has any content on the wire.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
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
    
    ''' <summary>
    ''' Same notification helper as in the other body classes, with no subscriber check needed in
    ''' VB.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request contract whose single body member is the templateAeIPoeE element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIPoeERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeIPoeE As OnlineForms.MiviRa.templateAeIPoeE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body for the client wrappers or for callers that build requests directly.
    ''' </summary>
    Public Sub New(ByVal templateAeIPoeE As OnlineForms.MiviRa.templateAeIPoeE)
        MyBase.New
        Me.templateAeIPoeE = templateAeIPoeE
    End Sub
End Class

''' <summary>
''' Client for templateAeIPoeE, built the same way as the other clients in this file.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeIPoeEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeIPoeEPortType)
    Implements OnlineForms.MiviRa.templateAeIPoeEPortType
    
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
    ''' The reply is typed findAeIPoeEByKeyResponse, a contract also named for a lookup operation.
    ''' The wrapper below reads its aeIPoeE member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeIPoeEPortType_templateAeIPoeE(ByVal request As OnlineForms.MiviRa.templateAeIPoeERequest) As OnlineForms.MiviRa.findAeIPoeEByKeyResponse Implements OnlineForms.MiviRa.templateAeIPoeEPortType.templateAeIPoeE
        Return MyBase.Channel.templateAeIPoeE(request)
    End Function
    
    ''' <summary>
    ''' Returns a single AeIPoeEType record taken from the reply, not an array. This is the template
    ''' produced by the service for the given facade.
    ''' </summary>
    Public Function templateAeIPoeE(ByVal templateAeIPoeE1 As OnlineForms.MiviRa.templateAeIPoeE) As OnlineForms.MiviRa.AeIPoeEType
        Dim inValue As OnlineForms.MiviRa.templateAeIPoeERequest = New OnlineForms.MiviRa.templateAeIPoeERequest()
        inValue.templateAeIPoeE = templateAeIPoeE1
        Dim retVal As OnlineForms.MiviRa.findAeIPoeEByKeyResponse = CType(Me,OnlineForms.MiviRa.templateAeIPoeEPortType).templateAeIPoeE(inValue)
        Return retVal.aeIPoeE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeIPoeEPortType_templateAeIPoeEAsync(ByVal request As OnlineForms.MiviRa.templateAeIPoeERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoeEByKeyResponse) Implements OnlineForms.MiviRa.templateAeIPoeEPortType.templateAeIPoeEAsync
        Return MyBase.Channel.templateAeIPoeEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole findAeIPoeEByKeyResponse task. Callers read aeIPoeE after it completes.
    ''' </summary>
    Public Function templateAeIPoeEAsync(ByVal templateAeIPoeE As OnlineForms.MiviRa.templateAeIPoeE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoeEByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeIPoeERequest = New OnlineForms.MiviRa.templateAeIPoeERequest()
        inValue.templateAeIPoeE = templateAeIPoeE
        Return CType(Me,OnlineForms.MiviRa.templateAeIPoeEPortType).templateAeIPoeEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the templateAeCApiConE request. Like templateAeIPoeE, it holds only the optional facade
''' attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCApiConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to PURCHASING and is written only when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING
    
    Private facadeFieldSpecified As Boolean
    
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
    ''' Left False, this flag sends an empty templateAeCApiConE element.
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
''' Unwrapped request contract for templateAeCApiConE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCApiConERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCApiConE As OnlineForms.MiviRa.templateAeCApiConE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeCApiConE As OnlineForms.MiviRa.templateAeCApiConE)
        MyBase.New
        Me.templateAeCApiConE = templateAeCApiConE
    End Sub
End Class

''' <summary>
''' Client for templateAeCApiConE, with the same construction and call path as the others.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeCApiConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeCApiConEPortType)
    Implements OnlineForms.MiviRa.templateAeCApiConEPortType
    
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
    ''' The reply is typed findAeCApiConEByKeyResponse. Its aeCApiConE member is what the
    ''' synchronous wrapper returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeCApiConEPortType_templateAeCApiConE(ByVal request As OnlineForms.MiviRa.templateAeCApiConERequest) As OnlineForms.MiviRa.findAeCApiConEByKeyResponse Implements OnlineForms.MiviRa.templateAeCApiConEPortType.templateAeCApiConE
        Return MyBase.Channel.templateAeCApiConE(request)
    End Function
    
    ''' <summary>
    ''' Builds the request, calls through the interface cast to reach the explicit member, and
    ''' returns the single AeCApiConEType record from the reply.
    ''' </summary>
    Public Function templateAeCApiConE(ByVal templateAeCApiConE1 As OnlineForms.MiviRa.templateAeCApiConE) As OnlineForms.MiviRa.AeCApiConEType
        Dim inValue As OnlineForms.MiviRa.templateAeCApiConERequest = New OnlineForms.MiviRa.templateAeCApiConERequest()
        inValue.templateAeCApiConE = templateAeCApiConE1
        Dim retVal As OnlineForms.MiviRa.findAeCApiConEByKeyResponse = CType(Me,OnlineForms.MiviRa.templateAeCApiConEPortType).templateAeCApiConE(inValue)
        Return retVal.aeCApiConE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeCApiConEPortType_templateAeCApiConEAsync(ByVal request As OnlineForms.MiviRa.templateAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCApiConEByKeyResponse) Implements OnlineForms.MiviRa.templateAeCApiConEPortType.templateAeCApiConEAsync
        Return MyBase.Channel.templateAeCApiConEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole findAeCApiConEByKeyResponse task instead of the record. Callers read
    ''' aeCApiConE after awaiting.
    ''' </summary>
    Public Function templateAeCApiConEAsync(ByVal templateAeCApiConE As OnlineForms.MiviRa.templateAeCApiConE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCApiConEByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeCApiConERequest = New OnlineForms.MiviRa.templateAeCApiConERequest()
        inValue.templateAeCApiConE = templateAeCApiConE
        Return CType(Me,OnlineForms.MiviRa.templateAeCApiConEPortType).templateAeCApiConEAsync(inValue)
    End Function
End Class
