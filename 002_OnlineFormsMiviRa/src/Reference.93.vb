' Defines XML-serializable message classes and client proxies for a SOAP web service. The data
' classes store each value in a private backing field, and every property setter raises
' PropertyChanged with that property's name, so bound listeners see each change. Each client proxy
' has a convenience method that puts the caller's object into a request message, sends it through
' the port-type interface and ClientBase's channel, and unwraps one member of the typed response.
' Some request objects carry a facade XML attribute: the constructor sets its default, and a
' companion Specified flag decides whether the serializer writes it.
Option Strict On
Option Explicit On



''' <summary>
''' AnonymousType:=true marks this class as an anonymous schema type, so the XmlSerializer binds it
''' through the element that contains it rather than through a named complexType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class PropertyProfileDocumentTypeComponents
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every backing field in this class starts as Nothing, and nothing here requires any of them
    ''' to be set. The XmlSerializer leaves a Nothing reference member out of the XML, so a partly
    ''' filled instance serializes only the components that were assigned.
    ''' </summary>
    Private aeSBldCField As AeSBldCType
    
    Private aeBLocDField As AeBLocDType
    
    Private aeBLocContactsField As AeBLocContactsType
    
    Private aeBLocDUdfField As AeBLocDUdfType
    
    Private aeBLocDZoneCodeField As AeBLocDZoneCodeType
    
    Private aeGisLocationField As AeGisLocationType
    
    Private aeSLocGrantField As AeSLocGrantType
    
    Private aeSLocGrantOccField As AeSLocGrantOccType
    
    Private aeSLocGrantUdfField As AeSLocGrantUdfType
    
    Private aeSLocProgramField As AeSLocProgramType
    
    Private aeSLocProgramUdfField As AeSLocProgramUdfType
    
    Private aeSPcoDField As AeSPcoDType
    
    Private aeSPcoDUdfField As AeSPcoDUdfType
    
    Private aeSPcoUsgDField As AeSPcoUsgDType
    
    Private aeGisBldgField As AeGisBldgType
    
    Private aeSBldAccountsField As AeSBldAccountsType
    
    Private aeSBldContactsField As AeSBldContactsType
    
    Private aeSBldCUdfField As AeSBldCUdfType
    
    Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
    
    Private aeSBldEField As AeSBldEType
    
    Private aeSBldHField As AeSBldHType
    
    Private aeSBldPField As AeSBldPType
    
    Private aeSBldShpSupField As AeSBldShpSupType
    
    Private aeSFlrDField As AeSFlrDType
    
    Private aeUtlBldDistField As AeUtlBldDistType
    
    Private aeUmBldDistField As AeUmBldDistType
    
    Private aeUmBldDistRateField As AeUmBldDistRateType
    
    Private aeUmLocDistField As AeUmLocDistType
    
    Private aeUmLocDistRateField As AeUmLocDistRateType
    
    '''<remarks/>
    Public Property aeSBldC() As AeSBldCType
        Get
            ' The getter returns the stored reference, not a copy, so a caller that changes the
            ' returned object changes the object this instance holds.
            Return Me.aeSBldCField
        End Get
        Set
            ' The value is stored before the notification is raised, so a handler that reads
            ' aeSBldC inside PropertyChanged already sees the new value.
            Me.aeSBldCField = value
            ' There is no equality check, so assigning the same reference again still raises
            ' PropertyChanged. The string literal must match the property name exactly, otherwise
            ' listeners that filter by name will miss the change when the property is renamed.
            Me.RaisePropertyChanged("aeSBldC")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBLocD() As AeBLocDType
        Get
            Return Me.aeBLocDField
        End Get
        Set
            Me.aeBLocDField = value
            ' The name passed here is the only link between this setter and the event, and the
            ' other properties in this class follow the same pattern.
            Me.RaisePropertyChanged("aeBLocD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBLocContacts() As AeBLocContactsType
        Get
            Return Me.aeBLocContactsField
        End Get
        Set
            Me.aeBLocContactsField = value
            Me.RaisePropertyChanged("aeBLocContacts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBLocDUdf() As AeBLocDUdfType
        Get
            Return Me.aeBLocDUdfField
        End Get
        Set
            Me.aeBLocDUdfField = value
            Me.RaisePropertyChanged("aeBLocDUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBLocDZoneCode() As AeBLocDZoneCodeType
        Get
            Return Me.aeBLocDZoneCodeField
        End Get
        Set
            Me.aeBLocDZoneCodeField = value
            Me.RaisePropertyChanged("aeBLocDZoneCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeGisLocation() As AeGisLocationType
        Get
            Return Me.aeGisLocationField
        End Get
        Set
            Me.aeGisLocationField = value
            Me.RaisePropertyChanged("aeGisLocation")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocGrant() As AeSLocGrantType
        Get
            Return Me.aeSLocGrantField
        End Get
        Set
            Me.aeSLocGrantField = value
            ' Each setter raises the event on the caller's thread, so a handler that touches UI
            ' objects must be ready to run on whatever thread assigns the property.
            Me.RaisePropertyChanged("aeSLocGrant")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocGrantOcc() As AeSLocGrantOccType
        Get
            Return Me.aeSLocGrantOccField
        End Get
        Set
            Me.aeSLocGrantOccField = value
            Me.RaisePropertyChanged("aeSLocGrantOcc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocGrantUdf() As AeSLocGrantUdfType
        Get
            Return Me.aeSLocGrantUdfField
        End Get
        Set
            Me.aeSLocGrantUdfField = value
            Me.RaisePropertyChanged("aeSLocGrantUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocProgram() As AeSLocProgramType
        Get
            Return Me.aeSLocProgramField
        End Get
        Set
            Me.aeSLocProgramField = value
            Me.RaisePropertyChanged("aeSLocProgram")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocProgramUdf() As AeSLocProgramUdfType
        Get
            Return Me.aeSLocProgramUdfField
        End Get
        Set
            Me.aeSLocProgramUdfField = value
            Me.RaisePropertyChanged("aeSLocProgramUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSPcoD() As AeSPcoDType
        Get
            Return Me.aeSPcoDField
        End Get
        Set
            Me.aeSPcoDField = value
            Me.RaisePropertyChanged("aeSPcoD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSPcoDUdf() As AeSPcoDUdfType
        Get
            Return Me.aeSPcoDUdfField
        End Get
        Set
            Me.aeSPcoDUdfField = value
            Me.RaisePropertyChanged("aeSPcoDUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSPcoUsgD() As AeSPcoUsgDType
        Get
            Return Me.aeSPcoUsgDField
        End Get
        Set
            Me.aeSPcoUsgDField = value
            ' Setting one component does not touch or check any other field, and the class
            ' enforces no consistency between the components.
            Me.RaisePropertyChanged("aeSPcoUsgD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeGisBldg() As AeGisBldgType
        Get
            Return Me.aeGisBldgField
        End Get
        Set
            Me.aeGisBldgField = value
            Me.RaisePropertyChanged("aeGisBldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldAccounts() As AeSBldAccountsType
        Get
            Return Me.aeSBldAccountsField
        End Get
        Set
            Me.aeSBldAccountsField = value
            Me.RaisePropertyChanged("aeSBldAccounts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldContacts() As AeSBldContactsType
        Get
            Return Me.aeSBldContactsField
        End Get
        Set
            Me.aeSBldContactsField = value
            Me.RaisePropertyChanged("aeSBldContacts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldCUdf() As AeSBldCUdfType
        Get
            Return Me.aeSBldCUdfField
        End Get
        Set
            Me.aeSBldCUdfField = value
            Me.RaisePropertyChanged("aeSBldCUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
        Get
            Return Me.aeSBldCZoneCodeField
        End Get
        Set
            Me.aeSBldCZoneCodeField = value
            Me.RaisePropertyChanged("aeSBldCZoneCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldE() As AeSBldEType
        Get
            Return Me.aeSBldEField
        End Get
        Set
            Me.aeSBldEField = value
            Me.RaisePropertyChanged("aeSBldE")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldH() As AeSBldHType
        Get
            Return Me.aeSBldHField
        End Get
        Set
            Me.aeSBldHField = value
            Me.RaisePropertyChanged("aeSBldH")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldP() As AeSBldPType
        Get
            Return Me.aeSBldPField
        End Get
        Set
            Me.aeSBldPField = value
            Me.RaisePropertyChanged("aeSBldP")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldShpSup() As AeSBldShpSupType
        Get
            Return Me.aeSBldShpSupField
        End Get
        Set
            Me.aeSBldShpSupField = value
            Me.RaisePropertyChanged("aeSBldShpSup")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSFlrD() As AeSFlrDType
        Get
            Return Me.aeSFlrDField
        End Get
        Set
            Me.aeSFlrDField = value
            Me.RaisePropertyChanged("aeSFlrD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUtlBldDist() As AeUtlBldDistType
        Get
            Return Me.aeUtlBldDistField
        End Get
        Set
            Me.aeUtlBldDistField = value
            ' Assigning Nothing is allowed and still raises the event, and afterwards the element
            ' is dropped from the serialized output.
            Me.RaisePropertyChanged("aeUtlBldDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmBldDist() As AeUmBldDistType
        Get
            Return Me.aeUmBldDistField
        End Get
        Set
            Me.aeUmBldDistField = value
            Me.RaisePropertyChanged("aeUmBldDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmBldDistRate() As AeUmBldDistRateType
        Get
            Return Me.aeUmBldDistRateField
        End Get
        Set
            Me.aeUmBldDistRateField = value
            Me.RaisePropertyChanged("aeUmBldDistRate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmLocDist() As AeUmLocDistType
        Get
            Return Me.aeUmLocDistField
        End Get
        Set
            Me.aeUmLocDistField = value
            Me.RaisePropertyChanged("aeUmLocDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmLocDistRate() As AeUmLocDistRateType
        Get
            Return Me.aeUmLocDistRateField
        End Get
        Set
            Me.aeUmLocDistRateField = value
            ' This last setter follows the same store-then-notify order as the rest of the class.
            Me.RaisePropertyChanged("aeUmLocDistRate")
        End Set
    End Property
    
    ''' <summary>
    ''' Implementing INotifyPropertyChanged.PropertyChanged lets data-binding clients subscribe to
    ''' the event without knowing this concrete type.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' It is Protected, so a derived class can raise notifications for its own members through the
    ''' same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing in Visual Basic when no handlers are attached, so no null check
        ' is needed before raising. A handler that throws stops the setter that called this
        ' method.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findPropertyProfileDocumentByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findPropertyProfileDocumentByDocument As findPropertyProfileDocumentByDocument
    
    ''' <summary>
    ''' The serialization runtime needs the parameterless constructor to build the message when it
    ''' deserializes. It leaves the body member as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This overload lets a caller build the request and fill its only body member in a single
    ''' step.
    ''' </summary>
    Public Sub New(ByVal findPropertyProfileDocumentByDocument As findPropertyProfileDocumentByDocument)
        MyBase.New
        Me.findPropertyProfileDocumentByDocument = findPropertyProfileDocumentByDocument
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findPropertyProfileDocumentByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.findPropertyProfileDocumentByDocumentPortType)
    Implements MiviRa.findPropertyProfileDocumentByDocumentPortType
    
    ''' <summary>
    ''' With no arguments, ClientBase looks in the application configuration for the endpoint that
    ''' matches this contract. Construction fails if none matches, or if more than one matches.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, taking both its binding and its address
    ''' from there.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding from the named configuration entry but replaces the configured address
    ''' with the one given as a string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no configuration entry needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findPropertyProfileDocumentByDocumentPortType_findPropertyProfileDocumentByDocument(ByVal request As MiviRa.findPropertyProfileDocumentByDocumentRequest) As MiviRa.findAeSBldCByDocumentResponse Implements MiviRa.findPropertyProfileDocumentByDocumentPortType.findPropertyProfileDocumentByDocument
        ' The request goes unchanged to the channel proxy that ClientBase supplies. SOAP faults
        ' and transport failures come back to the caller as exceptions from this call.
        Return MyBase.Channel.findPropertyProfileDocumentByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the caller's object in a request message and sends it. Only the aeSBldCList array from
    ''' the response comes back to the caller, and the rest of the response is discarded.
    ''' </summary>
    Public Function findPropertyProfileDocumentByDocument(ByVal findPropertyProfileDocumentByDocument1 As MiviRa.findPropertyProfileDocumentByDocument) As MiviRa.AeSBldCType()
        Dim inValue As MiviRa.findPropertyProfileDocumentByDocumentRequest = New MiviRa.findPropertyProfileDocumentByDocumentRequest()
        inValue.findPropertyProfileDocumentByDocument = findPropertyProfileDocumentByDocument1
        ' The cast to the port-type interface is needed because the method that implements the
        ' interface has a different public name. The call therefore goes through the
        ' implementation above and then through the channel. The result is read directly, with no
        ' check that the response is not Nothing.
        Dim retVal As MiviRa.findAeSBldCByDocumentResponse = CType(Me,MiviRa.findPropertyProfileDocumentByDocumentPortType).findPropertyProfileDocumentByDocument(inValue)
        Return retVal.aeSBldCList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findPropertyProfileDocumentByDocumentPortType_findPropertyProfileDocumentByDocumentAsync(ByVal request As MiviRa.findPropertyProfileDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of MiviRa.findAeSBldCByDocumentResponse) Implements MiviRa.findPropertyProfileDocumentByDocumentPortType.findPropertyProfileDocumentByDocumentAsync
        ' Returns the channel's task without awaiting it, so exceptions appear when the caller
        ' awaits the task or reads its result.
        Return MyBase.Channel.findPropertyProfileDocumentByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous version, this returns the whole response, so the caller has to read
    ''' aeSBldCList from the completed task.
    ''' </summary>
    Public Function findPropertyProfileDocumentByDocumentAsync(ByVal findPropertyProfileDocumentByDocument As MiviRa.findPropertyProfileDocumentByDocument) As System.Threading.Tasks.Task(Of MiviRa.findAeSBldCByDocumentResponse)
        Dim inValue As MiviRa.findPropertyProfileDocumentByDocumentRequest = New MiviRa.findPropertyProfileDocumentByDocumentRequest()
        inValue.findPropertyProfileDocumentByDocument = findPropertyProfileDocumentByDocument
        Return CType(Me,MiviRa.findPropertyProfileDocumentByDocumentPortType).findPropertyProfileDocumentByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAePProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Because facade is a value type, it always holds a value, and the default comes from the
    ''' constructor below. Whether it is written depends only on the Specified flag.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' The XmlSerializer writes the facade attribute only when this flag is True, and when reading
    ''' it sets the flag to True if the attribute was present. Setting facade does not change this
    ''' flag, so a caller who wants the attribute sent must set both.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore on this property keeps the flag itself out of the XML, so it only controls
            ' whether facade is written.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Sub New()
        MyBase.New
        ' New instances default to WORKMGT, but because facadeSpecified starts False, that default
        ' is not sent unless the caller sets facadeSpecified to True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same notification path as the first class: the event is raised on the thread that called
        ' the setter, and nothing happens if no handlers are attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePProERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePProE As templateAePProE
    
    ''' <summary>
    ''' Used by the serialization runtime when it reads a message. The body member stays Nothing
    ''' until it is assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' With IsWrapped:=false, the templateAePProE object is written directly as the body element,
    ''' with no extra wrapper element around it.
    ''' </summary>
    Public Sub New(ByVal templateAePProE As templateAePProE)
        MyBase.New
        Me.templateAePProE = templateAePProE
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAePProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.templateAePProEPortType)
    Implements MiviRa.templateAePProEPortType
    
    ''' <summary>
    ''' Same choice of constructors as the other client: use the configuration defaults, pick a
    ''' named endpoint, override the address, or pass a binding and address in code.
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
    Public Function MiviRa_templateAePProEPortType_templateAePProE(ByVal request As MiviRa.templateAePProERequest) As MiviRa.findAePProEByKeyResponse Implements MiviRa.templateAePProEPortType.templateAePProE
        ' Forwards the request unchanged to the ClientBase channel, and service faults come back
        ' as exceptions.
        Return MyBase.Channel.templateAePProE(request)
    End Function
    
    ''' <summary>
    ''' Sends the caller's template object in a request. Only the aePProE member comes back, taken
    ''' from a response whose type is findAePProEByKeyResponse.
    ''' </summary>
    Public Function templateAePProE(ByVal templateAePProE1 As MiviRa.templateAePProE) As MiviRa.AePProEType
        Dim inValue As MiviRa.templateAePProERequest = New MiviRa.templateAePProERequest()
        inValue.templateAePProE = templateAePProE1
        ' The call goes through the interface cast so that it reaches the explicit implementation
        ' above, and that implementation calls the channel.
        Dim retVal As MiviRa.findAePProEByKeyResponse = CType(Me,MiviRa.templateAePProEPortType).templateAePProE(inValue)
        Return retVal.aePProE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAePProEPortType_templateAePProEAsync(ByVal request As MiviRa.templateAePProERequest) As System.Threading.Tasks.Task(Of MiviRa.findAePProEByKeyResponse) Implements MiviRa.templateAePProEPortType.templateAePProEAsync
        Return MyBase.Channel.templateAePProEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task. The caller has to await it and read aePProE from the result.
    ''' </summary>
    Public Function templateAePProEAsync(ByVal templateAePProE As MiviRa.templateAePProE) As System.Threading.Tasks.Task(Of MiviRa.findAePProEByKeyResponse)
        Dim inValue As MiviRa.templateAePProERequest = New MiviRa.templateAePProERequest()
        inValue.templateAePProE = templateAePProE
        Return CType(Me,MiviRa.templateAePProEPortType).templateAePProEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeILocEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written first because of Order:=0. The XmlSerializer requires that once any element member
    ''' of a class uses Order, every element member of that class gives one.
    ''' </summary>
    Private aeILocEField As AeILocEType
    
    ''' <summary>
    ''' Serialized as a list element that holds one sortOrder element for each array entry. If the
    ''' array is Nothing, the list element is left out.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Written as an XML attribute rather than a child element, so Order does not apply to it.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' The facade attribute is written only when this is True. Reading a message that contains the
    ''' attribute sets it to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeILocE() As AeILocEType
        Get
            Return Me.aeILocEField
        End Get
        Set
            Me.aeILocEField = value
            Me.RaisePropertyChanged("aeILocE")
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
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Sub New()
        MyBase.New
        ' Defaults to INVENTORY, and as in the template class, the default is not sent until
        ' facadeSpecified is set to True.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeILocEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Without AnonymousType, this class is a named schema type in the service namespace, so other
    ''' types can refer to it by name.
    ''' </summary>
    Private attributesField As AeILocETypeAttributes
    
    ''' <summary>
    ''' Details follows attributes because of the Order values on the two properties. Changing those
    ''' values changes the element order that the service receives.
    ''' </summary>
    Private detailsField As AeILocETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeILocETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeILocETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Both attributes and details start as Nothing, so a new instance serializes with no child
    ''' elements until they are assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised after the field is updated, so handlers read the new value of attributes or
        ' details.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
