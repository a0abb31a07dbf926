
''' <summary>
''' Defines the XML message shapes and service clients for a lookup that returns an array of
''' AePPhsEType records and for update and insert calls that send one record. Each operation has a
''' payload class whose properties raise PropertyChanged on every assignment, a request class that
''' places that payload directly in the SOAP body, and a client class built on ClientBase. A caller
''' fills the payload, sets facadeSpecified to True if the facade attribute must go on the wire, and
''' then calls the client's typed method. That method wraps the payload in its request, sends it
''' through the channel and unwraps the reply. The synchronous methods return only the inner array
''' or success value, while the Async methods return the whole response task for the caller to
''' unwrap.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePPhsEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for the record sent as the first child element; it stays Nothing until a
    ''' caller assigns it, and a Nothing value is left out of the XML.
    ''' </summary>
    Private aePPhsEField As AePPhsEType
    
    ''' <summary>
    ''' Optional sort specification, serialized after the record as a list element holding one
    ''' sortOrder child per array entry.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Defaults to False, so XmlSerializer omits the facade attribute even though the constructor
    ''' gives facade a value; the attribute is written only after a caller sets this to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Every new payload starts with the WORKMGT facade, so callers only change facade when
        ' they need a different one, and still have to set facadeSpecified for it to be sent.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes this element ahead of list in the serialized payload; the two Order values
    ''' must stay distinct and increasing or the element sequence will change.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePPhsE() As AePPhsEType
        Get
            Return Me.aePPhsEField
        End Get
        Set
            Me.aePPhsEField = value
            ' The event fires on every assignment, including one that stores the value already
            ' held, so listeners can see repeated notifications.
            Me.RaisePropertyChanged("aePPhsE")
        End Set
    End Property
    
    ''' <summary>
    ''' The list element is written only when the array is not Nothing. Because IsNullable is false,
    ''' each entry is expected to be a real SortObjectType rather than an xsi:nil placeholder.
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
    ''' Serialized as an XML attribute on the payload element rather than as a child, and it is
    ''' gated by facadeSpecified below.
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
    ''' XmlIgnore keeps this flag out of the XML, while XmlSerializer's Specified-suffix convention
    ''' makes it decide whether facade is written. For example, a new instance writes no facade
    ''' attribute until this is set to True.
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
    ''' Raised by RaisePropertyChanged with the property's name, which lets UI bindings track edits
    ''' to the payload before it is sent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters can call this without
    ''' checking for subscribers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped false means no extra wrapper element is added, so the findAePPhsEByDocument payload
''' itself becomes the body element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPhsEByDocumentRequest
    
    ''' <summary>
    ''' The single body part, placed in the service namespace; if it is Nothing, the request carries
    ''' no payload element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPhsEByDocument As findAePPhsEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that stores the caller's payload object by reference; later edits to
    ''' that object still affect what is sent.
    ''' </summary>
    Public Sub New(ByVal findAePPhsEByDocument As findAePPhsEByDocument)
        MyBase.New
        Me.findAePPhsEByDocument = findAePPhsEByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped reply whose body holds the returned record array directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPhsEByDocumentResponse
    
    ''' <summary>
    ''' Each returned record appears as an aePPhsE item inside the body array element, and
    ''' IsNullable false means no nil entries are expected.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePPhsE", IsNullable:=false)>  _
    Public aePPhsEList() As AePPhsEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePPhsEList() As AePPhsEType)
        MyBase.New
        Me.aePPhsEList = aePPhsEList
    End Sub
End Class

''' <summary>
''' Typed proxy for the lookup operation, in which ClientBase supplies the channel, the
''' configuration lookup and Close/Abort handling.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePPhsEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAePPhsEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAePPhsEByDocumentPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for the findAePPhsEByDocumentPortType contract in the
    ''' application's configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, which is useful when several endpoints
    ''' exist for the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration entry but sends to the given
    ''' address string instead.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, without reading any endpoint configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation that hands the already-built request straight to the WCF
    ''' channel and returns its raw response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePPhsEByDocumentPortType_findAePPhsEByDocument(ByVal request As OnlineForms.MiviRa.findAePPhsEByDocumentRequest) As OnlineForms.MiviRa.findAePPhsEByDocumentResponse Implements OnlineForms.MiviRa.findAePPhsEByDocumentPortType.findAePPhsEByDocument
        Return MyBase.Channel.findAePPhsEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Payload-level entry point that hides the request and response contracts from callers.
    ''' </summary>
    Public Function findAePPhsEByDocument(ByVal findAePPhsEByDocument1 As OnlineForms.MiviRa.findAePPhsEByDocument) As OnlineForms.MiviRa.AePPhsEType()
        Dim inValue As OnlineForms.MiviRa.findAePPhsEByDocumentRequest = New OnlineForms.MiviRa.findAePPhsEByDocumentRequest()
        inValue.findAePPhsEByDocument = findAePPhsEByDocument1
        ' Casting Me to the port type sends the call through the interface method above, so the
        ' channel invocation stays in one place.
        Dim retVal As OnlineForms.MiviRa.findAePPhsEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAePPhsEByDocumentPortType).findAePPhsEByDocument(inValue)
        ' Only the record array is passed back. It is whatever the reply deserialized to and may
        ' be Nothing if the reply carried no array element.
        Return retVal.aePPhsEList
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the channel call, returning a task for the full response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePPhsEByDocumentPortType_findAePPhsEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAePPhsEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAePPhsEByDocumentResponse) Implements OnlineForms.MiviRa.findAePPhsEByDocumentPortType.findAePPhsEByDocumentAsync
        Return MyBase.Channel.findAePPhsEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload the same way as the synchronous version but does not unwrap the reply;
    ''' callers await the task and then read aePPhsEList.
    ''' </summary>
    Public Function findAePPhsEByDocumentAsync(ByVal findAePPhsEByDocument As OnlineForms.MiviRa.findAePPhsEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAePPhsEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAePPhsEByDocumentRequest = New OnlineForms.MiviRa.findAePPhsEByDocumentRequest()
        inValue.findAePPhsEByDocument = findAePPhsEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAePPhsEByDocumentPortType).findAePPhsEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Update payload for one AeJPrjEType record, with the same facade defaulting and Specified gating
''' as the lookup payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeJPrjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeJPrjEField As AeJPrjEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Stays False unless set, so facade is omitted from the update message by default.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The update also starts with the WORKMGT facade.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' The record is the only child element, so leaving it Nothing sends an update with no record
    ''' body.
    ''' </summary>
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
''' Unwrapped request, so the updateAeJPrjE payload is the body element itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeJPrjERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeJPrjE As updateAeJPrjE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeJPrjE As updateAeJPrjE)
        MyBase.New
        Me.updateAeJPrjE = updateAeJPrjE
    End Sub
End Class

''' <summary>
''' Typed proxy for the update operation, using the same five ClientBase construction options as the
''' lookup client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeJPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeJPrjEPortType)
    Implements OnlineForms.MiviRa.updateAeJPrjEPortType
    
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
    ''' The port type declares updateAePPhsPredResponse as this operation's reply contract, so that
    ''' response class is what the channel returns here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeJPrjEPortType_updateAeJPrjE(ByVal request As OnlineForms.MiviRa.updateAeJPrjERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeJPrjEPortType.updateAeJPrjE
        Return MyBase.Channel.updateAeJPrjE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous update that accepts the payload and returns only the success value from the
    ''' reply.
    ''' </summary>
    Public Function updateAeJPrjE(ByVal updateAeJPrjE1 As OnlineForms.MiviRa.updateAeJPrjE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeJPrjERequest = New OnlineForms.MiviRa.updateAeJPrjERequest()
        inValue.updateAeJPrjE = updateAeJPrjE1
        ' Goes through the explicit interface implementation so that the channel call happens in
        ' one place.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeJPrjEPortType).updateAeJPrjE(inValue)
        ' A reply whose success element is missing yields whatever the response object holds,
        ' which may be Nothing.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeJPrjEPortType_updateAeJPrjEAsync(ByVal request As OnlineForms.MiviRa.updateAeJPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeJPrjEPortType.updateAeJPrjEAsync
        Return MyBase.Channel.updateAeJPrjEAsync(request)
    End Function
    
    ''' <summary>
    ''' The async form returns the whole response task, so callers read success themselves after
    ''' awaiting it.
    ''' </summary>
    Public Function updateAeJPrjEAsync(ByVal updateAeJPrjE As OnlineForms.MiviRa.updateAeJPrjE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeJPrjERequest = New OnlineForms.MiviRa.updateAeJPrjERequest()
        inValue.updateAeJPrjE = updateAeJPrjE
        Return CType(Me,OnlineForms.MiviRa.updateAeJPrjEPortType).updateAeJPrjEAsync(inValue)
    End Function
End Class

''' <summary>
''' Insert payload for one notes record. It differs from the other payloads only in its record type
''' and its default facade.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAePReqENotes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePReqENotesField As AePReqENotesType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Notes inserts default to the NOTES facade rather than WORKMGT, but facadeSpecified must
        ' still be set for that value to be sent.
        Me.facadeField = FacadeType.NOTES
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePReqENotes() As AePReqENotesType
        Get
            Return Me.aePReqENotesField
        End Get
        Set
            Me.aePReqENotesField = value
            Me.RaisePropertyChanged("aePReqENotes")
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
''' Named (non-anonymous) schema type for a notes record, split into an attributes part and a
''' details part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqENotesType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePReqENotesTypeAttributes
    
    Private detailsField As AePReqENotesTypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 keep attributes ahead of details in the serialized record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePReqENotesTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePReqENotesTypeDetails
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
''' Holds the notes record's fields, each as an AttributeType wrapper rather than a plain value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqENotesTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field stays Nothing until set, and a Nothing field produces no element for that column.
    ''' </summary>
    Private docNoField As AttributeType
    
    Private seqField As AttributeType
    
    Private notesTypeField As AttributeType
    
    Private notesField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' These properties carry no XmlElement Order, so their element order comes from the
    ''' serializer's member ordering rather than an explicit sequence.
    ''' </summary>
    Public Property docNo() As AttributeType
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = value
            Me.RaisePropertyChanged("docNo")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, only the change event, so an assigned details object serializes as an
''' empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqENotesTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Kept for the INotifyPropertyChanged contract even though no property here calls it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request whose body element is the insertAePReqENotes payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAePReqENotesRequest
    
    ''' <summary>
    ''' Nothing here leaves the body empty, so callers should assign a payload before sending.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePReqENotes As insertAePReqENotes
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAePReqENotes As insertAePReqENotes)
        MyBase.New
        Me.insertAePReqENotes = insertAePReqENotes
    End Sub
End Class

''' <summary>
''' Typed proxy for the notes insert, with the same construction and forwarding pattern as the other
''' clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAePReqENotesPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAePReqENotesPortType)
    Implements OnlineForms.MiviRa.insertAePReqENotesPortType
    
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
    ''' The insert also returns updateAePPhsPredResponse from the channel, so it shares that reply
    ''' class with the update operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAePReqENotesPortType_insertAePReqENotes(ByVal request As OnlineForms.MiviRa.insertAePReqENotesRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAePReqENotesPortType.insertAePReqENotes
        Return MyBase.Channel.insertAePReqENotes(request)
    End Function
    
    ''' <summary>
    ''' Synchronous insert that wraps the payload, sends it and returns only the reply's success
    ''' value.
    ''' </summary>
    Public Function insertAePReqENotes(ByVal insertAePReqENotes1 As OnlineForms.MiviRa.insertAePReqENotes) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAePReqENotesRequest = New OnlineForms.MiviRa.insertAePReqENotesRequest()
        inValue.insertAePReqENotes = insertAePReqENotes1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAePReqENotesPortType).insertAePReqENotes(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAePReqENotesPortType_insertAePReqENotesAsync(ByVal request As OnlineForms.MiviRa.insertAePReqENotesRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAePReqENotesPortType.insertAePReqENotesAsync
        Return MyBase.Channel.insertAePReqENotesAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task; callers unwrap success after awaiting it.
    ''' </summary>
    Public Function insertAePReqENotesAsync(ByVal insertAePReqENotes As OnlineForms.MiviRa.insertAePReqENotes) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAePReqENotesRequest = New OnlineForms.MiviRa.insertAePReqENotesRequest()
        inValue.insertAePReqENotes = insertAePReqENotes
        Return CType(Me,OnlineForms.MiviRa.insertAePReqENotesPortType).insertAePReqENotesAsync(inValue)
    End Function
End Class

''' <summary>
''' Update payload for one AeLShpEType record, following the same facade and change-notification
''' pattern as the other payloads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeLShpE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeLShpEField As AeLShpEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' False by default, so the SHOP facade set below is not sent unless a caller turns this on.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Shop updates default to the SHOP facade.
        Me.facadeField = FacadeType.SHOP
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeLShpE() As AeLShpEType
        Get
            Return Me.aeLShpEField
        End Get
        Set
            Me.aeLShpEField = value
            Me.RaisePropertyChanged("aeLShpE")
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
    ''' Ignored by the serializer itself, but it decides whether facade is written as an attribute.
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
''' Unwrapped request in which the updateAeLShpE payload becomes the body element directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeLShpERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeLShpE As updateAeLShpE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's payload object as the single body member without copying it.
    ''' </summary>
    Public Sub New(ByVal updateAeLShpE As updateAeLShpE)
        MyBase.New
        Me.updateAeLShpE = updateAeLShpE
    End Sub
End Class
