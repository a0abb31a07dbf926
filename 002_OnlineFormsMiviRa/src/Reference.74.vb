

''' <summary>
''' Defines the SOAP message classes, XML payload classes and channel clients used to call several
''' service operations. A caller fills a payload object such as findAeSOciEByKey, and a client
''' method wraps it in the matching Request message, sends it through the ClientBase channel and
''' unwraps the single body member of the reply. Each message contract here sets IsWrapped to false,
''' so its one body member is written directly under the SOAP body with no wrapper element. The
''' payload and key classes keep their values in private fields, and each property setter stores the
''' value and then raises PropertyChanged with the property's name. The three request payloads that
''' carry a facade attribute preset it in their constructor, but the serializer only writes it when
''' the matching facadeSpecified flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIExtEResponse
    
    ''' <summary>
    ''' Sole body member of the reply, so its element is the entire unwrapped SOAP body; the
    ''' Namespace argument puts that element in the service namespace rather than the message's
    ''' default one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeIExtE As AeIExtEType
    
    ''' <summary>
    ''' Leaves aeIExtE as Nothing until the caller or the message reader fills it in.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a reply that already carries its payload, e.g. for tests or a local stand-alone
    ''' response object.
    ''' </summary>
    Public Sub New(ByVal aeIExtE As AeIExtEType)
        MyBase.New
        Me.aeIExtE = aeIExtE
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeIExtEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeIExtEPortType)
    Implements OnlineForms.MiviRa.templateAeIExtEPortType
    
    ''' <summary>
    ''' Uses the endpoint configuration for this contract from the application's configuration file,
    ''' so that file must define a matching client endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the client endpoint element with this name from configuration, for when several
    ''' endpoints share the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration but sends to the given address
    ''' string instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload but with an EndpointAddress, which can also carry identity and
    ''' headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client purely from code, with no configuration file entry needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeIExtEPortType_templateAeIExtE(ByVal request As OnlineForms.MiviRa.templateAeIExtERequest) As OnlineForms.MiviRa.templateAeIExtEResponse Implements OnlineForms.MiviRa.templateAeIExtEPortType.templateAeIExtE
        Return MyBase.Channel.templateAeIExtE(request)
    End Function
    
    ''' <summary>
    ''' Convenience form that hides the message classes: wraps the payload into a new request, calls
    ''' through the interface and hands back only the reply's aeIExtE member.
    ''' </summary>
    Public Function templateAeIExtE(ByVal templateAeIExtE1 As OnlineForms.MiviRa.templateAeIExtE) As OnlineForms.MiviRa.AeIExtEType
        Dim inValue As OnlineForms.MiviRa.templateAeIExtERequest = New OnlineForms.MiviRa.templateAeIExtERequest()
        inValue.templateAeIExtE = templateAeIExtE1
        ' The cast routes the call through the contract interface, which maps to the explicitly
        ' named method above, so both entry points share one path to the channel.
        Dim retVal As OnlineForms.MiviRa.templateAeIExtEResponse = CType(Me,OnlineForms.MiviRa.templateAeIExtEPortType).templateAeIExtE(inValue)
        ' If the reply body was empty, aeIExtE is Nothing and so is the value returned here.
        Return retVal.aeIExtE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeIExtEPortType_templateAeIExtEAsync(ByVal request As OnlineForms.MiviRa.templateAeIExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIExtEResponse) Implements OnlineForms.MiviRa.templateAeIExtEPortType.templateAeIExtEAsync
        Return MyBase.Channel.templateAeIExtEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this returns the task of the whole response, so after awaiting
    ''' it the caller still has to read aeIExtE from the result.
    ''' </summary>
    Public Function templateAeIExtEAsync(ByVal templateAeIExtE As OnlineForms.MiviRa.templateAeIExtE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIExtEResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeIExtERequest = New OnlineForms.MiviRa.templateAeIExtERequest()
        inValue.templateAeIExtE = templateAeIExtE
        Return CType(Me,OnlineForms.MiviRa.templateAeIExtEPortType).templateAeIExtEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSOciEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key element sent as the first child of the payload; Nothing means no key element is written.
    ''' </summary>
    Private aeSOciEKeyField As AeSOciEKeyType
    
    ''' <summary>
    ''' Value for the facade XML attribute, preset to SPACE by the constructor.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so the facade attribute is left out of the XML until this becomes True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The facade default only matters once facadeSpecified is set; e.g. new findAeSOciEByKey with
    ''' facadeSpecified set to True sends facade as SPACE, while leaving it False sends no facade
    ''' attribute at all.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSOciEKey() As AeSOciEKeyType
        Get
            Return Me.aeSOciEKeyField
        End Get
        Set
            ' The value is stored before the event fires, so handlers that read the property
            ' already see the new value.
            Me.aeSOciEKeyField = value
            ' There is no equality check, so assigning the same key again still raises
            ' PropertyChanged.
            Me.RaisePropertyChanged("aeSOciEKey")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Setting facade alone does not make it appear in the XML; facadeSpecified must also
            ' be True.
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
    
    ''' <summary>
    ''' Raised by every setter in this class with the property's name as the argument.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so subclasses can raise the event for their own properties; with no subscribers,
    ''' RaiseEvent does nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSOciEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the three key parts is written as an XML attribute on the key element; a part left
    ''' as Nothing is simply left out.
    ''' </summary>
    Private ocCodeField As String
    
    Private companyIdField As String
    
    Private deptIdField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ocCode() As String
        Get
            Return Me.ocCodeField
        End Get
        Set
            ' As in the other payload classes, storing comes first and notifying second, with no
            ' check for an unchanged value.
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property companyId() As String
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property deptId() As String
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same helper as in the other payload classes; each class keeps its own event and raiser
    ''' rather than sharing a base class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSOciEByKeyRequest
    
    ''' <summary>
    ''' The payload object becomes the whole SOAP body of the request, in the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSOciEByKey As findAeSOciEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build the request message in one step before passing it to the explicit client
    ''' member.
    ''' </summary>
    Public Sub New(ByVal findAeSOciEByKey As findAeSOciEByKey)
        MyBase.New
        Me.findAeSOciEByKey = findAeSOciEByKey
    End Sub
End Class

''' <summary>
''' Reply message for the key lookup whose single aeSOciE member is the entire unwrapped SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSOciEByKeyResponse
    
    ''' <summary>
    ''' Holds the record returned by the lookup; Nothing when the reply body carries no such
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeSOciE As AeSOciEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeSOciE As AeSOciEType)
        MyBase.New
        Me.aeSOciE = aeSOciE
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeSOciEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSOciEByKeyPortType)
    Implements OnlineForms.MiviRa.findAeSOciEByKeyPortType
    
    ''' <summary>
    ''' Constructors mirror the other client: configuration only, named endpoint, named endpoint
    ''' with overriding address, or binding and address from code.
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
    Public Function MiviRa_findAeSOciEByKeyPortType_findAeSOciEByKey(ByVal request As OnlineForms.MiviRa.findAeSOciEByKeyRequest) As OnlineForms.MiviRa.findAeSOciEByKeyResponse Implements OnlineForms.MiviRa.findAeSOciEByKeyPortType.findAeSOciEByKey
        Return MyBase.Channel.findAeSOciEByKey(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload into a findAeSOciEByKeyRequest, calls through the contract interface and
    ''' returns only aeSOciE from the reply.
    ''' </summary>
    Public Function findAeSOciEByKey(ByVal findAeSOciEByKey1 As OnlineForms.MiviRa.findAeSOciEByKey) As OnlineForms.MiviRa.AeSOciEType
        Dim inValue As OnlineForms.MiviRa.findAeSOciEByKeyRequest = New OnlineForms.MiviRa.findAeSOciEByKeyRequest()
        inValue.findAeSOciEByKey = findAeSOciEByKey1
        Dim retVal As OnlineForms.MiviRa.findAeSOciEByKeyResponse = CType(Me,OnlineForms.MiviRa.findAeSOciEByKeyPortType).findAeSOciEByKey(inValue)
        Return retVal.aeSOciE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSOciEByKeyPortType_findAeSOciEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeSOciEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSOciEByKeyResponse) Implements OnlineForms.MiviRa.findAeSOciEByKeyPortType.findAeSOciEByKeyAsync
        Return MyBase.Channel.findAeSOciEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the whole response message, so the caller reads aeSOciE from the result
    ''' after awaiting it.
    ''' </summary>
    Public Function findAeSOciEByKeyAsync(ByVal findAeSOciEByKey As OnlineForms.MiviRa.findAeSOciEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSOciEByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.findAeSOciEByKeyRequest = New OnlineForms.MiviRa.findAeSOciEByKeyRequest()
        inValue.findAeSOciEByKey = findAeSOciEByKey
        Return CType(Me,OnlineForms.MiviRa.findAeSOciEByKeyPortType).findAeSOciEByKeyAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePReqEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key element for the lookup, written as the first child of this payload.
    ''' </summary>
    Private aePReqEKeyField As AePReqEKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' False until set, so the WORKMGT default below is not sent unless the caller sets
    ''' facadeSpecified to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to WORKMGT, unlike the SPACE default of the other lookup payload.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePReqEKey() As AePReqEKeyType
        Get
            Return Me.aePReqEKeyField
        End Get
        Set
            Me.aePReqEKeyField = value
            Me.RaisePropertyChanged("aePReqEKey")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePReqEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Text of the document number attribute, kept as a String rather than a .NET integer type.
    ''' </summary>
    Private docNoField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property docNo() As String
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = value
            Me.RaisePropertyChanged("docNo")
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
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePReqEByKeyRequest
    
    ''' <summary>
    ''' Whole SOAP body of this request, in the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePReqEByKey As findAePReqEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' One-step construction of the request from an already filled payload.
    ''' </summary>
    Public Sub New(ByVal findAePReqEByKey As findAePReqEByKey)
        MyBase.New
        Me.findAePReqEByKey = findAePReqEByKey
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAePReqEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAePReqEByKeyPortType)
    Implements OnlineForms.MiviRa.findAePReqEByKeyPortType
    
    ''' <summary>
    ''' Constructors follow the same five endpoint choices as the other two clients.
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
    Public Function MiviRa_findAePReqEByKeyPortType_findAePReqEByKey(ByVal request As OnlineForms.MiviRa.findAePReqEByKeyRequest) As OnlineForms.MiviRa.templateAePReqEResponse Implements OnlineForms.MiviRa.findAePReqEByKeyPortType.findAePReqEByKey
        Return MyBase.Channel.findAePReqEByKey(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload into a findAePReqEByKeyRequest, calls through the interface and returns
    ''' the aePReqE member of the templateAePReqEResponse reply.
    ''' </summary>
    Public Function findAePReqEByKey(ByVal findAePReqEByKey1 As OnlineForms.MiviRa.findAePReqEByKey) As OnlineForms.MiviRa.AePReqEType
        Dim inValue As OnlineForms.MiviRa.findAePReqEByKeyRequest = New OnlineForms.MiviRa.findAePReqEByKeyRequest()
        inValue.findAePReqEByKey = findAePReqEByKey1
        Dim retVal As OnlineForms.MiviRa.templateAePReqEResponse = CType(Me,OnlineForms.MiviRa.findAePReqEByKeyPortType).findAePReqEByKey(inValue)
        Return retVal.aePReqE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePReqEByKeyPortType_findAePReqEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAePReqEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePReqEResponse) Implements OnlineForms.MiviRa.findAePReqEByKeyPortType.findAePReqEByKeyAsync
        Return MyBase.Channel.findAePReqEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the full reply, so aePReqE must be read from the result after awaiting
    ''' it.
    ''' </summary>
    Public Function findAePReqEByKeyAsync(ByVal findAePReqEByKey As OnlineForms.MiviRa.findAePReqEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAePReqEResponse)
        Dim inValue As OnlineForms.MiviRa.findAePReqEByKeyRequest = New OnlineForms.MiviRa.findAePReqEByKeyRequest()
        inValue.findAePReqEByKey = findAePReqEByKey
        Return CType(Me,OnlineForms.MiviRa.findAePReqEByKeyPortType).findAePReqEByKeyAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeSAdjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record to update, written as the first child element of the payload.
    ''' </summary>
    Private aeSAdjEField As AeSAdjEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so the FINANCE default is only sent once the caller sets facadeSpecified to
    ''' True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to FINANCE; the three payloads each start with a different facade default.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSAdjE() As AeSAdjEType
        Get
            Return Me.aeSAdjEField
        End Get
        Set
            ' Replacing the whole record raises one notification for aeSAdjE only; changes inside
            ' the nested record raise events on that object instead.
            Me.aeSAdjEField = value
            Me.RaisePropertyChanged("aeSAdjE")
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
            ' Raises its own notification, separate from the one for facade, so listeners may see
            ' two events when both are set.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSAdjEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written first because of Order 0; Nothing means no attributes element is sent.
    ''' </summary>
    Private attributesField As AeSAdjETypeAttributes
    
    ''' <summary>
    ''' Written second because of Order 1, after attributes.
    ''' </summary>
    Private detailsField As AeSAdjETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSAdjETypeAttributes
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
    Public Property details() As AeSAdjETypeDetails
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
    ''' Notifies listeners of this record only; nested attributes and details objects raise their
    ''' own events.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSAdjETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the twelve fields holds one AttributeType value and is written as a child element
    ''' named after its property; none carries an Order value.
    ''' </summary>
    Private tranxNumField As AttributeType
    
    Private tranxDateField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private subledgerTypeField As AttributeType
    
    Private adjustmentTypeField As AttributeType
    
    Private adjustmentAmountField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private postFlagField As AttributeType
    
    Private longDescField As AttributeType
    
    ''' <summary>
    ''' Like every field in this class, editDate is Nothing until set, and the serializer leaves out
    ''' any element whose value is Nothing.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property tranxNum() As AttributeType
        Get
            Return Me.tranxNumField
        End Get
        Set
            ' Stores first and notifies second, as in every setter here, so a handler reading
            ' tranxNum sees the new value.
            Me.tranxNumField = value
            Me.RaisePropertyChanged("tranxNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tranxDate() As AttributeType
        Get
            Return Me.tranxDateField
        End Get
        Set
            Me.tranxDateField = value
            Me.RaisePropertyChanged("tranxDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subledgerType() As AttributeType
        Get
            Return Me.subledgerTypeField
        End Get
        Set
            Me.subledgerTypeField = value
            Me.RaisePropertyChanged("subledgerType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjustmentType() As AttributeType
        Get
            Return Me.adjustmentTypeField
        End Get
        Set
            Me.adjustmentTypeField = value
            Me.RaisePropertyChanged("adjustmentType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjustmentAmount() As AttributeType
        Get
            Return Me.adjustmentAmountField
        End Get
        Set
            ' Assigning a new object raises PropertyChanged, but changes made later inside the
            ' same AttributeType object do not raise it here.
            Me.adjustmentAmountField = value
            Me.RaisePropertyChanged("adjustmentAmount")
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
    Public Property postFlag() As AttributeType
        Get
            Return Me.postFlagField
        End Get
        Set
            Me.postFlagField = value
            Me.RaisePropertyChanged("postFlag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            ' Set it like any other member; nothing in this class fills in editDate or editClerk
            ' automatically.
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
            ' Last property of the class; its event name matches the property name so data-binding
            ' listeners can find it.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Creates a fresh PropertyChangedEventArgs on every call, once per property assignment,
        ' even when no handler is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
