
''' <summary>
''' Defines XML payload classes, unwrapped message contracts and WCF clients for several SOAP
''' operations. A caller fills a payload such as findAeJPrjEByDocument and passes it to a client's
''' plain method. That method wraps the payload in a Request message, calls the client's explicit
''' port-type implementation, which forwards to the ClientBase channel, and then returns one member
''' of the response message. Each payload setter raises PropertyChanged. Each payload carries a
''' facade attribute with its own default, which is sent only after facadeSpecified is set to True.
''' The Async methods skip the unwrapping step and hand back the whole response message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePlanProEUdfTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every payload class has its own copy of this helper, and its setters call it on each
    ''' assignment, even when the new value equals the old one. RaiseEvent does nothing when no
    ''' handler is attached, so unbound objects pay no cost.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' With IsWrapped false, the single body member below is written directly as the SOAP body element,
''' with no extra wrapper element named after the operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAePlanProERequest
    
    ''' <summary>
    ''' Order 0 is the only body position. It is the element the service reads as the operation's
    ''' input.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePlanProE As OnlineForms.MiviRa.insertAePlanProE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The client's plain insertAePlanProE method does not use this constructor; it creates the
    ''' request with the parameterless constructor and then assigns the field.
    ''' </summary>
    Public Sub New(ByVal insertAePlanProE As OnlineForms.MiviRa.insertAePlanProE)
        MyBase.New
        Me.insertAePlanProE = insertAePlanProE
    End Sub
End Class

''' <summary>
''' ClientBase supplies the channel, the endpoint handling and Close/Abort, and the port-type
''' interface fixes the operation signatures. Each instance owns one channel, so the caller should
''' close it, or abort it after a failure, when finished.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAePlanProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAePlanProEPortType)
    Implements OnlineForms.MiviRa.insertAePlanProEPortType
    
    ''' <summary>
    ''' Takes its endpoint from the application configuration entry for the insertAePlanProEPortType
    ''' contract. If no single matching entry exists, this fails when the client is constructed.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The remoteAddress string replaces the address in the named configuration entry, while the
    ''' binding and behaviours still come from that entry.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code from a binding and an address, with no configuration file
    ''' entry needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' This is the explicit interface implementation, hidden from IntelliSense by EditorBrowsable
    ''' Advanced. It sends the request unchanged over MyBase.Channel and returns the raw
    ''' message-contract response. Faults and communication errors from the channel propagate to the
    ''' caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAePlanProEPortType_insertAePlanProE(ByVal request As OnlineForms.MiviRa.insertAePlanProERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAePlanProEPortType.insertAePlanProE
        Return MyBase.Channel.insertAePlanProE(request)
    End Function
    
    ''' <summary>
    ''' This is the convenience entry point. It takes the bare payload, wraps it, and returns only
    ''' the success member of the response.
    ''' </summary>
    Public Function insertAePlanProE(ByVal insertAePlanProE1 As OnlineForms.MiviRa.insertAePlanProE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAePlanProERequest = New OnlineForms.MiviRa.insertAePlanProERequest()
        inValue.insertAePlanProE = insertAePlanProE1
        ' Casting Me to the port-type interface is the only way to reach the explicitly
        ' implemented member above. Calling insertAePlanProE on the class itself would instead
        ' resolve to this same convenience overload.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAePlanProEPortType).insertAePlanProE(inValue)
        ' The response type used here is updateAePPhsPredResponse. Its success member is passed
        ' back as is, with no check on its contents.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAePlanProEPortType_insertAePlanProEAsync(ByVal request As OnlineForms.MiviRa.insertAePlanProERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAePlanProEPortType.insertAePlanProEAsync
        Return MyBase.Channel.insertAePlanProEAsync(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload the same way as the synchronous method, but returns the task for the whole
    ''' response message, so callers read success themselves after awaiting it.
    ''' </summary>
    Public Function insertAePlanProEAsync(ByVal insertAePlanProE As OnlineForms.MiviRa.insertAePlanProE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAePlanProERequest = New OnlineForms.MiviRa.insertAePlanProERequest()
        inValue.insertAePlanProE = insertAePlanProE
        Return CType(Me,OnlineForms.MiviRa.insertAePlanProEPortType).insertAePlanProEAsync(inValue)
    End Function
End Class

''' <summary>
''' This is the payload for the templateAeJPrjE operation. It holds only the facade attribute, so an
''' instance with facadeSpecified left False serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeJPrjE
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Set to WORKMGT by the constructor. It reaches the XML only when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts as False, so by default XmlSerializer leaves the facade attribute out. When it reads
    ''' a message that contains the attribute, XmlSerializer sets this to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Written as an XML attribute on the payload element, not as a child element.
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
    ''' XmlIgnore keeps this flag off the wire. XmlSerializer still uses it through its
    ''' name-plus-Specified convention. Example: setting facade to CONTRACT while this stays False
    ''' sends no facade attribute at all, so the service applies whatever default it has.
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
''' This is the unwrapped message contract for templateAeJPrjE. It has the same shape as the other
''' Request classes: one body member at Order 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeJPrjERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeJPrjE As OnlineForms.MiviRa.templateAeJPrjE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeJPrjE As OnlineForms.MiviRa.templateAeJPrjE)
        MyBase.New
        Me.templateAeJPrjE = templateAeJPrjE
    End Sub
End Class

''' <summary>
''' This client follows the same pattern as insertAePlanProEPortTypeClient, bound to the
''' templateAeJPrjEPortType contract.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeJPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeJPrjEPortType)
    Implements OnlineForms.MiviRa.templateAeJPrjEPortType
    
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
    ''' Forwards to the channel. The contract declares findAeJPrjEByKeyResponse as the reply message
    ''' for this operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeJPrjEPortType_templateAeJPrjE(ByVal request As OnlineForms.MiviRa.templateAeJPrjERequest) As OnlineForms.MiviRa.findAeJPrjEByKeyResponse Implements OnlineForms.MiviRa.templateAeJPrjEPortType.templateAeJPrjE
        Return MyBase.Channel.templateAeJPrjE(request)
    End Function
    
    ''' <summary>
    ''' Sends a templateAeJPrjE payload and returns the single AeJPrjEType carried in the reply's
    ''' aeJPrjE member.
    ''' </summary>
    Public Function templateAeJPrjE(ByVal templateAeJPrjE1 As OnlineForms.MiviRa.templateAeJPrjE) As OnlineForms.MiviRa.AeJPrjEType
        Dim inValue As OnlineForms.MiviRa.templateAeJPrjERequest = New OnlineForms.MiviRa.templateAeJPrjERequest()
        inValue.templateAeJPrjE = templateAeJPrjE1
        Dim retVal As OnlineForms.MiviRa.findAeJPrjEByKeyResponse = CType(Me,OnlineForms.MiviRa.templateAeJPrjEPortType).templateAeJPrjE(inValue)
        ' Returns Nothing if the reply carried no aeJPrjE element, because the field is then left
        ' unset.
        Return retVal.aeJPrjE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeJPrjEPortType_templateAeJPrjEAsync(ByVal request As OnlineForms.MiviRa.templateAeJPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeJPrjEByKeyResponse) Implements OnlineForms.MiviRa.templateAeJPrjEPortType.templateAeJPrjEAsync
        Return MyBase.Channel.templateAeJPrjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task for the full findAeJPrjEByKeyResponse, without unwrapping aeJPrjE.
    ''' </summary>
    Public Function templateAeJPrjEAsync(ByVal templateAeJPrjE As OnlineForms.MiviRa.templateAeJPrjE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeJPrjEByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeJPrjERequest = New OnlineForms.MiviRa.templateAeJPrjERequest()
        inValue.templateAeJPrjE = templateAeJPrjE
        Return CType(Me,OnlineForms.MiviRa.templateAeJPrjEPortType).templateAeJPrjEAsync(inValue)
    End Function
End Class

''' <summary>
''' This is the payload for findAeJPrjEByDocument. The aeJPrjE element is sent first and the sort
''' list second, and both sit beside the facade attribute, whose default is WORKMGT.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeJPrjEByDocument
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Element Order 0. A null value is left out of the XML.
    ''' </summary>
    Private aeJPrjEField As AeJPrjEType
    
    ''' <summary>
    ''' Serialized as a list element with one sortOrder child per entry. Null entries are skipped
    ''' because IsNullable is false, and a null array leaves out the whole list element.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Sets the default facade. It is not sent until facadeSpecified is True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeJPrjE() As AeJPrjEType
        Get
            Return Me.aeJPrjEField
        End Get
        Set
            Me.aeJPrjEField = value
            Me.RaisePropertyChanged("aeJPrjE")
        End Set
    End Property
    
    ''' <summary>
    ''' The explicit Order values 0 and 1 fix the element sequence. XmlSerializer requires every
    ''' element member in a class to have an Order once any member has one.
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
    
    ''' <summary>
    ''' The same Specified rule applies as in templateAeJPrjE. Assigning facade alone does not make
    ''' it appear in the request.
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
''' This is the request message for findAeJPrjEByDocument. It is unwrapped, so the payload element
''' forms the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeJPrjEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeJPrjEByDocument As OnlineForms.MiviRa.findAeJPrjEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeJPrjEByDocument As OnlineForms.MiviRa.findAeJPrjEByDocument)
        MyBase.New
        Me.findAeJPrjEByDocument = findAeJPrjEByDocument
    End Sub
End Class

''' <summary>
''' This is the reply message for findAeJPrjEByDocument. It carries one array as its only body
''' member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeJPrjEByDocumentResponse
    
    ''' <summary>
    ''' Read from a body element whose children are each named aeJPrjE. If the reply has no matching
    ''' elements, this can remain Nothing rather than becoming an empty array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjE", IsNullable:=false)>  _
    Public aeJPrjEList() As AeJPrjEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeJPrjEList() As AeJPrjEType)
        MyBase.New
        Me.aeJPrjEList = aeJPrjEList
    End Sub
End Class

''' <summary>
''' This client follows the same pattern as the other port-type clients, bound to
''' findAeJPrjEByDocumentPortType.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeJPrjEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeJPrjEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeJPrjEByDocumentPortType
    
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
    ''' This is the explicit implementation. It forwards the wrapped request to the channel and
    ''' returns the reply message unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeJPrjEByDocumentPortType_findAeJPrjEByDocument(ByVal request As OnlineForms.MiviRa.findAeJPrjEByDocumentRequest) As OnlineForms.MiviRa.findAeJPrjEByDocumentResponse Implements OnlineForms.MiviRa.findAeJPrjEByDocumentPortType.findAeJPrjEByDocument
        Return MyBase.Channel.findAeJPrjEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, calls the explicit member through the interface cast, and returns the
    ''' array of AeJPrjEType results.
    ''' </summary>
    Public Function findAeJPrjEByDocument(ByVal findAeJPrjEByDocument1 As OnlineForms.MiviRa.findAeJPrjEByDocument) As OnlineForms.MiviRa.AeJPrjEType()
        Dim inValue As OnlineForms.MiviRa.findAeJPrjEByDocumentRequest = New OnlineForms.MiviRa.findAeJPrjEByDocumentRequest()
        inValue.findAeJPrjEByDocument = findAeJPrjEByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeJPrjEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeJPrjEByDocumentPortType).findAeJPrjEByDocument(inValue)
        ' Passed back without a null check, so callers should handle Nothing as well as an empty
        ' array.
        Return retVal.aeJPrjEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeJPrjEByDocumentPortType_findAeJPrjEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeJPrjEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeJPrjEByDocumentResponse) Implements OnlineForms.MiviRa.findAeJPrjEByDocumentPortType.findAeJPrjEByDocumentAsync
        Return MyBase.Channel.findAeJPrjEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task for the full reply message. Callers read aeJPrjEList from it after
    ''' awaiting.
    ''' </summary>
    Public Function findAeJPrjEByDocumentAsync(ByVal findAeJPrjEByDocument As OnlineForms.MiviRa.findAeJPrjEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeJPrjEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeJPrjEByDocumentRequest = New OnlineForms.MiviRa.findAeJPrjEByDocumentRequest()
        inValue.findAeJPrjEByDocument = findAeJPrjEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeJPrjEByDocumentPortType).findAeJPrjEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' This is the payload for findAeCInvDByDocument. It has the same layout as findAeJPrjEByDocument,
''' an item element followed by a sort list, but its facade default is CONTRACT.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCInvDByDocument
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCInvDField As AeCInvDType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' CONTRACT is the default facade here. As in the other payloads, it is sent only when
        ' facadeSpecified is True.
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
    ''' Each entry is written as a sortOrder element and null entries are dropped. Order 1 places
    ''' the list after aeCInvD.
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
    
    ''' <summary>
    ''' Stays False until a caller sets it or XmlSerializer reads a facade attribute. While it is
    ''' False, the facade attribute is not written.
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
''' This is the unwrapped request message whose single body member is the findAeCInvDByDocument
''' payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCInvDByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCInvDByDocument As OnlineForms.MiviRa.findAeCInvDByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeCInvDByDocument As OnlineForms.MiviRa.findAeCInvDByDocument)
        MyBase.New
        Me.findAeCInvDByDocument = findAeCInvDByDocument
    End Sub
End Class

''' <summary>
''' This is the reply message for findAeCInvDByDocument. It carries one array of AeCInvDType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCInvDByDocumentResponse
    
    ''' <summary>
    ''' Each result comes back as an aeCInvD child element. The field can stay Nothing when the
    ''' reply has none.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCInvD", IsNullable:=false)>  _
    Public aeCInvDList() As AeCInvDType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCInvDList() As AeCInvDType)
        MyBase.New
        Me.aeCInvDList = aeCInvDList
    End Sub
End Class

''' <summary>
''' This client follows the same pattern as the other port-type clients, bound to
''' findAeCInvDByDocumentPortType.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCInvDByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeCInvDByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeCInvDByDocumentPortType
    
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
    Public Function MiviRa_findAeCInvDByDocumentPortType_findAeCInvDByDocument(ByVal request As OnlineForms.MiviRa.findAeCInvDByDocumentRequest) As OnlineForms.MiviRa.findAeCInvDByDocumentResponse Implements OnlineForms.MiviRa.findAeCInvDByDocumentPortType.findAeCInvDByDocument
        Return MyBase.Channel.findAeCInvDByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload in a request message, sends it through the explicit interface member, and
    ''' unwraps aeCInvDList from the reply.
    ''' </summary>
    Public Function findAeCInvDByDocument(ByVal findAeCInvDByDocument1 As OnlineForms.MiviRa.findAeCInvDByDocument) As OnlineForms.MiviRa.AeCInvDType()
        Dim inValue As OnlineForms.MiviRa.findAeCInvDByDocumentRequest = New OnlineForms.MiviRa.findAeCInvDByDocumentRequest()
        inValue.findAeCInvDByDocument = findAeCInvDByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeCInvDByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeCInvDByDocumentPortType).findAeCInvDByDocument(inValue)
        ' Returned as received, so the result may be Nothing, empty, or filled.
        Return retVal.aeCInvDList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCInvDByDocumentPortType_findAeCInvDByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeCInvDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCInvDByDocumentResponse) Implements OnlineForms.MiviRa.findAeCInvDByDocumentPortType.findAeCInvDByDocumentAsync
        Return MyBase.Channel.findAeCInvDByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' The async form returns the whole reply message instead of the array.
    ''' </summary>
    Public Function findAeCInvDByDocumentAsync(ByVal findAeCInvDByDocument As OnlineForms.MiviRa.findAeCInvDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCInvDByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeCInvDByDocumentRequest = New OnlineForms.MiviRa.findAeCInvDByDocumentRequest()
        inValue.findAeCInvDByDocument = findAeCInvDByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeCInvDByDocumentPortType).findAeCInvDByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' This is the payload for the insertAeIPoeENotes operation. It holds one notes element and a
''' facade attribute whose default is NOTES.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeIPoeENotes
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Element Order 0. When it is null, the payload element is sent with no child.
    ''' </summary>
    Private aeIPoeENotesField As AeIPoeENotesType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' NOTES is the default facade, but it is omitted from the XML unless facadeSpecified is
        ' set to True.
        Me.facadeField = FacadeType.NOTES
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIPoeENotes() As AeIPoeENotesType
        Get
            Return Me.aeIPoeENotesField
        End Get
        Set
            Me.aeIPoeENotesField = value
            Me.RaisePropertyChanged("aeIPoeENotes")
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
    ''' XmlIgnore keeps this flag off the wire. XmlSerializer checks it to decide whether the facade
    ''' attribute is written, so set it to True to send any facade value, including the default.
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
    ''' Creates a new PropertyChangedEventArgs for each call and passes the same property name the
    ''' setter used.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
