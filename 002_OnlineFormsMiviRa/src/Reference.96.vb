
'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeSOciAccountsByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSOciAccountsByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeSOciAccountsByDocumentPortType
    
    ''' <summary>
    ''' Reads the client endpoint for this contract from the application configuration; ClientBase
    ''' throws during construction if no matching endpoint exists, or if several match and none is
    ''' chosen by name.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the endpoint element whose name equals endpointConfigurationName; an unknown name
    ''' makes ClientBase throw before any call is made.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named endpoint's binding and behaviors but swaps in this address; the string must
    ''' parse as an absolute URI or EndpointAddress construction fails.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the caller passes a ready EndpointAddress, which can also
    ''' carry identity and address headers that a plain URI string cannot.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Skips configuration entirely: the caller's binding and address define the endpoint, so
    ''' nothing in the config file affects this client.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the contract operation under a prefixed public name and is hidden from ordinary
    ''' IntelliSense. It passes the whole request message to the channel, which serializes it, sends
    ''' it and blocks until the reply arrives. A SOAP fault or transport error surfaces as an
    ''' exception here. The channel is created and opened on first use of Channel, so endpoint
    ''' behaviors and credentials must be set before the first call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSOciAccountsByDocumentPortType_findAeSOciAccountsByDocument(ByVal request As OnlineForms.MiviRa.findAeSOciAccountsByDocumentRequest) As OnlineForms.MiviRa.findAeSOciAccountsByDocumentResponse Implements OnlineForms.MiviRa.findAeSOciAccountsByDocumentPortType.findAeSOciAccountsByDocument
        Return MyBase.Channel.findAeSOciAccountsByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience form for callers holding only the body object: it builds the request message,
    ''' calls the operation and returns just the accounts array from the reply. The argument is not
    ''' checked, so Nothing is put into the message unchanged.
    ''' </summary>
    Public Function findAeSOciAccountsByDocument(ByVal findAeSOciAccountsByDocument1 As OnlineForms.MiviRa.findAeSOciAccountsByDocument) As OnlineForms.MiviRa.AeSOciAccountsType()
        Dim inValue As OnlineForms.MiviRa.findAeSOciAccountsByDocumentRequest = New OnlineForms.MiviRa.findAeSOciAccountsByDocumentRequest()
        inValue.findAeSOciAccountsByDocument = findAeSOciAccountsByDocument1
        ' The cast to the contract interface is what reaches the prefixed implementing method
        ' above, because that method is not reachable under the contract's own name on the class.
        Dim retVal As OnlineForms.MiviRa.findAeSOciAccountsByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeSOciAccountsByDocumentPortType).findAeSOciAccountsByDocument(inValue)
        ' Returns the array exactly as deserialized, so callers should expect Nothing as well as
        ' an empty array when no accounts come back.
        Return retVal.aeSOciAccountsList
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the call above; the task faults with the same exceptions the
    ''' blocking call would throw instead of throwing them here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSOciAccountsByDocumentPortType_findAeSOciAccountsByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeSOciAccountsByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSOciAccountsByDocumentResponse) Implements OnlineForms.MiviRa.findAeSOciAccountsByDocumentPortType.findAeSOciAccountsByDocumentAsync
        Return MyBase.Channel.findAeSOciAccountsByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response message, so an awaiting
    ''' caller must read aeSOciAccountsList itself. The parameter has the same name as its type,
    ''' which is why the body spells every type out in full.
    ''' </summary>
    Public Function findAeSOciAccountsByDocumentAsync(ByVal findAeSOciAccountsByDocument As OnlineForms.MiviRa.findAeSOciAccountsByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSOciAccountsByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeSOciAccountsByDocumentRequest = New OnlineForms.MiviRa.findAeSOciAccountsByDocumentRequest()
        ' Only the body member is filled; the request message adds no other content, so the body
        ' object's own properties decide what is sent.
        inValue.findAeSOciAccountsByDocument = findAeSOciAccountsByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeSOciAccountsByDocumentPortType).findAeSOciAccountsByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findOrganizationDocumentByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Search input sent as the first child element (Order 0); left Nothing, the element is omitted
    ''' from the XML.
    ''' </summary>
    Private organizationDocumentField As OrganizationDocumentType
    
    ''' <summary>
    ''' Sort criteria sent second (Order 1) as a list element that wraps one sortOrder element per
    ''' array entry; a Nothing array leaves out the list element entirely.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Value for the facade XML attribute; it is only written when facadeFieldSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Companion flag for facadeField; XmlSerializer pairs facade with facadeSpecified by name and
    ''' omits the attribute while the flag is False.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to DOCUMENT but leaves facadeSpecified False, so the preset is not sent until
    ''' a caller sets facadeSpecified to True. Assigning facade alone never changes that flag.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.DOCUMENT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property organizationDocument() As OrganizationDocumentType
        Get
            Return Me.organizationDocumentField
        End Get
        Set
            ' Stores the caller's object reference, not a copy, so later edits to it change what
            ' is serialized without raising a notification here.
            Me.organizationDocumentField = value
            ' Raised on every assignment, even when the new value equals the old one; the field is
            ' already updated when handlers run.
            Me.RaisePropertyChanged("organizationDocument")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' The array is kept by reference; replacing elements inside it later raises no
            ' PropertyChanged, only assigning a new array does.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Writing a value here has no effect on the XML until facadeSpecified is also True;
            ' see the constructor.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself; the serializer only consults it to
            ' decide whether facade is written.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting True with facade untouched sends the constructor's DOCUMENT value.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers receive the property name passed by each setter, matching the public property names
    ''' exactly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters work without subscribers.
    ''' Handlers run synchronously on the setter's thread, and an exception from one escapes the
    ''' setter after the field has already changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class OrganizationDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Sole child element of this type; with no value it is omitted, leaving an empty organization
    ''' document element.
    ''' </summary>
    Private componentsField As OrganizationDocumentTypeComponents
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property components() As OrganizationDocumentTypeComponents
        Get
            Return Me.componentsField
        End Get
        Set
            ' Holds the reference given; replacing members of the components object raises that
            ' object's own PropertyChanged, not this one.
            Me.componentsField = value
            Me.RaisePropertyChanged("components")
        End Set
    End Property
    
    ''' <summary>
    ''' Same notification pattern as the other message types: one event, raised by each setter with
    ''' the property's name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' No handler attached means nothing happens; a throwing handler propagates out of the
        ' setter.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class OrganizationDocumentTypeComponents
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nine optional component slots follow. None carries an XmlElement attribute, so each is
    ''' serialized as an element named after its property, in declaration order, and any slot left
    ''' Nothing is omitted from the XML.
    ''' </summary>
    Private aeSOciEField As AeSOciEType
    
    Private aeSFndOrganizationField As AeSFndOrganizationType
    
    Private aeSOciAccountsField As AeSOciAccountsType
    
    Private aeSOciEUdfField As AeSOciEUdfType
    
    Private aeSUsrDField As AeSUsrDType
    
    Private aeSUsrDUdfField As AeSUsrDUdfType
    
    Private aeUtlOrgDistField As AeUtlOrgDistType
    
    Private aeUmOrgDistField As AeUmOrgDistType
    
    Private aeUmOrgDistRateField As AeUmOrgDistRateType
    
    '''<remarks/>
    Public Property aeSOciE() As AeSOciEType
        Get
            ' The getter returns the stored reference directly, so callers can edit the component
            ' in place without any notification from this object.
            Return Me.aeSOciEField
        End Get
        Set
            ' Setters here store the reference and raise PropertyChanged unconditionally, as in
            ' every type in this file.
            Me.aeSOciEField = value
            Me.RaisePropertyChanged("aeSOciE")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSFndOrganization() As AeSFndOrganizationType
        Get
            Return Me.aeSFndOrganizationField
        End Get
        Set
            ' Assigning Nothing clears the slot and still raises PropertyChanged with
            ' "aeSFndOrganization".
            Me.aeSFndOrganizationField = value
            Me.RaisePropertyChanged("aeSFndOrganization")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSOciAccounts() As AeSOciAccountsType
        Get
            Return Me.aeSOciAccountsField
        End Get
        Set
            ' Any mix of slots may be filled; nothing here requires or rejects a particular
            ' combination.
            Me.aeSOciAccountsField = value
            Me.RaisePropertyChanged("aeSOciAccounts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSOciEUdf() As AeSOciEUdfType
        Get
            Return Me.aeSOciEUdfField
        End Get
        Set
            ' Same unconditional notification; the name passed matches the property so data-bound
            ' listeners refresh the right field.
            Me.aeSOciEUdfField = value
            Me.RaisePropertyChanged("aeSOciEUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSUsrD() As AeSUsrDType
        Get
            Return Me.aeSUsrDField
        End Get
        Set
            ' Assignment of the same instance again still notifies listeners.
            Me.aeSUsrDField = value
            Me.RaisePropertyChanged("aeSUsrD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSUsrDUdf() As AeSUsrDUdfType
        Get
            Return Me.aeSUsrDUdfField
        End Get
        Set
            ' No validation of the component's content is done here; whatever it holds is
            ' serialized as is.
            Me.aeSUsrDUdfField = value
            Me.RaisePropertyChanged("aeSUsrDUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUtlOrgDist() As AeUtlOrgDistType
        Get
            Return Me.aeUtlOrgDistField
        End Get
        Set
            ' The element name in the XML is aeUtlOrgDist, taken from the property name.
            Me.aeUtlOrgDistField = value
            Me.RaisePropertyChanged("aeUtlOrgDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmOrgDist() As AeUmOrgDistType
        Get
            Return Me.aeUmOrgDistField
        End Get
        Set
            ' Unset, this slot adds nothing to the message.
            Me.aeUmOrgDistField = value
            Me.RaisePropertyChanged("aeUmOrgDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmOrgDistRate() As AeUmOrgDistRateType
        Get
            Return Me.aeUmOrgDistRateField
        End Get
        Set
            ' Last of the nine slots in serialization order.
            Me.aeUmOrgDistRateField = value
            Me.RaisePropertyChanged("aeUmOrgDistRate")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by all nine setters; the string argument is the only thing telling handlers which
    ''' component changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findOrganizationDocumentByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findOrganizationDocumentByDocument As OnlineForms.MiviRa.findOrganizationDocumentByDocument
    
    '''<remarks/>
    Public Sub New()
        ' Leaves the body member Nothing; it must be filled before the message is sent.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findOrganizationDocumentByDocument As OnlineForms.MiviRa.findOrganizationDocumentByDocument)
        ' Convenience constructor that places the given body object directly into the message.
        MyBase.New
        ' With IsWrapped false, this member becomes the top element of the SOAP body, so its name
        ' and namespace define the element sent.
        Me.findOrganizationDocumentByDocument = findOrganizationDocumentByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findOrganizationDocumentByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findOrganizationDocumentByDocumentPortType)
    Implements OnlineForms.MiviRa.findOrganizationDocumentByDocumentPortType
    
    ''' <summary>
    ''' Reads the endpoint configured for this contract; construction fails if configuration has no
    ''' matching endpoint or cannot tell which one to use.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Named endpoint from configuration; an unmatched name throws at construction.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Configured binding with the given address string, which must be a valid absolute URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Configured binding with a prebuilt address, which may carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Caller-supplied binding and address, independent of configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Passes the request message to the channel and blocks for the reply. The reply type is
    ''' findAeSOciEByDocumentResponse, shared with another operation, so this call yields
    ''' AeSOciEType records rather than an organization-document type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findOrganizationDocumentByDocumentPortType_findOrganizationDocumentByDocument(ByVal request As OnlineForms.MiviRa.findOrganizationDocumentByDocumentRequest) As OnlineForms.MiviRa.findAeSOciEByDocumentResponse Implements OnlineForms.MiviRa.findOrganizationDocumentByDocumentPortType.findOrganizationDocumentByDocument
        Return MyBase.Channel.findOrganizationDocumentByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body object into a request message, invokes the operation through the contract and
    ''' returns only aeSOciEList. The argument is placed into the message without a Nothing check.
    ''' </summary>
    Public Function findOrganizationDocumentByDocument(ByVal findOrganizationDocumentByDocument1 As OnlineForms.MiviRa.findOrganizationDocumentByDocument) As OnlineForms.MiviRa.AeSOciEType()
        Dim inValue As OnlineForms.MiviRa.findOrganizationDocumentByDocumentRequest = New OnlineForms.MiviRa.findOrganizationDocumentByDocumentRequest()
        inValue.findOrganizationDocumentByDocument = findOrganizationDocumentByDocument1
        ' Going through the contract interface reaches the prefixed implementing method, which is
        ' how the channel gets called.
        Dim retVal As OnlineForms.MiviRa.findAeSOciEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findOrganizationDocumentByDocumentPortType).findOrganizationDocumentByDocument(inValue)
        ' The array comes straight from deserialization; check it for Nothing as well as for zero
        ' length.
        Return retVal.aeSOciEList
    End Function
    
    ''' <summary>
    ''' Task-based version; faults and transport errors appear when the task is awaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findOrganizationDocumentByDocumentPortType_findOrganizationDocumentByDocumentAsync(ByVal request As OnlineForms.MiviRa.findOrganizationDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSOciEByDocumentResponse) Implements OnlineForms.MiviRa.findOrganizationDocumentByDocumentPortType.findOrganizationDocumentByDocumentAsync
        Return MyBase.Channel.findOrganizationDocumentByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response message rather than the unwrapped array, unlike the synchronous
    ''' overload; the parameter shares its type's name, so types are written fully qualified.
    ''' </summary>
    Public Function findOrganizationDocumentByDocumentAsync(ByVal findOrganizationDocumentByDocument As OnlineForms.MiviRa.findOrganizationDocumentByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSOciEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findOrganizationDocumentByDocumentRequest = New OnlineForms.MiviRa.findOrganizationDocumentByDocumentRequest()
        ' Only the body member is set; the rest of the message carries nothing the caller
        ' provides.
        inValue.findOrganizationDocumentByDocument = findOrganizationDocumentByDocument
        Return CType(Me,OnlineForms.MiviRa.findOrganizationDocumentByDocumentPortType).findOrganizationDocumentByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeIUomD
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record to insert, sent as the first child element (Order 0); omitted from the XML when
    ''' Nothing.
    ''' </summary>
    Private aeIUomDField As AeIUomDType
    
    ''' <summary>
    ''' Value for the facade XML attribute, written only when facadeFieldSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Pairs with facade by the Specified naming convention; while False, the serializer leaves the
    ''' attribute out.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to INVENTORY_SETUP but leaves facadeSpecified False, so the preset is only
    ''' sent after a caller sets that flag to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.INVENTORY_SETUP
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIUomD() As AeIUomDType
        Get
            Return Me.aeIUomDField
        End Get
        Set
            ' Stores the reference given and notifies on every assignment, changed or not.
            Me.aeIUomDField = value
            Me.RaisePropertyChanged("aeIUomD")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Changing facade does not set facadeSpecified; both must be set for a different value
            ' to reach the service.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' XmlIgnore keeps this flag out of the XML; it only switches the facade attribute on
            ' or off.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises the event synchronously; with no subscribers it does nothing, and a handler exception
    ''' leaves the new value already stored.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeIUomDRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeIUomD As OnlineForms.MiviRa.insertAeIUomD
    
    '''<remarks/>
    Public Sub New()
        ' Leaves the body member Nothing; fill it before sending.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeIUomD As OnlineForms.MiviRa.insertAeIUomD)
        ' Places the given body object in the message, where IsWrapped false makes it the top
        ' element of the SOAP body.
        MyBase.New
        Me.insertAeIUomD = insertAeIUomD
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeIUomDPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeIUomDPortType)
    Implements OnlineForms.MiviRa.insertAeIUomDPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for this contract; ClientBase throws if configuration has none
    ''' or cannot choose one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Named endpoint from configuration; the name must exist in config.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Configured binding with an overriding address string that must be an absolute URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Configured binding with a prebuilt EndpointAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Binding and address come entirely from the caller, not from configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Sends the request and blocks for the reply. The reply type is updateAePPhsPredResponse, the
    ''' same type the other operations in this file use for their replies.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeIUomDPortType_insertAeIUomD(ByVal request As OnlineForms.MiviRa.insertAeIUomDRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeIUomDPortType.insertAeIUomD
        Return MyBase.Channel.insertAeIUomD(request)
    End Function
    
    ''' <summary>
    ''' Wraps the record into the request message, invokes the operation through the contract and
    ''' returns only the success part of the reply. A fault from the service becomes an exception
    ''' instead of a returned value.
    ''' </summary>
    Public Function insertAeIUomD(ByVal insertAeIUomD1 As OnlineForms.MiviRa.insertAeIUomD) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeIUomDRequest = New OnlineForms.MiviRa.insertAeIUomDRequest()
        inValue.insertAeIUomD = insertAeIUomD1
        ' The interface cast routes the call to the prefixed implementing method above.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeIUomDPortType).insertAeIUomD(inValue)
        ' Returns the success member as deserialized; it can be Nothing if the reply omits it.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based insert; errors surface when the task is awaited rather than at this call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeIUomDPortType_insertAeIUomDAsync(ByVal request As OnlineForms.MiviRa.insertAeIUomDRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeIUomDPortType.insertAeIUomDAsync
        Return MyBase.Channel.insertAeIUomDAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response message, so awaiting callers read success themselves.
    ''' </summary>
    Public Function insertAeIUomDAsync(ByVal insertAeIUomD As OnlineForms.MiviRa.insertAeIUomD) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeIUomDRequest = New OnlineForms.MiviRa.insertAeIUomDRequest()
        inValue.insertAeIUomD = insertAeIUomD
        ' Routed through the contract interface to the prefixed async implementation, which hands
        ' the request to the channel.
        Return CType(Me,OnlineForms.MiviRa.insertAeIUomDPortType).insertAeIUomDAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Enum FacadeType
    
    '''<remarks/>
    ANA
    
    '''<remarks/>
    ASSETMGT
    
    '''<remarks/>
    CONTRACT
    
    '''<remarks/>
    CONTRACT_SETUP
    
    '''<remarks/>
    CR
    
    '''<remarks/>
    DESKTOP
    
    '''<remarks/>
    DOCUMENT
    
    '''<remarks/>
    ERRLOG
    
    '''<remarks/>
    FINANCE
    
    '''<remarks/>
    HR
    
    '''<remarks/>
    HR_SETUP
    
    '''<remarks/>
    INVENTORY
    
    '''<remarks/>
    INVENTORY_SETUP
    
    '''<remarks/>
    LEASE
    
    '''<remarks/>
    LICENSE
    
    '''<remarks/>
    MESSAGING
    
    '''<remarks/>
    NOTES
    
    '''<remarks/>
    PM
    
    '''<remarks/>
    [PROPERTY]
    
    '''<remarks/>
    PURCHASING
    
    '''<remarks/>
    REPORT
    
    '''<remarks/>
    SECURITY
    
    '''<remarks/>
    SEQUENCE
    
    '''<remarks/>
    SHOP
    
    '''<remarks/>
    SPACE
    
    '''<remarks/>
    SPACEMGT
    
    '''<remarks/>
    STATUS
    
    '''<remarks/>
    SYSADMIN
    
    '''<remarks/>
    SURVEY_SETUP
    
    '''<remarks/>
    UDF
    
    '''<remarks/>
    WORKMGT
    
    '''<remarks/>
    WORKMGT_SETUP
    
    '''<remarks/>
    ESTIMATE
    
    '''<remarks/>
    UTILITY
    
    '''<remarks/>
    EHS
    
    '''<remarks/>
    KEY
    
    '''<remarks/>
    KPI
    
    '''<remarks/>
    WS
    
    '''<remarks/>
    MP
    
    '''<remarks/>
    GREEN
    
    '''<remarks/>
    AIMPORT
    
    '''<remarks/>
    CAD
    
    '''<remarks/>
    CP
    
    '''<remarks/>
    CMS
    
    '''<remarks/>
    WORKFLOW
    
    '''<remarks/>
    UM
    
    '''<remarks/>
    CAPITALPLANNING
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Enum SQLOperatorType
    
    '''<remarks/>
    REALLY_EQUAL
    
    '''<remarks/>
    REALLY_GREATERTHANOREQUAL
    
    '''<remarks/>
    REALLY_LESSTHANOREQUAL
    
    '''<remarks/>
    EQUAL
    
    '''<remarks/>
    EQUAL_OR_NULL
    
    '''<remarks/>
    GREATERTHAN
    
    '''<remarks/>
    LESSTHAN
    
    '''<remarks/>
    GREATERTHANOREQUAL
    
    '''<remarks/>
    LESSTHANOREQUAL
    
    '''<remarks/>
    [LIKE]
    
    '''<remarks/>
    NOTEQUAL
    
    '''<remarks/>
    STARTS_WITH
    
    '''<remarks/>
    ENDS_WITH
    
    '''<remarks/>
    CONTAINS
    
    '''<remarks/>
    NULL
    
    '''<remarks/>
    NOT_NULL
    
    '''<remarks/>
    EMPTY
    
    '''<remarks/>
    NOT_EMPTY
    
    '''<remarks/>
    BETWEEN
    
    '''<remarks/>
    [IN]
    
    '''<remarks/>
    NOT_IN
    
    '''<remarks/>
    WITHIN
    
    '''<remarks/>
    INNEXT
    
    '''<remarks/>
    OLDERTHAN
    
    '''<remarks/>
    INLAST
    
    '''<remarks/>
    NEWERTHAN
    
    '''<remarks/>
    EQUAL_COLUMN
    
    '''<remarks/>
    LESSTHAN_COLUMN
    
    '''<remarks/>
    LESSTHANOREQUAL_COLUMN
    
    '''<remarks/>
    LESSTHANPERCENT_COLUMN
    
    '''<remarks/>
    GREATERTHAN_COLUMN
    
    '''<remarks/>
    GREATERTHANOREQUAL_COLUMN
    
    '''<remarks/>
    GREATERTHANPERCENT_COLUMN
    
    '''<remarks/>
    CURRENT_USER
    
    '''<remarks/>
    CURRENT_USER_EMPLOYEE
    
    '''<remarks/>
    NOT_EXISTS
    
    '''<remarks/>
    EXISTS
    
    '''<remarks/>
    MATCH_ALL
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Enum SortObjectTypeDirection
    
    '''<remarks/>
    ascending
    
    '''<remarks/>
    descending
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Enum TimeUnitOfMeasureType
    
    '''<remarks/>
    YEAR
    
    '''<remarks/>
    MONTH
    
    '''<remarks/>
    WEEK
    
    '''<remarks/>
    DAY
    
    '''<remarks/>
    HOUR
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.adjustTimeCardPortType")>  _
Public Interface adjustTimeCardPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="adjustTimeCard", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="adjustTimeCard", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function adjustTimeCard(ByVal request As OnlineForms.MiviRa.adjustTimeCardRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="adjustTimeCard", ReplyAction:="*")>  _
    Function adjustTimeCardAsync(ByVal request As OnlineForms.MiviRa.adjustTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.approveExternalChargesPortType")>  _
Public Interface approveExternalChargesPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="approveExternalCharges", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="approveExternalCharges", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function approveExternalCharges(ByVal request As OnlineForms.MiviRa.approveExternalChargesRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="approveExternalCharges", ReplyAction:="*")>  _
    Function approveExternalChargesAsync(ByVal request As OnlineForms.MiviRa.approveExternalChargesRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.approveTimeCardPortType")>  _
Public Interface approveTimeCardPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="approveTimeCard", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="approveTimeCard", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function approveTimeCard(ByVal request As OnlineForms.MiviRa.approveTimeCardRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="approveTimeCard", ReplyAction:="*")>  _
    Function approveTimeCardAsync(ByVal request As OnlineForms.MiviRa.approveTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface
