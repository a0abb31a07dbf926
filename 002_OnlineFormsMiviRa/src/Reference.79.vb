' Defines the query and message types and the WCF client proxies used to call SOAP operations that
' find AeSSecCNotes, AePWkaE and AeSBldCZoneCode records and update an AeAstLeaseInv record. A
' caller fills a query object with an entity template, an optional sort list and a facade
' attribute. A PortTypeClient wraps that object in a Request message contract, sends it over the
' ClientBase channel, and unwraps the result array or success value from the Response. The query
' classes raise PropertyChanged from every setter so bound views can follow edits. Option Strict
' and Explicit turn implicit narrowing conversions and undeclared variables into compile errors.
Option Strict On
Option Explicit On



''' <summary>
''' Binds six AttributeType values under fixed member names and serializes them as an anonymous
''' inline schema type in the service namespace. Because the XML type is anonymous, the XML element
''' name comes from whichever member holds this object, not from the class name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSSecCNotesTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field stays Nothing until its property is assigned, and the getter returns it
    ''' as stored with no default or copy.
    ''' </summary>
    Private loginField As AttributeType
    
    Private seqField As AttributeType
    
    Private notesTypeField As AttributeType
    
    Private notesField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every setter in this file follows the same pattern: store the value, then raise
    ''' PropertyChanged with the literal property name. It raises even when the new value equals the
    ''' old one, so listeners see every assignment.
    ''' </summary>
    Public Property login() As AttributeType
        Get
            Return Me.loginField
        End Get
        Set
            Me.loginField = value
            Me.RaisePropertyChanged("login")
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
    
    ''' <summary>
    ''' If no handler is attached, VB's RaiseEvent does nothing, so setters can run without
    ''' subscribers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The string passed here has to match the property name exactly, or bound listeners will
    ''' refresh the wrong member or none. Renaming a property therefore also means editing its
    ''' string.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, only change notification, so it serializes as an empty element of its
''' anonymous type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThrough(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSSecCNotesTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped false means the SOAP body holds the query element directly, with no extra operation
''' wrapper element around it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSSecCNotesByDocumentRequest
    
    ''' <summary>
    ''' This is the only body member, placed in the service namespace. A Nothing value here sends a
    ''' request with no query element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSSecCNotesByDocument As findAeSSecCNotesByDocument
    
    ''' <summary>
    ''' The parameterless constructor lets WCF build the message contract before it fills the
    ''' member.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSSecCNotesByDocument As findAeSSecCNotesByDocument)
        MyBase.New
        Me.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSSecCNotesByDocumentResponse
    
    ''' <summary>
    ''' On the wire the items appear as aeSSecCNotes elements inside the list element. IsNullable
    ''' false means null entries are not written as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSSecCNotes", IsNullable:=false)>  _
    Public aeSSecCNotesList() As AeSSecCNotesType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference as given.
    ''' </summary>
    Public Sub New(ByVal aeSSecCNotesList() As AeSSecCNotesType)
        MyBase.New
        Me.aeSSecCNotesList = aeSSecCNotesList
    End Sub
End Class

''' <summary>
''' Client proxy for the find-notes operation. ClientBase supplies channel creation, configuration
''' lookup and Close/Abort, and this class adds typed convenience methods on top.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeSSecCNotesByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.findAeSSecCNotesByDocumentPortType)
    Implements MiviRa.findAeSSecCNotesByDocumentPortType
    
    ''' <summary>
    ''' Uses the client endpoint configured for this contract in the application configuration file.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the named endpoint element from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviors from the named endpoint but overrides its address with the given
    ''' URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code from the binding and address, with no configuration
    ''' entry.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSSecCNotesByDocumentPortType_findAeSSecCNotesByDocument(ByVal request As MiviRa.findAeSSecCNotesByDocumentRequest) As MiviRa.findAeSSecCNotesByDocumentResponse Implements MiviRa.findAeSSecCNotesByDocumentPortType.findAeSSecCNotesByDocument
        Return MyBase.Channel.findAeSSecCNotesByDocument(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call that takes the bare query object and returns only the record
    ''' array.
    ''' </summary>
    Public Function findAeSSecCNotesByDocument(ByVal findAeSSecCNotesByDocument1 As MiviRa.findAeSSecCNotesByDocument) As MiviRa.AeSSecCNotesType()
        ' The query is wrapped in a new request contract on each call, so one query object can be
        ' sent more than once.
        Dim inValue As MiviRa.findAeSSecCNotesByDocumentRequest = New MiviRa.findAeSSecCNotesByDocumentRequest()
        inValue.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument1
        ' Casting Me to the interface routes the call to the explicit implementation above. A
        ' direct call would bind to this same-named public overload instead.
        Dim retVal As MiviRa.findAeSSecCNotesByDocumentResponse = CType(Me,MiviRa.findAeSSecCNotesByDocumentPortType).findAeSSecCNotesByDocument(inValue)
        ' Comes back as Nothing, not an empty array, when the reply carries no list element, so
        ' callers should test for Nothing before looping.
        Return retVal.aeSSecCNotesList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSSecCNotesByDocumentPortType_findAeSSecCNotesByDocumentAsync(ByVal request As MiviRa.findAeSSecCNotesByDocumentRequest) As System.Threading.Tasks.Task(Of MiviRa.findAeSSecCNotesByDocumentResponse) Implements MiviRa.findAeSSecCNotesByDocumentPortType.findAeSSecCNotesByDocumentAsync
        Return MyBase.Channel.findAeSSecCNotesByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response, and the caller reads
    ''' aeSSecCNotesList after awaiting the task.
    ''' </summary>
    Public Function findAeSSecCNotesByDocumentAsync(ByVal findAeSSecCNotesByDocument As MiviRa.findAeSSecCNotesByDocument) As System.Threading.Tasks.Task(Of MiviRa.findAeSSecCNotesByDocumentResponse)
        Dim inValue As MiviRa.findAeSSecCNotesByDocumentRequest = New MiviRa.findAeSSecCNotesByDocumentRequest()
        inValue.findAeSSecCNotesByDocument = findAeSSecCNotesByDocument
        Return CType(Me,MiviRa.findAeSSecCNotesByDocumentPortType).findAeSSecCNotesByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Query object for finding AePWkaE records. The aePWkaE member is the search template, list sets
''' result ordering, and facade is sent as an XML attribute on the element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePWkaEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePWkaEField As AePWkaEType
    
    ''' <summary>
    ''' Sort entries are written in array order. Nothing omits the sort element.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Controls whether the facade attribute is written at all. It starts False, so a fresh
    ''' instance sends no facade.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' WORKMGT becomes the local default, but because facadeSpecified is still False the
        ' serializer leaves it out. For example, New findAePWkaEByDocument() sends no facade
        ' attribute, while setting facadeSpecified = True sends facade with the WORKMGT value.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Order 0 puts the template element before the sort list, which has Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaE() As AePWkaEType
        Get
            Return Me.aePWkaEField
        End Get
        Set
            Me.aePWkaEField = value
            Me.RaisePropertyChanged("aePWkaE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serializes as a list wrapper element whose children are named sortOrder, with null entries
    ''' not written as nil elements.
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
    ''' Written as an attribute, so it sits outside the element Order sequence. Setting this
    ''' property does not set facadeSpecified.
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
    ''' XmlIgnore keeps this flag out of the XML. The XmlSerializer follows the
    ''' member-name-plus-Specified convention: it reads the flag to decide whether to emit facade,
    ''' and sets it to True when it reads the attribute back.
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
''' Unwrapped message contract carrying the AePWkaE query as the sole body element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePWkaEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePWkaEByDocument As findAePWkaEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAePWkaEByDocument As findAePWkaEByDocument)
        MyBase.New
        ' Keeps the reference to the caller's query object, so later edits to that object before
        ' sending change what is sent.
        Me.findAePWkaEByDocument = findAePWkaEByDocument
    End Sub
End Class

''' <summary>
''' Reply contract whose array items are serialized as aePWkaE elements.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePWkaEByDocumentResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePWkaE", IsNullable:=false)>  _
    Public aePWkaEList() As AePWkaEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePWkaEList() As AePWkaEType)
        MyBase.New
        Me.aePWkaEList = aePWkaEList
    End Sub
End Class

''' <summary>
''' Client proxy for the AePWkaE find operation, shaped like the notes client: explicit interface
''' methods call the channel, and public overloads wrap and unwrap.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAePWkaEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.findAePWkaEByDocumentPortType)
    Implements MiviRa.findAePWkaEByDocumentPortType
    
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
    Public Function MiviRa_findAePWkaEByDocumentPortType_findAePWkaEByDocument(ByVal request As MiviRa.findAePWkaEByDocumentRequest) As MiviRa.findAePWkaEByDocumentResponse Implements MiviRa.findAePWkaEByDocumentPortType.findAePWkaEByDocument
        ' The actual service call goes through the lazily created channel. Faults and
        ' communication errors propagate to the caller.
        Return MyBase.Channel.findAePWkaEByDocument(request)
    End Function
    
    Public Function findAePWkaEByDocument(ByVal findAePWkaEByDocument1 As MiviRa.findAePWkaEByDocument) As MiviRa.AePWkaEType()
        Dim inValue As MiviRa.findAePWkaEByDocumentRequest = New MiviRa.findAePWkaEByDocumentRequest()
        inValue.findAePWkaEByDocument = findAePWkaEByDocument1
        ' Calls through the interface so the explicit implementation, not this overload, handles
        ' the request.
        Dim retVal As MiviRa.findAePWkaEByDocumentResponse = CType(Me,MiviRa.findAePWkaEByDocumentPortType).findAePWkaEByDocument(inValue)
        ' May be Nothing when the reply carries no list element.
        Return retVal.aePWkaEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePWkaEByDocumentPortType_findAePWkaEByDocumentAsync(ByVal request As MiviRa.findAePWkaEByDocumentRequest) As System.Threading.Tasks.Task(Of MiviRa.findAePWkaEByDocumentResponse) Implements MiviRa.findAePWkaEByDocumentPortType.findAePWkaEByDocumentAsync
        Return MyBase.Channel.findAePWkaEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task for the whole response without unwrapping aePWkaEList.
    ''' </summary>
    Public Function findAePWkaEByDocumentAsync(ByVal findAePWkaEByDocument As MiviRa.findAePWkaEByDocument) As System.Threading.Tasks.Task(Of MiviRa.findAePWkaEByDocumentResponse)
        Dim inValue As MiviRa.findAePWkaEByDocumentRequest = New MiviRa.findAePWkaEByDocumentRequest()
        inValue.findAePWkaEByDocument = findAePWkaEByDocument
        Return CType(Me,MiviRa.findAePWkaEByDocumentPortType).findAePWkaEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Update payload for one AeAstLeaseInv record, with a facade attribute that is only sent when
''' facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeAstLeaseInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeAstLeaseInvField As AeAstLeaseInvType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The local default is MP. It is only transmitted after facadeSpecified is set to True.
        Me.facadeField = FacadeType.MP
    End Sub
    
    ''' <summary>
    ''' Order 0 places the record element first inside the payload.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeAstLeaseInv() As AeAstLeaseInvType
        Get
            Return Me.aeAstLeaseInvField
        End Get
        Set
            Me.aeAstLeaseInvField = value
            Me.RaisePropertyChanged("aeAstLeaseInv")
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
''' Unwrapped message contract carrying the update payload as its only body element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAeAstLeaseInvRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeAstLeaseInv As updateAeAstLeaseInv
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeAstLeaseInv As updateAeAstLeaseInv)
        MyBase.New
        Me.updateAeAstLeaseInv = updateAeAstLeaseInv
    End Sub
End Class

''' <summary>
''' Client proxy for the update operation. Its reply contract type is updateAePPhsPredResponse, as
''' the interface declares, and the success value is read from it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeAstLeaseInvPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.updateAeAstLeaseInvPortType)
    Implements MiviRa.updateAeAstLeaseInvPortType
    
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
    Public Function MiviRa_updateAeAstLeaseInvPortType_updateAeAstLeaseInv(ByVal request As MiviRa.updateAeAstLeaseInvRequest) As MiviRa.updateAePPhsPredResponse Implements MiviRa.updateAeAstLeaseInvPortType.updateAeAstLeaseInv
        Return MyBase.Channel.updateAeAstLeaseInv(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call that wraps the payload, sends it and returns only the success
    ''' member of the reply.
    ''' </summary>
    Public Function updateAeAstLeaseInv(ByVal updateAeAstLeaseInv1 As MiviRa.updateAeAstLeaseInv) As MiviRa.success
        Dim inValue As MiviRa.updateAeAstLeaseInvRequest = New MiviRa.updateAeAstLeaseInvRequest()
        inValue.updateAeAstLeaseInv = updateAeAstLeaseInv1
        ' Going through the interface reaches the explicit implementation, which calls the
        ' channel.
        Dim retVal As MiviRa.updateAePPhsPredResponse = CType(Me,MiviRa.updateAeAstLeaseInvPortType).updateAeAstLeaseInv(inValue)
        ' Returns Nothing if the reply has no success element, because the member is read as
        ' stored.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeAstLeaseInvPortType_updateAeAstLeaseInvAsync(ByVal request As MiviRa.updateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse) Implements MiviRa.updateAeAstLeaseInvPortType.updateAeAstLeaseInvAsync
        Return MyBase.Channel.updateAeAstLeaseInvAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole reply task, so callers read success after awaiting.
    ''' </summary>
    Public Function updateAeAstLeaseInvAsync(ByVal updateAeAstLeaseInv As MiviRa.updateAeAstLeaseInv) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse)
        Dim inValue As MiviRa.updateAeAstLeaseInvRequest = New MiviRa.updateAeAstLeaseInvRequest()
        inValue.updateAeAstLeaseInv = updateAeAstLeaseInv
        Return CType(Me,MiviRa.updateAeAstLeaseInvPortType).updateAeAstLeaseInvAsync(inValue)
    End Function
End Class

''' <summary>
''' Query object for finding AeSBldCZoneCode records, built like the AePWkaE query: an Order 0
''' template, an Order 1 sort list and an optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSBldCZoneCodeByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The brackets escape PROPERTY because it is a VB keyword. The default stays unsent until
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.[PROPERTY]
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
        Get
            Return Me.aeSBldCZoneCodeField
        End Get
        Set
            Me.aeSBldCZoneCodeField = value
            Me.RaisePropertyChanged("aeSBldCZoneCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Children are written as sortOrder elements under the list wrapper. Leaving this Nothing
    ''' sends no ordering.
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
    ''' Set this to True whenever facade must reach the service, including when facade keeps its
    ''' default value.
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
''' Unwrapped message contract holding the zone-code query as its only body element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSBldCZoneCodeByDocumentRequest
    
    ''' <summary>
    ''' Sent in the service namespace at position 0. Nothing results in an empty body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSBldCZoneCodeByDocument As findAeSBldCZoneCodeByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSBldCZoneCodeByDocument As findAeSBldCZoneCodeByDocument)
        MyBase.New
        Me.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument
    End Sub
End Class

''' <summary>
''' Reply contract whose items are serialized as aeSBldCZoneCode elements, with null entries not
''' written as nil elements.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeSBldCZoneCodeByDocumentResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSBldCZoneCode", IsNullable:=false)>  _
    Public aeSBldCZoneCodeList() As AeSBldCZoneCodeType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference without copying it.
    ''' </summary>
    Public Sub New(ByVal aeSBldCZoneCodeList() As AeSBldCZoneCodeType)
        MyBase.New
        Me.aeSBldCZoneCodeList = aeSBldCZoneCodeList
    End Sub
End Class
