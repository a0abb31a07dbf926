' Holds SOAP client proxies and the XML-serialized message types they send. Each PortTypeClient
' wraps a caller's payload object in a matching Request message and sends it through the
' ClientBase channel. Its synchronous method then returns one member of the response, while its
' Async method hands back the whole response task. Each payload class sets a facade value in its
' constructor, but that value only goes on the wire when its facadeSpecified companion is True.
' Every property setter raises PropertyChanged. Three of the update operations share
' updateAePPhsPredResponse as their response type.
Option Strict On
Option Explicit On



''' <summary>
''' Proxy for the updateAeIDisbE operation. ClientBase owns the underlying channel, so the caller
''' should close or abort the instance when it is done with it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeIDisbEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeIDisbEPortType)
    Implements OnlineForms.QUADALIN.updateAeIDisbEPortType
    
    ''' <summary>
    ''' Uses the only endpoint configured for this contract in the application configuration;
    ''' ClientBase throws if there is no such endpoint, or more than one and none is chosen.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the configuration endpoint element whose name matches, taking both binding and
    ''' address from it.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding of the named endpoint but replaces its configured address with
    ''' remoteAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, so no configuration entry is read.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract method under a prefixed public name; EditorBrowsable
    ''' Advanced hides it from default IntelliSense lists. It passes the request to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeIDisbEPortType_updateAeIDisbE(ByVal request As OnlineForms.QUADALIN.updateAeIDisbERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeIDisbEPortType.updateAeIDisbE
        Return MyBase.Channel.updateAeIDisbE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call. For a payload p, it builds a request whose updateAeIDisbE
    ''' field is p, sends it, and returns only the success member of the updateAePPhsPredResponse it
    ''' gets back.
    ''' </summary>
    Public Function updateAeIDisbE(ByVal updateAeIDisbE1 As OnlineForms.QUADALIN.updateAeIDisbE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeIDisbERequest = New OnlineForms.QUADALIN.updateAeIDisbERequest()
        inValue.updateAeIDisbE = updateAeIDisbE1
        ' The cast is needed because on this class the name updateAeIDisbE resolves only to the
        ' payload overload, which under Option Strict cannot take a request object; the interface
        ' call reaches the prefixed implementation above.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeIDisbEPortType).updateAeIDisbE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeIDisbEPortType_updateAeIDisbEAsync(ByVal request As OnlineForms.QUADALIN.updateAeIDisbERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeIDisbEPortType.updateAeIDisbEAsync
        Return MyBase.Channel.updateAeIDisbEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this returns the full response task, so the caller reads
    ''' success after awaiting.
    ''' </summary>
    Public Function updateAeIDisbEAsync(ByVal updateAeIDisbE As OnlineForms.QUADALIN.updateAeIDisbE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeIDisbERequest = New OnlineForms.QUADALIN.updateAeIDisbERequest()
        inValue.updateAeIDisbE = updateAeIDisbE
        Return CType(Me,OnlineForms.QUADALIN.updateAeIDisbEPortType).updateAeIDisbEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for updateAeIAqrR, serialized as an anonymous schema type in the service namespace. It
''' carries one AeIAqrRType element plus a facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeIAqrR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeIAqrRField As AeIAqrRType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Defaults to False, which tells XmlSerializer to leave the facade attribute out of the
    ''' output.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' INVENTORY becomes the in-memory default, but it only reaches the message if
        ' facadeSpecified is also set True.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes this element first in the serialized sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIAqrR() As AeIAqrRType
        Get
            Return Me.aeIAqrRField
        End Get
        Set
            Me.aeIAqrRField = value
            ' Raised on every assignment, including one with an equal value; the string must match
            ' the property name for bindings to react.
            Me.RaisePropertyChanged("aeIAqrR")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the payload element rather than as a child element.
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
    ''' Never serialized itself. XmlSerializer reads it to decide whether to write facade, and sets
    ''' it True when a facade attribute is read during deserialization.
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
    ''' Protected so that derived classes can raise the same event for their own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for updateAeIAqrR. Because IsWrapped is False, the payload element becomes the
''' SOAP body directly, with no operation-named wrapper around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeIAqrRRequest
    
    ''' <summary>
    ''' Puts the body element in the same namespace that the payload's XmlType declares.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeIAqrR As updateAeIAqrR
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor; the client methods below use the parameterless one and assign the
    ''' field afterwards instead.
    ''' </summary>
    Public Sub New(ByVal updateAeIAqrR As updateAeIAqrR)
        MyBase.New
        Me.updateAeIAqrR = updateAeIAqrR
    End Sub
End Class

''' <summary>
''' Proxy for updateAeIAqrR. It has the same shape as the updateAeIDisbE client and also receives
''' updateAePPhsPredResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeIAqrRPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeIAqrRPortType)
    Implements OnlineForms.QUADALIN.updateAeIAqrRPortType
    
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
    ''' Forwards the request message to the channel unchanged; only the cast in the overloads below
    ''' reaches this member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeIAqrRPortType_updateAeIAqrR(ByVal request As OnlineForms.QUADALIN.updateAeIAqrRRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeIAqrRPortType.updateAeIAqrR
        Return MyBase.Channel.updateAeIAqrR(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload in an updateAeIAqrRRequest and returns just the success member of the
    ''' reply.
    ''' </summary>
    Public Function updateAeIAqrR(ByVal updateAeIAqrR1 As OnlineForms.QUADALIN.updateAeIAqrR) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeIAqrRRequest = New OnlineForms.QUADALIN.updateAeIAqrRRequest()
        inValue.updateAeIAqrR = updateAeIAqrR1
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeIAqrRPortType).updateAeIAqrR(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeIAqrRPortType_updateAeIAqrRAsync(ByVal request As OnlineForms.QUADALIN.updateAeIAqrRRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeIAqrRPortType.updateAeIAqrRAsync
        Return MyBase.Channel.updateAeIAqrRAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response task; success has to be read by the caller.
    ''' </summary>
    Public Function updateAeIAqrRAsync(ByVal updateAeIAqrR As OnlineForms.QUADALIN.updateAeIAqrR) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeIAqrRRequest = New OnlineForms.QUADALIN.updateAeIAqrRRequest()
        inValue.updateAeIAqrR = updateAeIAqrR
        Return CType(Me,OnlineForms.QUADALIN.updateAeIAqrRPortType).updateAeIAqrRAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for templateAeIPoeE. It has no child elements, only the facade attribute, so with
''' facadeSpecified False it serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeIPoeE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' PURCHASING is the default here, and it is still sent only when facadeSpecified is True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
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
    ''' Controls whether facade is written, exactly as in the other payload classes.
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
''' Unwrapped message contract, so the templateAeIPoeE element sits directly in the body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIPoeERequest
    
    ''' <summary>
    ''' Same namespace as the payload type's XmlType, at body position 0.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeIPoeE As templateAeIPoeE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeIPoeE As templateAeIPoeE)
        MyBase.New
        Me.templateAeIPoeE = templateAeIPoeE
    End Sub
End Class

''' <summary>
''' Proxy for templateAeIPoeE. Its response type is findAeIPoeEByKeyResponse rather than the update
''' response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeIPoeEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeIPoeEPortType)
    Implements OnlineForms.QUADALIN.templateAeIPoeEPortType
    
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
    ''' Forwards the request to the channel and returns the raw findAeIPoeEByKeyResponse.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeIPoeEPortType_templateAeIPoeE(ByVal request As OnlineForms.QUADALIN.templateAeIPoeERequest) As OnlineForms.QUADALIN.findAeIPoeEByKeyResponse Implements OnlineForms.QUADALIN.templateAeIPoeEPortType.templateAeIPoeE
        Return MyBase.Channel.templateAeIPoeE(request)
    End Function
    
    ''' <summary>
    ''' Builds the request from the payload and returns the aeIPoeE member of the response as an
    ''' AeIPoeEType; the rest of the response is discarded.
    ''' </summary>
    Public Function templateAeIPoeE(ByVal templateAeIPoeE1 As OnlineForms.QUADALIN.templateAeIPoeE) As OnlineForms.QUADALIN.AeIPoeEType
        Dim inValue As OnlineForms.QUADALIN.templateAeIPoeERequest = New OnlineForms.QUADALIN.templateAeIPoeERequest()
        inValue.templateAeIPoeE = templateAeIPoeE1
        Dim retVal As OnlineForms.QUADALIN.findAeIPoeEByKeyResponse = CType(Me,OnlineForms.QUADALIN.templateAeIPoeEPortType).templateAeIPoeE(inValue)
        Return retVal.aeIPoeE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeIPoeEPortType_templateAeIPoeEAsync(ByVal request As OnlineForms.QUADALIN.templateAeIPoeERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoeEByKeyResponse) Implements OnlineForms.QUADALIN.templateAeIPoeEPortType.templateAeIPoeEAsync
        Return MyBase.Channel.templateAeIPoeEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the findAeIPoeEByKeyResponse task as is; the caller extracts aeIPoeE after awaiting.
    ''' </summary>
    Public Function templateAeIPoeEAsync(ByVal templateAeIPoeE As OnlineForms.QUADALIN.templateAeIPoeE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoeEByKeyResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAeIPoeERequest = New OnlineForms.QUADALIN.templateAeIPoeERequest()
        inValue.templateAeIPoeE = templateAeIPoeE
        Return CType(Me,OnlineForms.QUADALIN.templateAeIPoeEPortType).templateAeIPoeEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for updateAeHEmpE: one AeHEmpEType element followed by the facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeHEmpE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeHEmpEField As AeHEmpEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' HR is the default facade for this payload, sent only when facadeSpecified is True.
        Me.facadeField = FacadeType.HR
    End Sub
    
    ''' <summary>
    ''' Order 0 keeps aeHEmpE as the first element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeHEmpE() As AeHEmpEType
        Get
            Return Me.aeHEmpEField
        End Get
        Set
            Me.aeHEmpEField = value
            Me.RaisePropertyChanged("aeHEmpE")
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
    ''' Must be set True for the HR default or any assigned facade to be serialized.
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
''' Unwrapped message contract carrying the updateAeHEmpE payload as the body element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeHEmpERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeHEmpE As updateAeHEmpE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the payload directly; the client methods use the parameterless constructor instead.
    ''' </summary>
    Public Sub New(ByVal updateAeHEmpE As updateAeHEmpE)
        MyBase.New
        Me.updateAeHEmpE = updateAeHEmpE
    End Sub
End Class

''' <summary>
''' Proxy for updateAeHEmpE, returning the shared updateAePPhsPredResponse type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeHEmpEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeHEmpEPortType)
    Implements OnlineForms.QUADALIN.updateAeHEmpEPortType
    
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
    ''' Passes the request through to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeHEmpEPortType_updateAeHEmpE(ByVal request As OnlineForms.QUADALIN.updateAeHEmpERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeHEmpEPortType.updateAeHEmpE
        Return MyBase.Channel.updateAeHEmpE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload in an updateAeHEmpERequest, sends it synchronously, and returns only the
    ''' success member.
    ''' </summary>
    Public Function updateAeHEmpE(ByVal updateAeHEmpE1 As OnlineForms.QUADALIN.updateAeHEmpE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeHEmpERequest = New OnlineForms.QUADALIN.updateAeHEmpERequest()
        inValue.updateAeHEmpE = updateAeHEmpE1
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeHEmpEPortType).updateAeHEmpE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeHEmpEPortType_updateAeHEmpEAsync(ByVal request As OnlineForms.QUADALIN.updateAeHEmpERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeHEmpEPortType.updateAeHEmpEAsync
        Return MyBase.Channel.updateAeHEmpEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task, leaving the caller to unwrap success after awaiting.
    ''' </summary>
    Public Function updateAeHEmpEAsync(ByVal updateAeHEmpE As OnlineForms.QUADALIN.updateAeHEmpE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeHEmpERequest = New OnlineForms.QUADALIN.updateAeHEmpERequest()
        inValue.updateAeHEmpE = updateAeHEmpE
        Return CType(Me,OnlineForms.QUADALIN.updateAeHEmpEPortType).updateAeHEmpEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for findAeIWhsEByDocument. It serializes an aeIWhsE element first, then a list of sort
''' orders, and carries a facade attribute that defaults to INVENTORY.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIWhsEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeIWhsEField As AeIWhsEType
    
    ''' <summary>
    ''' Left as Nothing by the constructor; a Nothing array makes XmlSerializer omit the list
    ''' wrapper element, while an empty array writes an empty one.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Default facade for this payload; it is written only if facadeSpecified is True.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIWhsE() As AeIWhsEType
        Get
            Return Me.aeIWhsEField
        End Get
        Set
            Me.aeIWhsEField = value
            Me.RaisePropertyChanged("aeIWhsE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a list wrapper element containing one sortOrder child per array entry. Because
    ''' IsNullable is False, Nothing entries are not written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Only replacing the whole array raises PropertyChanged; changing an element in place
            ' raises nothing.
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
    ''' Decides whether the facade attribute is written, as in the other payload classes.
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
''' Named schema type, unlike the anonymous payload classes, so other messages can refer to it by
''' name. It has no constructor, so attributes and details both start as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIWhsEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeIWhsETypeAttributes
    
    Private detailsField As AeIWhsETypeDetails
    
    ''' <summary>
    ''' Order 0 places attributes before details in the serialized output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIWhsETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 makes details the second element; changing either Order value changes the element
    ''' sequence on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIWhsETypeDetails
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
    ''' Builds a new PropertyChangedEventArgs for each call; it does nothing when no handler is
    ''' attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
