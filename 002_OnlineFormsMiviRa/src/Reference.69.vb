' Holds XML-serializable payload classes, unwrapped message-contract wrappers and WCF client
' proxies for three service calls (insertAeIRecE, insertAeSFndC, findAeHEmpEByKey), plus payload
' classes for updateAeUtlCommMeterInv. A caller fills a payload object and passes it to the
' matching PortTypeClient method. That method wraps the payload in a Request, sends it through the
' ClientBase channel and hands back one member of the response. Each class that implements
' INotifyPropertyChanged raises the event from every property setter. Option Strict is on, so the
' clients convert types with explicit CType.
Option Strict On
Option Explicit On



''' <summary>
''' AnonymousType:=true maps this class to a complex type declared inline inside an element of the
''' service schema, so it has no XML type name of its own. None of its ten AttributeType properties
''' carries an XmlElement or XmlAttribute marker, so XmlSerializer writes each one as a child
''' element named exactly after the property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeRTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every backing field starts as Nothing, and XmlSerializer leaves out an element whose value
    ''' is Nothing, so a property the caller never sets is absent from the message rather than sent
    ''' empty.
    ''' </summary>
    Private docNumField As AttributeType
    
    Private docItemField As AttributeType
    
    Private rejDateField As AttributeType
    
    Private rejQtyField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private seqField As AttributeType
    
    Private rejectCodeField As AttributeType
    
    Private loginField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property docNum() As AttributeType
        Get
            Return Me.docNumField
        End Get
        Set
            Me.docNumField = value
            ' The setter stores the value before raising, so handlers already read the new value.
            ' The literal name must match the property name exactly or bound listeners refresh the
            ' wrong member or none. It raises even when the same value is assigned again.
            Me.RaisePropertyChanged("docNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property docItem() As AttributeType
        Get
            Return Me.docItemField
        End Get
        Set
            Me.docItemField = value
            Me.RaisePropertyChanged("docItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property rejDate() As AttributeType
        Get
            Return Me.rejDateField
        End Get
        Set
            Me.rejDateField = value
            Me.RaisePropertyChanged("rejDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property rejQty() As AttributeType
        Get
            Return Me.rejQtyField
        End Get
        Set
            Me.rejQtyField = value
            Me.RaisePropertyChanged("rejQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property rejectCode() As AttributeType
        Get
            Return Me.rejectCodeField
        End Get
        Set
            Me.rejectCodeField = value
            Me.RaisePropertyChanged("rejectCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property login() As AttributeType
        Get
            Return Me.loginField
        End Get
        Set
            Me.loginField = value
            Me.RaisePropertyChanged("login")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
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
    ''' Implements ties this event to INotifyPropertyChanged, so listeners attached through the
    ''' interface receive notifications from all ten setters.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ' Handlers run synchronously inside the setter, so an exception from a handler leaves the
        ' setter after the field has already changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeRTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class exposes only change-notification plumbing, and RaisePropertyChanged is Protected,
    ''' so only a derived class can raise the event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeIRecERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeIRecE As insertAeIRecE
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless form leaves insertAeIRecE as Nothing; the client methods below use it
        ' and assign the field afterwards.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeIRecE As insertAeIRecE)
        MyBase.New
        ' Because the message contract sets IsWrapped:=false, this single body member becomes the
        ' direct child of the SOAP body in the service namespace, with no operation wrapper
        ' element around it.
        Me.insertAeIRecE = insertAeIRecE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeIRecEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeIRecEPortType)
    Implements OnlineForms.MiviRa.insertAeIRecEPortType
    
    '''<remarks/>
    Public Sub New()
        ' Looks up the client endpoint for the insertAeIRecEPortType contract in configuration;
        ' ClientBase throws if no endpoint or more than one endpoint matches that contract.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Picks the endpoint element whose name attribute equals endpointConfigurationName, which
        ' resolves the ambiguity when several endpoints share the contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Keeps the configured binding and behaviors but sends to remoteAddress in place of the
        ' address in configuration; the string is parsed into an endpoint address.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Builds the client wholly from code, with no configuration lookup, so binding settings
        ' such as security and size limits must already be set on binding.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeIRecEPortType_insertAeIRecE(ByVal request As OnlineForms.MiviRa.insertAeIRecERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeIRecEPortType.insertAeIRecE
        ' Implements the interface operation by forwarding the request to the channel ClientBase
        ' creates on demand. Service faults and transport failures surface here as exceptions and
        ' propagate to the caller unchanged.
        Return MyBase.Channel.insertAeIRecE(request)
    End Function
    
    '''<remarks/>
    Public Function insertAeIRecE(ByVal insertAeIRecE1 As OnlineForms.MiviRa.insertAeIRecE) As OnlineForms.MiviRa.success
        ' Wraps the payload in a fresh request and calls through the interface. For example, a
        ' filled insertAeIRecE1 becomes the only body member of inValue, and the caller receives
        ' just retVal.success; any other member of the response is dropped.
        Dim inValue As OnlineForms.MiviRa.insertAeIRecERequest = New OnlineForms.MiviRa.insertAeIRecERequest()
        inValue.insertAeIRecE = insertAeIRecE1
        ' The public method takes the payload type, not the request type, so the request has to go
        ' through the interface member, which MiviRa_insertAeIRecEPortType_insertAeIRecE
        ' implements under a different name; the CType selects it.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeIRecEPortType).insertAeIRecE(inValue)
        Return retVal.success
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeIRecEPortType_insertAeIRecEAsync(ByVal request As OnlineForms.MiviRa.insertAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeIRecEPortType.insertAeIRecEAsync
        ' Returns the channel's Task unchanged, so faults show up when the Task is awaited rather
        ' than at this call.
        Return MyBase.Channel.insertAeIRecEAsync(request)
    End Function
    
    '''<remarks/>
    Public Function insertAeIRecEAsync(ByVal insertAeIRecE As OnlineForms.MiviRa.insertAeIRecE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        ' Unlike the synchronous method, this one hands back a Task of the whole response, so an
        ' awaiting caller must read success from the result itself.
        Dim inValue As OnlineForms.MiviRa.insertAeIRecERequest = New OnlineForms.MiviRa.insertAeIRecERequest()
        inValue.insertAeIRecE = insertAeIRecE
        Return CType(Me,OnlineForms.MiviRa.insertAeIRecEPortType).insertAeIRecEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeSFndC
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the payload element; like every reference member here it is omitted from the XML while
    ''' Nothing.
    ''' </summary>
    Private aeSFndCField As AeSFndCType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Pairs with facadeField under XmlSerializer's Specified naming rule. The facade attribute is
    ''' written only when this flag is True, and after reading, the flag reports whether the
    ''' attribute was present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' facade defaults to FINANCE, but facadeSpecified starts False, so nothing about facade is
        ' sent yet. For example, New insertAeSFndC() with only aeSFndC set serializes with aeSFndC
        ' and no facade attribute; FINANCE travels only after facadeSpecified is set to True.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFndC() As AeSFndCType
        Get
            Return Me.aeSFndCField
        End Get
        Set
            ' Order:=0 fixes this as the first child element. XmlSerializer rejects a class where
            ' only some element members carry Order, so any element member added here needs its
            ' own Order.
            Me.aeSFndCField = value
            Me.RaisePropertyChanged("aeSFndC")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not touch facadeSpecified; a caller who wants the value sent
            ' must set both properties.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML; it only steers whether facade is written.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same synchronous, handler-optional raise as in the other data classes; each setter above
        ' passes its own property name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeSFndCRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeSFndC As insertAeSFndC
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeSFndC As insertAeSFndC)
        MyBase.New
        ' Lets a caller build the message in one step; the client methods use the parameterless
        ' form and assign the field afterwards.
        Me.insertAeSFndC = insertAeSFndC
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeSFndCPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeSFndCPortType)
    Implements OnlineForms.MiviRa.insertAeSFndCPortType
    
    '''<remarks/>
    Public Sub New()
        ' Same endpoint resolution as the other clients, but against endpoints configured for
        ' insertAeSFndCPortType.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeSFndCPortType_insertAeSFndC(ByVal request As OnlineForms.MiviRa.insertAeSFndCRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeSFndCPortType.insertAeSFndC
        ' Forwards to the channel; the declared return type is updateAePPhsPredResponse, and the
        ' methods below unwrap or pass on that type.
        Return MyBase.Channel.insertAeSFndC(request)
    End Function
    
    '''<remarks/>
    Public Function insertAeSFndC(ByVal insertAeSFndC1 As OnlineForms.MiviRa.insertAeSFndC) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeSFndCRequest = New OnlineForms.MiviRa.insertAeSFndCRequest()
        inValue.insertAeSFndC = insertAeSFndC1
        ' The interface cast routes the request to MiviRa_insertAeSFndCPortType_insertAeSFndC;
        ' only success is returned to the caller.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeSFndCPortType).insertAeSFndC(inValue)
        Return retVal.success
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertAeSFndCPortType_insertAeSFndCAsync(ByVal request As OnlineForms.MiviRa.insertAeSFndCRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeSFndCPortType.insertAeSFndCAsync
        Return MyBase.Channel.insertAeSFndCAsync(request)
    End Function
    
    '''<remarks/>
    Public Function insertAeSFndCAsync(ByVal insertAeSFndC As OnlineForms.MiviRa.insertAeSFndC) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        ' The payload is wrapped exactly as in the synchronous call, but the full response Task is
        ' returned without unwrapping success.
        Dim inValue As OnlineForms.MiviRa.insertAeSFndCRequest = New OnlineForms.MiviRa.insertAeSFndCRequest()
        inValue.insertAeSFndC = insertAeSFndC
        Return CType(Me,OnlineForms.MiviRa.insertAeSFndCPortType).insertAeSFndCAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeHEmpEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Carries the lookup key as the request body's only child element.
    ''' </summary>
    Private aeHEmpEKeyField As AeHEmpEKeyType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults facade to HR; as with the other payloads, that value is written only once
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.HR
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeHEmpEKey() As AeHEmpEKeyType
        Get
            Return Me.aeHEmpEKeyField
        End Get
        Set
            ' A key left as Nothing is omitted, so the request then carries only the facade
            ' attribute, if it is specified.
            Me.aeHEmpEKeyField = value
            Me.RaisePropertyChanged("aeHEmpEKey")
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
            ' XmlIgnore keeps this flag out of the message; it only decides whether facade is
            ' written.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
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
Public Class AeHEmpEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the anonymous payload types, this class maps to a named schema type. shopPerson is
    ''' written as an XML attribute of the key element; when it is Nothing the attribute is left
    ''' out, so the key element goes out with no attributes.
    ''' </summary>
    Private shopPersonField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property shopPerson() As String
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeHEmpEByKeyRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeHEmpEByKey As findAeHEmpEByKey
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeHEmpEByKey As findAeHEmpEByKey)
        MyBase.New
        ' IsWrapped:=false places findAeHEmpEByKey directly under the SOAP body, with no operation
        ' wrapper element.
        Me.findAeHEmpEByKey = findAeHEmpEByKey
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeHEmpEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeHEmpE As AeHEmpEType
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless constructor leaves aeHEmpE as Nothing; the other sets it directly.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeHEmpE As AeHEmpEType)
        MyBase.New
        ' aeHEmpE is this response's only body member, and the client methods below return it or
        ' the whole response.
        Me.aeHEmpE = aeHEmpE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeHEmpEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeHEmpEByKeyPortType)
    Implements OnlineForms.MiviRa.findAeHEmpEByKeyPortType
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Selects the named endpoint configured for findAeHEmpEByKeyPortType.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeHEmpEByKeyPortType_findAeHEmpEByKey(ByVal request As OnlineForms.MiviRa.findAeHEmpEByKeyRequest) As OnlineForms.MiviRa.findAeHEmpEByKeyResponse Implements OnlineForms.MiviRa.findAeHEmpEByKeyPortType.findAeHEmpEByKey
        ' Forwards to the channel and returns the full response wrapper.
        Return MyBase.Channel.findAeHEmpEByKey(request)
    End Function
    
    '''<remarks/>
    Public Function findAeHEmpEByKey(ByVal findAeHEmpEByKey1 As OnlineForms.MiviRa.findAeHEmpEByKey) As OnlineForms.MiviRa.AeHEmpEType
        Dim inValue As OnlineForms.MiviRa.findAeHEmpEByKeyRequest = New OnlineForms.MiviRa.findAeHEmpEByKeyRequest()
        inValue.findAeHEmpEByKey = findAeHEmpEByKey1
        Dim retVal As OnlineForms.MiviRa.findAeHEmpEByKeyResponse = CType(Me,OnlineForms.MiviRa.findAeHEmpEByKeyPortType).findAeHEmpEByKey(inValue)
        ' Only the aeHEmpE member of the response is returned, so the caller receives the record
        ' itself rather than the message wrapper.
        Return retVal.aeHEmpE
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeHEmpEByKeyPortType_findAeHEmpEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeHEmpEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeHEmpEByKeyResponse) Implements OnlineForms.MiviRa.findAeHEmpEByKeyPortType.findAeHEmpEByKeyAsync
        Return MyBase.Channel.findAeHEmpEByKeyAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeHEmpEByKeyAsync(ByVal findAeHEmpEByKey As OnlineForms.MiviRa.findAeHEmpEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeHEmpEByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.findAeHEmpEByKeyRequest = New OnlineForms.MiviRa.findAeHEmpEByKeyRequest()
        inValue.findAeHEmpEByKey = findAeHEmpEByKey
        ' Unlike the synchronous method, this returns a Task of the whole
        ' findAeHEmpEByKeyResponse; an awaiting caller reads aeHEmpE from the result.
        Return CType(Me,OnlineForms.MiviRa.findAeHEmpEByKeyPortType).findAeHEmpEByKeyAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeUtlCommMeterInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the payload, which splits into attributes and details.
    ''' </summary>
    Private aeUtlCommMeterInvField As AeUtlCommMeterInvType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults facade to PURCHASING; facadeSpecified still starts False, so that default goes
        ' into the XML only after the flag is set.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeUtlCommMeterInv() As AeUtlCommMeterInvType
        Get
            Return Me.aeUtlCommMeterInvField
        End Get
        Set
            Me.aeUtlCommMeterInvField = value
            Me.RaisePropertyChanged("aeUtlCommMeterInv")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Setting facade leaves facadeSpecified unchanged, so both must be set for the
            ' attribute to be written.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously inside each setter; with none attached the raise does
        ' nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The Order values give a fixed element sequence: attributes (Order 0) is always written
    ''' before details (Order 1). Swapping the two values would swap the elements in the XML.
    ''' </summary>
    Private attributesField As AeUtlCommMeterInvTypeAttributes
    
    Private detailsField As AeUtlCommMeterInvTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUtlCommMeterInvTypeAttributes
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
    Public Property details() As AeUtlCommMeterInvTypeDetails
        Get
            ' Returns whatever was last assigned, or Nothing, in which case the details element is
            ' omitted.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Notifies listeners of changes to attributes or details only; edits made inside those
        ' child objects raise the children's own events, not this one.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
