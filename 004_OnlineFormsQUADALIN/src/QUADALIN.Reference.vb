
''' <summary>
''' Declares the SOAP message types, client proxies and XML-serializable data classes for two
''' lookups, findAeCConEByDocument and findAeCpCompStatusEByDocument, plus the query class for
''' findAeCConInvoiceCByDocument. A caller fills a query object with an example entity, an optional
''' sort list and an optional facade, then calls a client wrapper. The wrapper puts the query into
''' an unwrapped request message and sends it through the ClientBase channel. It then returns the
''' array carried by the response message. Every data class raises PropertyChanged from each setter,
''' and each class keeps its own handler list.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCConEByDocumentResponse
    
    ''' <summary>
    ''' Because the message is unwrapped, this array is the whole reply body: each entry is an
    ''' "aeCConE" element, and IsNullable false means null entries are left out of the XML rather
    ''' than written as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCConE", IsNullable:=false)>  _
    Public aeCConEList() As OnlineForms.QUADALIN.AeCConEType
    
    ''' <summary>
    ''' Leaves aeCConEList as Nothing until it is assigned, either by the caller or by
    ''' deserialization of a reply.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference the caller passes, so later changes to that array are visible
    ''' through this message.
    ''' </summary>
    Public Sub New(ByVal aeCConEList() As OnlineForms.QUADALIN.AeCConEType)
        MyBase.New
        Me.aeCConEList = aeCConEList
    End Sub
End Class

''' <summary>
''' Proxy for the findAeCConEByDocument operation. Each constructor only chooses where the endpoint
''' settings come from. ClientBase builds the channel from them, and every call goes through that
''' channel.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCConEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCConEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeCConEByDocumentPortType
    
    ''' <summary>
    ''' Uses the one endpoint in the application configuration for this contract; ClientBase throws
    ''' if the configuration holds none or several such endpoints.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration entry but overrides its address
    ''' with this URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Uses no configuration file at all; the binding and address given here fully define the
    ''' endpoint.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface implementation that takes the full request message and forwards it to the channel
    ''' unchanged. It is hidden from IntelliSense, so callers normally see only the convenience
    ''' overload below, which reaches it through the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCConEByDocumentPortType_findAeCConEByDocument(ByVal request As OnlineForms.QUADALIN.findAeCConEByDocumentRequest) As OnlineForms.QUADALIN.findAeCConEByDocumentResponse Implements OnlineForms.QUADALIN.findAeCConEByDocumentPortType.findAeCConEByDocument
        Return MyBase.Channel.findAeCConEByDocument(request)
    End Function
    
    ''' <summary>
    ''' The parameter carries a trailing 1 because in Visual Basic a parameter cannot share the name
    ''' of its enclosing function, which doubles as the implicit return variable.
    ''' </summary>
    Public Function findAeCConEByDocument(ByVal findAeCConEByDocument1 As OnlineForms.QUADALIN.findAeCConEByDocument) As OnlineForms.QUADALIN.AeCConEType()
        Dim inValue As OnlineForms.QUADALIN.findAeCConEByDocumentRequest = New OnlineForms.QUADALIN.findAeCConEByDocumentRequest()
        inValue.findAeCConEByDocument = findAeCConEByDocument1
        ' Casting Me to the port-type interface is what routes this call to the explicitly named
        ' implementation above; calling findAeCConEByDocument on Me directly would resolve to this
        ' same overload instead.
        Dim retVal As OnlineForms.QUADALIN.findAeCConEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCConEByDocumentPortType).findAeCConEByDocument(inValue)
        ' Only the array is handed back, so the caller never sees the response object; a reply
        ' with no list element gives Nothing here rather than an empty array.
        Return retVal.aeCConEList
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without awaiting it, so faults and timeouts appear only when the
    ''' caller awaits or reads the Task's result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCConEByDocumentPortType_findAeCConEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCConEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCConEByDocumentPortType.findAeCConEByDocumentAsync
        Return MyBase.Channel.findAeCConEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this one returns the whole response message, so the caller
    ''' must read aeCConEList from the Task's result. Here the parameter can keep the plain name
    ''' because the method name differs.
    ''' </summary>
    Public Function findAeCConEByDocumentAsync(ByVal findAeCConEByDocument As OnlineForms.QUADALIN.findAeCConEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeCConEByDocumentRequest = New OnlineForms.QUADALIN.findAeCConEByDocumentRequest()
        inValue.findAeCConEByDocument = findAeCConEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeCConEByDocumentPortType).findAeCConEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload for findAeCpCompStatusEByDocument. As an anonymous XML type it is written as an
''' inline element, not as a named schema type. It combines an example status entity (element 0), a
''' sort list (element 1) and an optional facade attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findAeCpCompStatusEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Entity sent as the first child element; its attributes and details describe what to look up.
    ''' </summary>
    Private aeCpCompStatusEField As AeCpCompStatusEType
    
    ''' <summary>
    ''' Written as a wrapper element named "list" holding one "sortOrder" element per entry; when
    ''' the array is Nothing, no list element is written.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backing flag for facadeSpecified; it starts False, so a new query sends no facade attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to STATUS, but because facadeSpecified is still False the serializer omits
    ''' the attribute. For example, a new query with facadeSpecified set True sends the STATUS
    ''' value, while one left alone sends nothing and the service's own default applies.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.STATUS
    End Sub
    
    ''' <summary>
    ''' Once any serialized element of a class has an Order, XmlSerializer requires one on every
    ''' element of that class, so a new element property here needs an Order after 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpCompStatusE() As AeCpCompStatusEType
        Get
            Return Me.aeCpCompStatusEField
        End Get
        Set
            Me.aeCpCompStatusEField = value
            Me.RaisePropertyChanged("aeCpCompStatusE")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray with Order 1 keeps the sort list after the entity element, which matches the
    ''' sequence the schema expects.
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
    ''' Serialized as an XML attribute on the query element, so it takes no part in the element
    ''' Order sequence.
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
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer reads it to decide whether to write
    ''' facade, and on deserialization sets it True when the attribute is present.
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
    ''' Handlers are held per instance; raising on a parent object does not notify listeners of its
    ''' nested objects, nor the other way round.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Copies the hidden PropertyChangedEvent backing field into a local first, so a handler
    ''' removed on another thread between the Nothing test and the call cannot make the call fail.
    ''' Setters raise this even when the new value equals the old one.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Named schema type for a status entity. Its attributes element comes first and its details
''' element second, and the details hold child AeCpCompStatusDType records.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpCompStatusEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCpCompStatusETypeAttributes
    
    Private detailsField As AeCpCompStatusETypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 fix attributes before details; any new element member needs its own Order
    ''' after these.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpCompStatusETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpCompStatusETypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Column values of a status entity, all held as AttributeType. These twelve properties carry no
''' Order; if an Order is added to any one of them, XmlSerializer requires it on all of them.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpCompStatusETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private statusCodeField As AttributeType
    
    Private compTypeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private minCodeField As AttributeType
    
    Private maxCodeField As AttributeType
    
    Private noDaysField As AttributeType
    
    Private completeYnField As AttributeType
    
    Private activeField As AttributeType
    
    Private seqField As AttributeType
    
    Private checklistCompleteYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every setter stores the value and then raises PropertyChanged with a literal name string, so
    ''' renaming a property means renaming that string too, or listeners bound by name stop
    ''' updating.
    ''' </summary>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property compType() As AttributeType
        Get
            Return Me.compTypeField
        End Get
        Set
            Me.compTypeField = value
            Me.RaisePropertyChanged("compType")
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
    
    Public Property minCode() As AttributeType
        Get
            Return Me.minCodeField
        End Get
        Set
            Me.minCodeField = value
            Me.RaisePropertyChanged("minCode")
        End Set
    End Property
    
    Public Property maxCode() As AttributeType
        Get
            Return Me.maxCodeField
        End Get
        Set
            Me.maxCodeField = value
            Me.RaisePropertyChanged("maxCode")
        End Set
    End Property
    
    Public Property noDays() As AttributeType
        Get
            Return Me.noDaysField
        End Get
        Set
            Me.noDaysField = value
            Me.RaisePropertyChanged("noDays")
        End Set
    End Property
    
    Public Property completeYn() As AttributeType
        Get
            Return Me.completeYnField
        End Get
        Set
            Me.completeYnField = value
            Me.RaisePropertyChanged("completeYn")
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
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property checklistCompleteYn() As AttributeType
        Get
            Return Me.checklistCompleteYnField
        End Get
        Set
            Me.checklistCompleteYnField = value
            Me.RaisePropertyChanged("checklistCompleteYn")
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Child collection of a status entity: one wrapper element holding zero or more aeCpCompStatusD
''' records.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpCompStatusETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing when the reply has no child list, so readers must test for Nothing before
    ''' looping.
    ''' </summary>
    Private aeCpCompStatusDListField() As AeCpCompStatusDType
    
    ''' <summary>
    ''' Each array entry becomes an "aeCpCompStatusD" element, and null entries are skipped rather
    ''' than written as nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpCompStatusD", IsNullable:=false)>  _
    Public Property aeCpCompStatusDList() As AeCpCompStatusDType()
        Get
            Return Me.aeCpCompStatusDListField
        End Get
        Set
            Me.aeCpCompStatusDListField = value
            Me.RaisePropertyChanged("aeCpCompStatusDList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Child record type with the same attributes-then-details shape as the parent entity, one level
''' further down the tree.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpCompStatusDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCpCompStatusDTypeAttributes
    
    Private detailsField As AeCpCompStatusDTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpCompStatusDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpCompStatusDTypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Child record values. The statusCode and compType properties carry the same names as the
''' parent's, and roleId appears only on this level.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpCompStatusDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like every value here, this is an AttributeType reference and stays Nothing until it is set
    ''' or deserialized.
    ''' </summary>
    Private statusCodeField As AttributeType
    
    Private compTypeField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property compType() As AttributeType
        Get
            Return Me.compTypeField
        End Get
        Set
            Me.compTypeField = value
            Me.RaisePropertyChanged("compType")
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Declares no data members, so it serializes as an empty details element. Only the
''' change-notification plumbing is present, kept so that it matches the other data classes.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpCompStatusDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' IsWrapped false means the single body member becomes the root element of the SOAP body, with no
''' extra operation-named wrapper around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpCompStatusEByDocumentRequest
    
    ''' <summary>
    ''' The query object sent as the request body, in the service's XML namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCpCompStatusEByDocument As OnlineForms.QUADALIN.findAeCpCompStatusEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's query by reference; later edits to that object before the send are
    ''' included in the message.
    ''' </summary>
    Public Sub New(ByVal findAeCpCompStatusEByDocument As OnlineForms.QUADALIN.findAeCpCompStatusEByDocument)
        MyBase.New
        Me.findAeCpCompStatusEByDocument = findAeCpCompStatusEByDocument
    End Sub
End Class

''' <summary>
''' Reply message for findAeCpCompStatusEByDocument, unwrapped in the same way as the request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpCompStatusEByDocumentResponse
    
    ''' <summary>
    ''' Each returned entity is an "aeCpCompStatusE" element; this stays Nothing when the reply
    ''' omits the list.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCpCompStatusE", IsNullable:=false)>  _
    Public aeCpCompStatusEList() As OnlineForms.QUADALIN.AeCpCompStatusEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCpCompStatusEList() As OnlineForms.QUADALIN.AeCpCompStatusEType)
        MyBase.New
        Me.aeCpCompStatusEList = aeCpCompStatusEList
    End Sub
End Class

''' <summary>
''' Proxy for findAeCpCompStatusEByDocument with the same constructor choices and call routing as
''' the findAeCConEByDocument client above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCpCompStatusEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentPortType
    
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
    ''' Hidden interface implementation that forwards the prepared request message straight to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCpCompStatusEByDocumentPortType_findAeCpCompStatusEByDocument(ByVal request As OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentRequest) As OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentResponse Implements OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentPortType.findAeCpCompStatusEByDocument
        Return MyBase.Channel.findAeCpCompStatusEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the query in a request message, sends it through the interface so the explicit
    ''' implementation runs, and returns only the entity array, which can be Nothing.
    ''' </summary>
    Public Function findAeCpCompStatusEByDocument(ByVal findAeCpCompStatusEByDocument1 As OnlineForms.QUADALIN.findAeCpCompStatusEByDocument) As OnlineForms.QUADALIN.AeCpCompStatusEType()
        Dim inValue As OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentRequest = New OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentRequest()
        inValue.findAeCpCompStatusEByDocument = findAeCpCompStatusEByDocument1
        Dim retVal As OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentPortType).findAeCpCompStatusEByDocument(inValue)
        Return retVal.aeCpCompStatusEList
    End Function
    
    ''' <summary>
    ''' Returns the channel Task unawaited, so communication errors surface only when the Task is
    ''' observed.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCpCompStatusEByDocumentPortType_findAeCpCompStatusEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentPortType.findAeCpCompStatusEByDocumentAsync
        Return MyBase.Channel.findAeCpCompStatusEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response message rather than the array, so callers read
    ''' aeCpCompStatusEList from the result once the Task completes.
    ''' </summary>
    Public Function findAeCpCompStatusEByDocumentAsync(ByVal findAeCpCompStatusEByDocument As OnlineForms.QUADALIN.findAeCpCompStatusEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentRequest = New OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentRequest()
        inValue.findAeCpCompStatusEByDocument = findAeCpCompStatusEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentPortType).findAeCpCompStatusEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload for findAeCConInvoiceCByDocument, built exactly like the status query: an example
''' AeCConInvoiceCType entity, a "sortOrder" list and an optional facade attribute.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findAeCConInvoiceCByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as the first element (Order 0) of the query; Nothing omits it.
    ''' </summary>
    Private aeCConInvoiceCField As AeCConInvoiceCType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to STATUS while facadeSpecified stays False, so the attribute is sent only
    ''' after the caller sets facadeSpecified True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.STATUS
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCConInvoiceC() As AeCConInvoiceCType
        Get
            Return Me.aeCConInvoiceCField
        End Get
        Set
            Me.aeCConInvoiceCField = value
            Me.RaisePropertyChanged("aeCConInvoiceC")
        End Set
    End Property
    
    ''' <summary>
    ''' Sort entries are written after the entity, as "sortOrder" children of a "list" element.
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
    ''' Not written to XML itself; it controls whether facade appears and is set True on read when
    ''' the attribute is present.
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
    ''' Takes a local copy of the handler list before testing it, so a concurrent unsubscribe cannot
    ''' leave a Nothing delegate to be invoked.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
