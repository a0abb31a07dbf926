
''' <summary>
''' Defines SOAP client proxies and XML-serializable message types for the insertAeCpExtE,
''' insertAePProE and insertAeSBldCUdf operations, plus the nested data shapes of an
''' insertAeCApiPrjE payload. Each client's public method wraps the caller's payload in an unwrapped
''' request message. It then casts itself to its port-type interface, whose explicit implementation
''' forwards to the channel that ClientBase builds from the endpoint chosen at construction.
''' Synchronous calls hand back only the success member of the reply, while Async calls return the
''' task of the whole reply. Payload classes preset a facade value in their constructors, but that
''' value is written to the XML only once facadeSpecified is True. Every data class stores plain
''' backing fields and raises PropertyChanged from each setter through a local copy of the event
''' delegate.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeCpExtEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeCpExtEPortType)
    Implements OnlineForms.QUADALIN.insertAeCpExtEPortType
    
    ''' <summary>
    ''' ClientBase looks up this contract's endpoint in the application configuration; construction
    ''' fails when no endpoint or more than one endpoint for the contract is configured.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The named endpoint element supplies both the binding and the address, so several differently
    ''' configured clients can coexist in one configuration file.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Binding and behaviours come from the named configuration entry, but its address is replaced
    ''' by this string, which must parse as an absolute URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, except that an EndpointAddress can also carry identity and
    ''' headers along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Configuration is bypassed entirely: binding and address are given in code, so nothing in the
    ''' config file affects this client.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract operation, hidden from IntelliSense so that callers
    ''' use the payload-taking overload below. Any code holding this client as
    ''' insertAeCpExtEPortType also lands here.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAeCpExtEPortType_insertAeCpExtE(ByVal request As OnlineForms.QUADALIN.insertAeCpExtERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeCpExtEPortType.insertAeCpExtE
        ' Channel is the proxy ClientBase creates for the configured endpoint; the call blocks
        ' until the reply arrives, and faults or transport errors surface here as exceptions.
        Return MyBase.Channel.insertAeCpExtE(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload taking the bare payload: it builds the message contract, routes it
    ''' through the explicit method above, and unwraps the reply. The reply class is
    ''' updateAePPhsPredResponse, the same class the other two clients in this file receive.
    ''' </summary>
    Public Function insertAeCpExtE(ByVal insertAeCpExtE1 As OnlineForms.QUADALIN.insertAeCpExtE) As OnlineForms.QUADALIN.success
        ' A new request wrapper is built on each call; it holds a reference to the caller's
        ' payload, not a copy of it.
        Dim inValue As OnlineForms.QUADALIN.insertAeCpExtERequest = New OnlineForms.QUADALIN.insertAeCpExtERequest()
        inValue.insertAeCpExtE = insertAeCpExtE1
        ' No public overload accepts the request type, so casting Me to the interface is the only
        ' route from here to the explicit method and on to Channel.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeCpExtEPortType).insertAeCpExtE(inValue)
        ' Everything in the reply other than success is dropped here; a caller who needs more must
        ' use the Async overload or the interface method.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based explicit implementation, also hidden from IntelliSense; it hands the request to
    ''' the channel's async operation without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAeCpExtEPortType_insertAeCpExtEAsync(ByVal request As OnlineForms.QUADALIN.insertAeCpExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeCpExtEPortType.insertAeCpExtEAsync
        ' If the caller has not opened the client, ClientBase opens the channel on first use.
        Return MyBase.Channel.insertAeCpExtEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole reply task, so callers read success
    ''' themselves after awaiting it.
    ''' </summary>
    Public Function insertAeCpExtEAsync(ByVal insertAeCpExtE As OnlineForms.QUADALIN.insertAeCpExtE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeCpExtERequest = New OnlineForms.QUADALIN.insertAeCpExtERequest()
        inValue.insertAeCpExtE = insertAeCpExtE
        ' The channel's task is returned unchanged, so this method does no work after the call
        ' completes and adds no continuation.
        Return CType(Me,OnlineForms.QUADALIN.insertAeCpExtEPortType).insertAeCpExtEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload element for the insertAePProE operation. AnonymousType marks it as defined inline in the
''' schema, so its XML element name comes from the member that carries it, the insertAePProE field
''' of the request message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAePProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Carries the operation's content; if left Nothing, the serializer omits the element instead
    ''' of writing an empty one.
    ''' </summary>
    Private aePProEField As AePProEType
    
    ''' <summary>
    ''' Written as an XML attribute on the payload element, but only while facadeFieldSpecified is
    ''' True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer reads this flag through facadeSpecified to decide whether to emit facade. It
    ''' starts False, so a fresh instance sends no facade attribute even though the constructor has
    ''' already assigned one.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Only facade is initialised; aePProEField starts as Nothing and facadeSpecified as False.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Presets WORKMGT for this operation. Example: New insertAePProE() serialized as-is
        ' carries no facade attribute; only after facadeSpecified = True does facade="WORKMGT"
        ' appear.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Order 0 pins this element's position in the sequence. Once Order is used, any further
    ''' element member added to this class also needs an explicit Order, or XmlSerializer rejects
    ''' the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePProE() As AePProEType
        Get
            Return Me.aePProEField
        End Get
        Set
            Me.aePProEField = value
            Me.RaisePropertyChanged("aePProE")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter leaves facadeSpecified alone, so assigning a facade changes nothing on the wire
    ''' until facadeSpecified is also set to True.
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
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by name
    ''' (facade plus Specified), so renaming either member silently breaks the pairing. When reading
    ''' XML, the serializer sets it True if the attribute was present.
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
    ''' Raised by every setter, even when the new value equals the old one, because the setters make
    ''' no equality check.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by all setters of this class; it is Protected so that a derived class can announce
    ''' its own properties the same way.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden delegate field that VB creates for the event. Copying
        ' it to a local first means that a handler removed on another thread between the test and
        ' the call cannot leave a Nothing delegate to invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the field is Nothing, and skipping the call avoids a
        ' NullReferenceException.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Message contract for insertAePProE. IsWrapped False means the SOAP body holds the payload
''' element directly, with no operation-named wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAePProERequest
    
    ''' <summary>
    ''' The single body part. Its namespace has to match the service schema for the server to
    ''' recognise the element, and Order 0 places it first in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePProE As OnlineForms.QUADALIN.insertAePProE
    
    ''' <summary>
    ''' Parameterless constructor used by the client, which fills the public field after
    ''' construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Gives the same resulting state as the parameterless constructor followed by assigning the
    ''' field.
    ''' </summary>
    Public Sub New(ByVal insertAePProE As OnlineForms.QUADALIN.insertAePProE)
        MyBase.New
        Me.insertAePProE = insertAePProE
    End Sub
End Class

''' <summary>
''' Client for insertAePProE, built on the same pattern as insertAeCpExtEPortTypeClient. Because it
''' is bound to its own contract type, configuration endpoints must name insertAePProEPortType to be
''' picked up by this client.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAePProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAePProEPortType)
    Implements OnlineForms.QUADALIN.insertAePProEPortType
    
    ''' <summary>
    ''' The default configuration lookup is keyed on this client's contract, independently of the
    ''' other clients in the file.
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
    ''' Hidden explicit implementation; the reply again arrives as the shared
    ''' updateAePPhsPredResponse class.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAePProEPortType_insertAePProE(ByVal request As OnlineForms.QUADALIN.insertAePProERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAePProEPortType.insertAePProE
        Return MyBase.Channel.insertAePProE(request)
    End Function
    
    ''' <summary>
    ''' Wraps insertAePProE1 in a new request, calls through the interface, and returns only the
    ''' reply's success member.
    ''' </summary>
    Public Function insertAePProE(ByVal insertAePProE1 As OnlineForms.QUADALIN.insertAePProE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAePProERequest = New OnlineForms.QUADALIN.insertAePProERequest()
        inValue.insertAePProE = insertAePProE1
        ' The interface cast is what reaches QUADALIN_insertAePProEPortType_insertAePProE, because
        ' the public insertAePProE overloads accept only the payload type.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAePProEPortType).insertAePProE(inValue)
        ' A failed exchange throws from the line above, so success is read only from a reply that
        ' actually arrived.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAePProEPortType_insertAePProEAsync(ByVal request As OnlineForms.QUADALIN.insertAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAePProEPortType.insertAePProEAsync
        Return MyBase.Channel.insertAePProEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the full reply without unwrapping it; code awaiting the task reads
    ''' success itself.
    ''' </summary>
    Public Function insertAePProEAsync(ByVal insertAePProE As OnlineForms.QUADALIN.insertAePProE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAePProERequest = New OnlineForms.QUADALIN.insertAePProERequest()
        inValue.insertAePProE = insertAePProE
        Return CType(Me,OnlineForms.QUADALIN.insertAePProEPortType).insertAePProEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for insertAeSBldCUdf. It is shaped like insertAePProE but holds an AeSBldCUdfType and
''' defaults facade to UDF.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeSBldCUdf
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSBldCUdfField As AeSBldCUdfType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' UDF is the preset facade here; as with the other payloads, it is sent only after
        ' facadeSpecified is set True.
        Me.facadeField = FacadeType.UDF
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSBldCUdf() As AeSBldCUdfType
        Get
            Return Me.aeSBldCUdfField
        End Get
        Set
            Me.aeSBldCUdfField = value
            Me.RaisePropertyChanged("aeSBldCUdf")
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
    ''' Set this True together with facade for the attribute to be written. On an instance read from
    ''' XML, True means the attribute was present in the input.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped message contract for insertAeSBldCUdf; its single body member becomes the entire SOAP
''' body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeSBldCUdfRequest
    
    ''' <summary>
    ''' This namespace matches the one in the payload class's XmlType, so the element and its
    ''' contents share a single namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeSBldCUdf As OnlineForms.QUADALIN.insertAeSBldCUdf
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeSBldCUdf As OnlineForms.QUADALIN.insertAeSBldCUdf)
        MyBase.New
        Me.insertAeSBldCUdf = insertAeSBldCUdf
    End Sub
End Class

''' <summary>
''' Client for insertAeSBldCUdf. Its reply type is also updateAePPhsPredResponse, so success is read
''' from the same class used by the other operations.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeSBldCUdfPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeSBldCUdfPortType)
    Implements OnlineForms.QUADALIN.insertAeSBldCUdfPortType
    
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
    Function QUADALIN_insertAeSBldCUdfPortType_insertAeSBldCUdf(ByVal request As OnlineForms.QUADALIN.insertAeSBldCUdfRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeSBldCUdfPortType.insertAeSBldCUdf
        Return MyBase.Channel.insertAeSBldCUdf(request)
    End Function
    
    ''' <summary>
    ''' Same wrap, call and unwrap sequence as the other synchronous overloads, applied to the
    ''' insertAeSBldCUdf contract.
    ''' </summary>
    Public Function insertAeSBldCUdf(ByVal insertAeSBldCUdf1 As OnlineForms.QUADALIN.insertAeSBldCUdf) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAeSBldCUdfRequest = New OnlineForms.QUADALIN.insertAeSBldCUdfRequest()
        inValue.insertAeSBldCUdf = insertAeSBldCUdf1
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeSBldCUdfPortType).insertAeSBldCUdf(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAeSBldCUdfPortType_insertAeSBldCUdfAsync(ByVal request As OnlineForms.QUADALIN.insertAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeSBldCUdfPortType.insertAeSBldCUdfAsync
        Return MyBase.Channel.insertAeSBldCUdfAsync(request)
    End Function
    
    ''' <summary>
    ''' Task-returning overload; the payload is wrapped exactly as in the synchronous version, and
    ''' the reply is left for the caller to unwrap.
    ''' </summary>
    Public Function insertAeSBldCUdfAsync(ByVal insertAeSBldCUdf As OnlineForms.QUADALIN.insertAeSBldCUdf) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeSBldCUdfRequest = New OnlineForms.QUADALIN.insertAeSBldCUdfRequest()
        inValue.insertAeSBldCUdf = insertAeSBldCUdf
        Return CType(Me,OnlineForms.QUADALIN.insertAeSBldCUdfPortType).insertAeSBldCUdfAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload element for insertAeCApiPrjE, holding an AeCApiPrjEType and following the same facade
''' and facadeSpecified rules as the other payloads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCApiPrjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCApiPrjEField As AeCApiPrjEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' PURCHASING is the preset facade for this payload, and it is not emitted unless
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiPrjE() As AeCApiPrjEType
        Get
            Return Me.aeCApiPrjEField
        End Get
        Set
            Me.aeCApiPrjEField = value
            Me.RaisePropertyChanged("aeCApiPrjE")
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
    ''' Without this flag set to True, the PURCHASING default never reaches the XML.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Named schema type (no AnonymousType) for one record: a header block and a details block, which
''' can also be used wherever the schema references this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCApiPrjETypeAttributes
    
    Private detailsField As AeCApiPrjETypeDetails
    
    ''' <summary>
    ''' Order 0 makes the attributes element precede details in the XML; left Nothing, it is
    ''' omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiPrjETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 serializes details after attributes, and the element is omitted when it is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiPrjETypeDetails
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
    ''' Each class declares its own event and helper because they share no base class beyond Object,
    ''' so any change to notification behaviour must be repeated in every class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Header values of an AeCApiPrjE record, each held as an AttributeType. The properties carry no
''' XML attributes, so each becomes a child element named after the property, and any property left
''' Nothing is left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private tranxNoField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    Private invoiceDateField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private payMethodCodeField As AttributeType
    
    Private payHandlingCodeField As AttributeType
    
    Private discountPercField As AttributeType
    
    Private discountDaysField As AttributeType
    
    Private termDaysField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private statusField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private longDescField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private adjustmentNoField As AttributeType
    
    Private adjustmentDateField As AttributeType
    
    ''' <summary>
    ''' No Order is given on these properties, so their element sequence is not pinned explicitly
    ''' the way it is in AeCApiPrjEType.
    ''' </summary>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    Public Property invoiceNo() As AttributeType
        Get
            Return Me.invoiceNoField
        End Get
        Set
            Me.invoiceNoField = value
            Me.RaisePropertyChanged("invoiceNo")
        End Set
    End Property
    
    Public Property invoiceDate() As AttributeType
        Get
            Return Me.invoiceDateField
        End Get
        Set
            Me.invoiceDateField = value
            Me.RaisePropertyChanged("invoiceDate")
        End Set
    End Property
    
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
        End Set
    End Property
    
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    Public Property payMethodCode() As AttributeType
        Get
            Return Me.payMethodCodeField
        End Get
        Set
            Me.payMethodCodeField = value
            Me.RaisePropertyChanged("payMethodCode")
        End Set
    End Property
    
    Public Property payHandlingCode() As AttributeType
        Get
            Return Me.payHandlingCodeField
        End Get
        Set
            Me.payHandlingCodeField = value
            Me.RaisePropertyChanged("payHandlingCode")
        End Set
    End Property
    
    Public Property discountPerc() As AttributeType
        Get
            Return Me.discountPercField
        End Get
        Set
            Me.discountPercField = value
            Me.RaisePropertyChanged("discountPerc")
        End Set
    End Property
    
    Public Property discountDays() As AttributeType
        Get
            Return Me.discountDaysField
        End Get
        Set
            Me.discountDaysField = value
            Me.RaisePropertyChanged("discountDays")
        End Set
    End Property
    
    Public Property termDays() As AttributeType
        Get
            Return Me.termDaysField
        End Get
        Set
            Me.termDaysField = value
            Me.RaisePropertyChanged("termDays")
        End Set
    End Property
    
    Public Property contractTermCode() As AttributeType
        Get
            Return Me.contractTermCodeField
        End Get
        Set
            Me.contractTermCodeField = value
            Me.RaisePropertyChanged("contractTermCode")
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
    
    Public Property status() As AttributeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("status")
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
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    Public Property currCode() As AttributeType
        Get
            Return Me.currCodeField
        End Get
        Set
            Me.currCodeField = value
            Me.RaisePropertyChanged("currCode")
        End Set
    End Property
    
    Public Property adjustmentNo() As AttributeType
        Get
            Return Me.adjustmentNoField
        End Get
        Set
            Me.adjustmentNoField = value
            Me.RaisePropertyChanged("adjustmentNo")
        End Set
    End Property
    
    Public Property adjustmentDate() As AttributeType
        Get
            Return Me.adjustmentDateField
        End Get
        Set
            Me.adjustmentDateField = value
            Me.RaisePropertyChanged("adjustmentDate")
        End Set
    End Property
    
    ''' <summary>
    ''' One event covers all twenty-one properties, and listeners distinguish them by PropertyName.
    ''' Each setter passes its name as a literal string, so renaming a property also requires
    ''' changing that string.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Child collections of an AeCApiPrjE record: an array of AeCApiPrjDType and an array of
''' AeCApiPrjEUdfType. Each array is written as a wrapper element named after the property, holding
''' one item element per entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The arrays are exposed directly. Changing an element of a returned array raises no
    ''' PropertyChanged; only replacing the whole array does.
    ''' </summary>
    Private aeCApiPrjDListField() As AeCApiPrjDType
    
    Private aeCApiPrjEUdfListField() As AeCApiPrjEUdfType
    
    ''' <summary>
    ''' IsNullable False makes the serializer skip Nothing entries rather than write them as nil
    ''' elements. Example: an array of three with the middle entry Nothing yields two aeCApiPrjD
    ''' items. A Nothing array omits the aeCApiPrjDList wrapper, while an empty array writes an
    ''' empty wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjD", IsNullable:=false)>  _
    Public Property aeCApiPrjDList() As AeCApiPrjDType()
        Get
            Return Me.aeCApiPrjDListField
        End Get
        Set
            ' Replacing the array raises the notification once, however many entries the new array
            ' holds.
            Me.aeCApiPrjDListField = value
            Me.RaisePropertyChanged("aeCApiPrjDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper and item rules apply, with entries named aeCApiPrjEUdf.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjEUdf", IsNullable:=false)>  _
    Public Property aeCApiPrjEUdfList() As AeCApiPrjEUdfType()
        Get
            Return Me.aeCApiPrjEUdfListField
        End Get
        Set
            Me.aeCApiPrjEUdfListField = value
            Me.RaisePropertyChanged("aeCApiPrjEUdfList")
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
''' One entry of AeCApiPrjETypeDetails.aeCApiPrjDList. It repeats the record's
''' attributes-then-details layout using its own attribute and detail types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCApiPrjDTypeAttributes
    
    Private detailsField As AeCApiPrjDTypeDetails
    
    ''' <summary>
    ''' Order 0 keeps this entry's attributes ahead of its details, mirroring the parent record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiPrjDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places the entry's details after its attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiPrjDTypeDetails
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
    ''' The setters assign the field before calling this, so a handler that throws leaves the new
    ''' value stored while the exception propagates out of the setter.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
