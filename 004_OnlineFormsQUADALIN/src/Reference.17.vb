' Defines XML-serializable data classes, WCF message contracts and client proxies for a SOAP
' service that looks up records by document and inserts records. Data classes keep each value in a
' private backing field, and each property setter raises PropertyChanged through a protected
' RaisePropertyChanged helper. Each request wrapper carries one body object and each response
' wrapper carries one array. Each client wraps a plain argument in the request contract, sends it
' through its own interface implementation to the ClientBase channel, and for the synchronous call
' unwraps the array. Optional facade attributes are sent only when their paired Specified flag is
' True.
Option Strict On
Option Explicit On



''' <summary>
''' Declares no data members, so an instance serializes as an element with no content and carries
''' only the change-notification plumbing.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsKitsDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden PropertyChangedEvent field, and
    ''' RaisePropertyChanged reads that field directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local before the null test so that a subscriber removed on
        ' another thread between the test and the call cannot leave a Nothing delegate to invoke.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers nothing is raised, so the objects work the same when nothing is
        ' listening.
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Named type pairing an attributes element with a details element, in the same shape as
''' AeSFndApiType further down.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsAstPkgDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePPhsAstPkgDTypeAttributes
    
    Private detailsField As AePPhsAstPkgDTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Order numbers make XmlSerializer write and expect attributes before details; once one
    ''' element member uses Order, every element member of the class must use it too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsAstPkgDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is stored before the event fires so handlers that read the property back
            ' see the new value; there is no equality check, so assigning the same value still
            ' raises the event.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes in the serialized element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsAstPkgDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Same copy-then-invoke pattern as the other classes, so handlers receive this instance as
    ''' sender and the property name as given.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Holds nine AttributeType values with no XmlElement attributes, so each is serialized as a child
''' element named after its property.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsAstPkgDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field starts as Nothing; XmlSerializer leaves a Nothing reference member out of the
    ''' output, so only the values the caller sets are sent.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private wsLineField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private packageNoField As AttributeType
    
    Private sourceField As AttributeType
    
    Private transNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each setter below follows the same pattern: store the value, then raise PropertyChanged with
    ''' the property's own name.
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
    
    Public Property wsLine() As AttributeType
        Get
            Return Me.wsLineField
        End Get
        Set
            Me.wsLineField = value
            Me.RaisePropertyChanged("wsLine")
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
    
    Public Property packageNo() As AttributeType
        Get
            Return Me.packageNoField
        End Get
        Set
            Me.packageNoField = value
            Me.RaisePropertyChanged("packageNo")
        End Set
    End Property
    
    Public Property source() As AttributeType
        Get
            Return Me.sourceField
        End Get
        Set
            Me.sourceField = value
            Me.RaisePropertyChanged("source")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' The string passed in by each setter matches the property name exactly, which binding code
    ''' relies on to find the changed property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Empty details type, so the details element of a package carries no content.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsAstPkgDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' IsWrapped False means the findAePPhsEByDocument object becomes the SOAP body element itself,
''' with no extra operation wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPhsEByDocumentRequest
    
    ''' <summary>
    ''' Order 0 is the only body member, and the namespace given here qualifies the body element on
    ''' the wire.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPhsEByDocument As findAePPhsEByDocument
    
    ''' <summary>
    ''' Leaves the body member Nothing; callers that use this constructor must assign it before
    ''' sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAePPhsEByDocument As findAePPhsEByDocument)
        MyBase.New
        Me.findAePPhsEByDocument = findAePPhsEByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped response whose body is the list of returned records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPhsEByDocumentResponse
    
    ''' <summary>
    ''' XmlArrayItem names each entry aePPhsE, and IsNullable False means Nothing entries are not
    ''' written as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePPhsE", IsNullable:=false)>  _
    Public aePPhsEList() As AePPhsEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference as it is, without copying it.
    ''' </summary>
    Public Sub New(ByVal aePPhsEList() As AePPhsEType)
        MyBase.New
        Me.aePPhsEList = aePPhsEList
    End Sub
End Class

''' <summary>
''' Client proxy; ClientBase creates and owns the channel, and each constructor only chooses how the
''' endpoint is configured.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePPhsEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePPhsEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAePPhsEByDocumentPortType
    
    ''' <summary>
    ''' Uses the endpoint for this contract from application configuration; ClientBase throws if the
    ''' configuration does not resolve to exactly one such endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding settings from the named configuration entry but overrides its address with the
    ''' given string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely from code, with no configuration file lookup.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Hidden from IntelliSense by the Advanced setting; it is the interface implementation that
    ''' forwards the full request contract straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePPhsEByDocumentPortType_findAePPhsEByDocument(ByVal request As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest) As OnlineForms.QUADALIN.findAePPhsEByDocumentResponse Implements OnlineForms.QUADALIN.findAePPhsEByDocumentPortType.findAePPhsEByDocument
        Return MyBase.Channel.findAePPhsEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the argument in a new request, calls through the interface cast so the call goes to
    ''' the method above, and returns only the array; the result is Nothing if the response carried
    ''' no list.
    ''' </summary>
    Public Function findAePPhsEByDocument(ByVal findAePPhsEByDocument1 As OnlineForms.QUADALIN.findAePPhsEByDocument) As OnlineForms.QUADALIN.AePPhsEType()
        Dim inValue As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest = New OnlineForms.QUADALIN.findAePPhsEByDocumentRequest()
        inValue.findAePPhsEByDocument = findAePPhsEByDocument1
        Dim retVal As OnlineForms.QUADALIN.findAePPhsEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePPhsEByDocumentPortType).findAePPhsEByDocument(inValue)
        Return retVal.aePPhsEList
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the interface method, returning the channel's task without
    ''' awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePPhsEByDocumentPortType_findAePPhsEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsEByDocumentResponse) Implements OnlineForms.QUADALIN.findAePPhsEByDocumentPortType.findAePPhsEByDocumentAsync
        Return MyBase.Channel.findAePPhsEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns a task of the whole response, so callers read
    ''' aePPhsEList from the result themselves.
    ''' </summary>
    Public Function findAePPhsEByDocumentAsync(ByVal findAePPhsEByDocument As OnlineForms.QUADALIN.findAePPhsEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest = New OnlineForms.QUADALIN.findAePPhsEByDocumentRequest()
        inValue.findAePPhsEByDocument = findAePPhsEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAePPhsEByDocumentPortType).findAePPhsEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body object for a lookup call: the record criteria, an optional sort list and an optional facade
''' attribute.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePReqEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePReqEField As AePReqEType
    
    ''' <summary>
    ''' Serialized as a list element whose children are each named sortOrder; Nothing entries are
    ''' skipped rather than written as nil.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' WORKMGT is only the in-memory default; it is not sent unless facadeSpecified is set to True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' False by default, so a new instance sends no facade attribute at all.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePReqE() As AePReqEType
        Get
            Return Me.aePReqEField
        End Get
        Set
            Me.aePReqEField = value
            Me.RaisePropertyChanged("aePReqE")
        End Set
    End Property
    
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
    ''' Written as an XML attribute on the body element rather than as a child element.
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
    ''' XmlIgnore keeps the flag itself off the wire; XmlSerializer reads it to decide whether to
    ''' emit facade, and sets it to True when a facade attribute is read back in.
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
    ''' Raises the event for the setters above, including facadeSpecified, which reports a change
    ''' even though it is never serialized.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped request contract: the findAePReqEByDocument object is the body element itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePReqEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePReqEByDocument As findAePReqEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given body object by reference; it is serialized only when the request is sent.
    ''' </summary>
    Public Sub New(ByVal findAePReqEByDocument As findAePReqEByDocument)
        MyBase.New
        Me.findAePReqEByDocument = findAePReqEByDocument
    End Sub
End Class

''' <summary>
''' Response contract whose body is the array of matching records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePReqEByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is written as an aePReqE element, and Nothing entries are not written as
    ''' nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePReqE", IsNullable:=false)>  _
    Public aePReqEList() As AePReqEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePReqEList() As AePReqEType)
        MyBase.New
        Me.aePReqEList = aePReqEList
    End Sub
End Class

''' <summary>
''' Proxy for the second lookup service, built the same way as the first client, with the same set
''' of constructor overloads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePReqEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePReqEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAePReqEByDocumentPortType
    
    ''' <summary>
    ''' Resolves its endpoint from application configuration, as the earlier client does.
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
    ''' Explicit interface implementation that passes the request contract to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePReqEByDocumentPortType_findAePReqEByDocument(ByVal request As OnlineForms.QUADALIN.findAePReqEByDocumentRequest) As OnlineForms.QUADALIN.findAePReqEByDocumentResponse Implements OnlineForms.QUADALIN.findAePReqEByDocumentPortType.findAePReqEByDocument
        Return MyBase.Channel.findAePReqEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the argument, sends it through the interface method above, and returns only the record
    ''' array, which may be Nothing.
    ''' </summary>
    Public Function findAePReqEByDocument(ByVal findAePReqEByDocument1 As OnlineForms.QUADALIN.findAePReqEByDocument) As OnlineForms.QUADALIN.AePReqEType()
        Dim inValue As OnlineForms.QUADALIN.findAePReqEByDocumentRequest = New OnlineForms.QUADALIN.findAePReqEByDocumentRequest()
        inValue.findAePReqEByDocument = findAePReqEByDocument1
        Dim retVal As OnlineForms.QUADALIN.findAePReqEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePReqEByDocumentPortType).findAePReqEByDocument(inValue)
        Return retVal.aePReqEList
    End Function
    
    ''' <summary>
    ''' Returns the channel's task directly; faults surface when that task is awaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePReqEByDocumentPortType_findAePReqEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePReqEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByDocumentResponse) Implements OnlineForms.QUADALIN.findAePReqEByDocumentPortType.findAePReqEByDocumentAsync
        Return MyBase.Channel.findAePReqEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response task; the caller unwraps aePReqEList.
    ''' </summary>
    Public Function findAePReqEByDocumentAsync(ByVal findAePReqEByDocument As OnlineForms.QUADALIN.findAePReqEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAePReqEByDocumentRequest = New OnlineForms.QUADALIN.findAePReqEByDocumentRequest()
        inValue.findAePReqEByDocument = findAePReqEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAePReqEByDocumentPortType).findAePReqEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body object for an insert call: one record plus an optional facade attribute.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeSFndApi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until set, and a Nothing value is left out of the serialized body.
    ''' </summary>
    Private aeSFndApiField As AeSFndApiType
    
    ''' <summary>
    ''' FINANCE is only the in-memory default and is sent only when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.FINANCE
    
    ''' <summary>
    ''' False by default, so a new instance sends no facade attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFndApi() As AeSFndApiType
        Get
            Return Me.aeSFndApiField
        End Get
        Set
            Me.aeSFndApiField = value
            Me.RaisePropertyChanged("aeSFndApi")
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
    ''' Controls whether facade is written; it is never serialized itself.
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
    ''' Same copy-then-invoke event helper as the other data classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Record type with an attributes element followed by a details element, fixed by the Order values
''' below.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndApiType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSFndApiTypeAttributes
    
    Private detailsField As AeSFndApiTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Order 0 makes attributes the first child element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSFndApiTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The value is stored before notifying so listeners read the new value.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 makes details the second child element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSFndApiTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assigning Nothing clears the element from later output and still raises the change
            ' event.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Notifies with the exact property name passed in by each setter.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
