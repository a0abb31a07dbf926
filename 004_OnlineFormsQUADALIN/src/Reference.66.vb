
''' <summary>
''' Defines the XML-serializable message types and the WCF client proxies for three service
''' operations: listing items by document, approving external charges, and looking up a security
''' record by login. Each data class keeps its values in private fields behind properties, and every
''' setter stores the value and then raises PropertyChanged, so bound UI sees each assignment. The
''' request and response classes are unwrapped message contracts holding one body member, serialized
''' in the service namespace. Each client converts a plain argument into its request contract, then
''' calls through its own service interface to the channel. On the synchronous path it takes the
''' useful member out of the response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true),  _
 System.SerializableAttribute()>  _
Public Class AePPstEmailTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of these backing fields is only read and written through its matching property, and
    ''' starts as Nothing. XmlSerializer leaves a Nothing element out of the output, so a caller
    ''' sets only the attributes it needs.
    ''' </summary>
    Private orderTypeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private seqField As AttributeType
    
    Private activeField As AttributeType
    
    Private requestorEmailField As AttributeType
    
    Private contactEmailField As AttributeType
    
    Private woShopPersonEmailField As AttributeType
    
    Private primaryEmailField As AttributeType
    
    Private allShopEmailField As AttributeType
    
    Private contractContactEmailField As AttributeType
    
    Private userDefinedEmailField As AttributeType
    
    Private docIdField As AttributeType
    
    Private subjectField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private surveyFlagField As AttributeType
    
    Private includeLinkField As AttributeType
    
    Private occupantsEmailField As AttributeType
    
    Private locationContactField As AttributeType
    
    ''' <summary>
    ''' Every property below follows the same pattern: the setter assigns first and then notifies,
    ''' with no equality check, so assigning the same value again still raises PropertyChanged.
    ''' </summary>
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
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
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property requestorEmail() As AttributeType
        Get
            Return Me.requestorEmailField
        End Get
        Set
            Me.requestorEmailField = value
            Me.RaisePropertyChanged("requestorEmail")
        End Set
    End Property
    
    Public Property contactEmail() As AttributeType
        Get
            Return Me.contactEmailField
        End Get
        Set
            Me.contactEmailField = value
            Me.RaisePropertyChanged("contactEmail")
        End Set
    End Property
    
    Public Property woShopPersonEmail() As AttributeType
        Get
            Return Me.woShopPersonEmailField
        End Get
        Set
            Me.woShopPersonEmailField = value
            Me.RaisePropertyChanged("woShopPersonEmail")
        End Set
    End Property
    
    Public Property primaryEmail() As AttributeType
        Get
            Return Me.primaryEmailField
        End Get
        Set
            Me.primaryEmailField = value
            Me.RaisePropertyChanged("primaryEmail")
        End Set
    End Property
    
    Public Property allShopEmail() As AttributeType
        Get
            Return Me.allShopEmailField
        End Get
        Set
            Me.allShopEmailField = value
            Me.RaisePropertyChanged("allShopEmail")
        End Set
    End Property
    
    Public Property contractContactEmail() As AttributeType
        Get
            Return Me.contractContactEmailField
        End Get
        Set
            Me.contractContactEmailField = value
            Me.RaisePropertyChanged("contractContactEmail")
        End Set
    End Property
    
    Public Property userDefinedEmail() As AttributeType
        Get
            Return Me.userDefinedEmailField
        End Get
        Set
            Me.userDefinedEmailField = value
            Me.RaisePropertyChanged("userDefinedEmail")
        End Set
    End Property
    
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    Public Property subject() As AttributeType
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
            Me.RaisePropertyChanged("subject")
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
    
    Public Property surveyFlag() As AttributeType
        Get
            Return Me.surveyFlagField
        End Get
        Set
            Me.surveyFlagField = value
            Me.RaisePropertyChanged("surveyFlag")
        End Set
    End Property
    
    Public Property includeLink() As AttributeType
        Get
            Return Me.includeLinkField
        End Get
        Set
            Me.includeLinkField = value
            Me.RaisePropertyChanged("includeLink")
        End Set
    End Property
    
    Public Property occupantsEmail() As AttributeType
        Get
            Return Me.occupantsEmailField
        End Get
        Set
            Me.occupantsEmailField = value
            Me.RaisePropertyChanged("occupantsEmail")
        End Set
    End Property
    
    Public Property locationContact() As AttributeType
        Get
            Return Me.locationContactField
        End Get
        Set
            Me.locationContactField = value
            Me.RaisePropertyChanged("locationContact")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners are attached here by binding code or by AddHandler. The event is not part of the
    ''' serialized XML.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter calls this helper with its own property name, so a handler can tell which
    ''' member changed from e.PropertyName.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In VB, RaiseEvent does nothing when no handler is attached, so setters work on objects
        ' that nobody observes. The sender passed is this instance.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so it serializes as an empty element. It only carries the same
''' change-notification plumbing as its sibling types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true),  _
 System.SerializableAttribute()>  _
Public Class AePPstEmailTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared to satisfy INotifyPropertyChanged. With no properties here, nothing in this class
    ''' raises it except a subclass calling RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=false means no extra wrapper element is written around the body: the single body
''' member below becomes the SOAP body's direct child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPstCByDocumentRequest
    
    ''' <summary>
    ''' Order:=0 places this member first in the body, and the namespace makes it match the element
    ''' the service expects. A Nothing value sends an empty body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPstCByDocument As findAePPstCByDocument
    
    ''' <summary>
    ''' The parameterless constructor lets the WCF serializer create the instance before filling the
    ''' field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that copies the reference into the single body member. The argument
    ''' is not cloned.
    ''' </summary>
    Public Sub New(ByVal findAePPstCByDocument As findAePPstCByDocument)
        MyBase.New
        Me.findAePPstCByDocument = findAePPstCByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPstCByDocumentResponse
    
    ''' <summary>
    ''' XmlArrayItem makes each list entry an element named aePPstC. IsNullable:=false means entries
    ''' are not written as xsi:nil, so a Nothing entry is skipped rather than sent as nil.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePPstC", IsNullable:=false)>  _
    Public aePPstCList() As AePPstCType
    
    ''' <summary>
    ''' Needed so WCF can build the response object before deserializing the body into it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array as given, without copying it.
    ''' </summary>
    Public Sub New(ByVal aePPstCList() As AePPstCType)
        MyBase.New
        Me.aePPstCList = aePPstCList
    End Sub
End Class

''' <summary>
''' ClientBase supplies the channel, the endpoint configuration and the Open/Close/Abort lifecycle.
''' The caller should close or abort the client after use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePPstCByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePPstCByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAePPstCByDocumentPortType
    
    ''' <summary>
    ''' Uses the single client endpoint configured for this contract in the application config.
    ''' ClientBase throws when none, or more than one, matches.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from the config when several exist for the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding settings from the named config endpoint but sends to the given address string
    ''' instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the address is already an EndpointAddress, which can carry
    ''' identity or headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, so no config section is read.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation. It forwards the request contract unchanged to the
    ''' channel, which does the SOAP call and blocks until the response or a fault arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePPstCByDocumentPortType_findAePPstCByDocument(ByVal request As OnlineForms.QUADALIN.findAePPstCByDocumentRequest) As OnlineForms.QUADALIN.findAePPstCByDocumentResponse Implements OnlineForms.QUADALIN.findAePPstCByDocumentPortType.findAePPstCByDocument
        Return MyBase.Channel.findAePPstCByDocument(request)
    End Function
    
    ''' <summary>
    ''' Synchronous helper: wraps the argument in a request contract, calls the service, and returns
    ''' only the result array, so callers never handle message contracts.
    ''' </summary>
    Public Function findAePPstCByDocument(ByVal findAePPstCByDocument1 As OnlineForms.QUADALIN.findAePPstCByDocument) As OnlineForms.QUADALIN.AePPstCType()
        Dim inValue As OnlineForms.QUADALIN.findAePPstCByDocumentRequest = New OnlineForms.QUADALIN.findAePPstCByDocumentRequest()
        inValue.findAePPstCByDocument = findAePPstCByDocument1
        ' Casting Me to the interface routes the call through the implementation method above,
        ' because that member is public under a different name and is not reachable as
        ' findAePPstCByDocument.
        Dim retVal As OnlineForms.QUADALIN.findAePPstCByDocumentResponse = CType(Me, OnlineForms.QUADALIN.findAePPstCByDocumentPortType).findAePPstCByDocument(inValue)
        ' This is Nothing when the response contains no list element at all. An empty list element
        ' gives a zero-length array instead, so callers should check for both.
        Return retVal.aePPstCList
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the forwarding method. The channel starts the call and returns a
    ''' task that completes with the response contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePPstCByDocumentPortType_findAePPstCByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPstCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPstCByDocumentResponse) Implements OnlineForms.QUADALIN.findAePPstCByDocumentPortType.findAePPstCByDocumentAsync
        Return MyBase.Channel.findAePPstCByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous helper, this returns the whole response contract. The caller reads
    ''' aePPstCList from the awaited result.
    ''' </summary>
    Public Function findAePPstCByDocumentAsync(ByVal findAePPstCByDocument As OnlineForms.QUADALIN.findAePPstCByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPstCByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAePPstCByDocumentRequest = New OnlineForms.QUADALIN.findAePPstCByDocumentRequest()
        inValue.findAePPstCByDocument = findAePPstCByDocument
        Return CType(Me, OnlineForms.QUADALIN.findAePPstCByDocumentPortType).findAePPstCByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for the approve-charges operation: a key identifying the transaction, plus an
''' optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true),  _
 System.SerializableAttribute()>  _
Public Class approveExternalCharges
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The key element, serialized first (Order 0). It is Nothing until the caller assigns one.
    ''' </summary>
    Private aeIExtEKeyField As AeIExtEKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer's Specified companion flag: when False, the facade attribute is left out of
    ''' the XML whatever facadeField holds.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Sets the default to FINANCE, but facadeFieldSpecified stays False, so this value is only
        ' sent after the caller sets facadeSpecified to True.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIExtEKey() As AeIExtEKeyType
        Get
            Return Me.aeIExtEKeyField
        End Get
        Set
            Me.aeIExtEKeyField = value
            Me.RaisePropertyChanged("aeIExtEKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the request element rather than as a child element.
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
    ''' XmlIgnore keeps this flag out of the XML; XmlSerializer reads it by naming convention to
    ''' decide whether facade is written, and sets it to True when it reads the attribute.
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
''' A key holding one attribute. It is not anonymous, so the type has its own named XML type in the
''' service namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Public Class AeIExtEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Kept as a String rather than a numeric type, so values outside the Integer or Long range
    ''' pass through unchanged.
    ''' </summary>
    Private transNoField As String
    
    ''' <summary>
    ''' DataType "integer" maps the string to the XML Schema integer type; the text must be a valid
    ''' integer literal for the service to accept it.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property transNo() As String
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract for the approve call. It has the same one-member shape as the find
''' request, so the approveExternalCharges element is the body's only child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class approveExternalChargesRequest
    
    ''' <summary>
    ''' Order 0 and the service namespace give the body element its position and qualified name.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public approveExternalCharges As approveExternalCharges
    
    ''' <summary>
    ''' Parameterless constructor, used by the serializer and by the client helpers below, which
    ''' fill the field afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload reference as the body member.
    ''' </summary>
    Public Sub New(ByVal approveExternalCharges As approveExternalCharges)
        MyBase.New
        Me.approveExternalCharges = approveExternalCharges
    End Sub
End Class

''' <summary>
''' Client proxy for the approve operation. It has the same constructor set and channel lifecycle as
''' the find client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class approveExternalChargesPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.approveExternalChargesPortType)
    Implements OnlineForms.QUADALIN.approveExternalChargesPortType
    
    ''' <summary>
    ''' Reads the only configured endpoint for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the named endpoint configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Named configuration with the address supplied as a string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Named configuration with an EndpointAddress object.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Configures binding and address in code, with no config lookup.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' The contract declares updateAePPhsPredResponse as this operation's response type, and this
    ''' method forwards to the channel and returns it unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_approveExternalChargesPortType_approveExternalCharges(ByVal request As OnlineForms.QUADALIN.approveExternalChargesRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.approveExternalChargesPortType.approveExternalCharges
        Return MyBase.Channel.approveExternalCharges(request)
    End Function
    
    ''' <summary>
    ''' Synchronous helper: wraps the payload, calls through the interface, and returns only the
    ''' response's success member.
    ''' </summary>
    Public Function approveExternalCharges(ByVal approveExternalCharges1 As OnlineForms.QUADALIN.approveExternalCharges) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.approveExternalChargesRequest = New OnlineForms.QUADALIN.approveExternalChargesRequest()
        inValue.approveExternalCharges = approveExternalCharges1
        ' The interface cast reaches the explicitly implemented member, which then calls the
        ' channel.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.approveExternalChargesPortType).approveExternalCharges(inValue)
        ' If the response body lacks the success element, this is Nothing, so callers should check
        ' it before reading it.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Async forwarding member; the returned task completes or faults when the service replies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_approveExternalChargesPortType_approveExternalChargesAsync(ByVal request As OnlineForms.QUADALIN.approveExternalChargesRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.approveExternalChargesPortType.approveExternalChargesAsync
        Return MyBase.Channel.approveExternalChargesAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task, not just success, so callers unwrap it themselves after
    ''' awaiting.
    ''' </summary>
    Public Function approveExternalChargesAsync(ByVal approveExternalCharges As OnlineForms.QUADALIN.approveExternalCharges) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.approveExternalChargesRequest = New OnlineForms.QUADALIN.approveExternalChargesRequest()
        inValue.approveExternalCharges = approveExternalCharges
        Return CType(Me, OnlineForms.QUADALIN.approveExternalChargesPortType).approveExternalChargesAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for looking up a security record by key. It uses the same facade and Specified
''' pattern as approveExternalCharges.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true),  _
 System.SerializableAttribute()>  _
Public Class findAeSSecCByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The lookup key, written first as a child element (Order 0).
    ''' </summary>
    Private aeSSecCKeyField As AeSSecCKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' When False, which is the default, the facade attribute is omitted from the request.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults facade to SECURITY. As with the other request, the attribute only goes out once
        ' facadeSpecified is set to True.
        Me.facadeField = FacadeType.SECURITY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSSecCKey() As AeSSecCKeyType
        Get
            Return Me.aeSSecCKeyField
        End Get
        Set
            Me.aeSSecCKeyField = value
            Me.RaisePropertyChanged("aeSSecCKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the request element.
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
    ''' Not serialized itself. XmlSerializer uses it to decide whether facade is emitted.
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
''' Key for security lookups: one login value carried as an XML attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Public Class AeSSecCKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Plain string with no format constraint declared. Nothing sets a default, so it is Nothing
    ''' until assigned, and a Nothing value is not written.
    ''' </summary>
    Private loginField As String
    
    ''' <summary>
    ''' Serialized as the login attribute of the key element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property login() As String
        Get
            Return Me.loginField
        End Get
        Set
            Me.loginField = value
            Me.RaisePropertyChanged("login")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Security record as returned by the service: an attributes part followed by a details part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Public Class AeSSecCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSSecCTypeAttributes
    
    Private detailsField As AeSSecCTypeDetails
    
    ''' <summary>
    ''' Order 0: the attributes element must come before details in the XML, matching the schema
    ''' sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSSecCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes. Once any member of a type uses Order, XmlSerializer
    ''' requires every element member of that type to have one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSSecCTypeDetails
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
    ''' Same notification helper as the other types; the two setters above call it after each
    ''' assignment.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
