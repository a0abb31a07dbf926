' Builds and sends updateAePReqENotes requests. The payload class holds an AePReqENotesType
' element and an optional facade attribute, whose output XmlSerializer controls through
' facadeSpecified. updateAePReqENotesPortTypeClient wraps the payload in updateAePReqENotesRequest
' and passes it through its own port type implementation to the channel created by ClientBase. The
' operation replies with updateAePPhsPredResponse. The synchronous method returns only its success
' member, and the asynchronous one returns the whole reply in a task.
Option Strict On
Option Explicit On



''' <summary>
''' With an anonymous XML type, the payload is serialized under the name its message supplies. It
''' contains aePReqENotes as its only child element and facade as an attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAePReqENotes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is the payload element. Assigning Nothing is allowed, and the serializer then writes no
    ''' element for it.
    ''' </summary>
    Private aePReqENotesField As AePReqENotesType
    
    ''' <summary>
    ''' NOTES is sent only when facadeSpecified is True. With the flag left False, the service
    ''' receives no facade attribute at all.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.NOTES
    
    ''' <summary>
    ''' Backs facadeSpecified and starts False.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePReqENotes() As AePReqENotesType
        Get
            Return Me.aePReqENotesField
        End Get
        Set
            ' The assignment comes before the event, so a PropertyChanged handler reads the new
            ' aePReqENotes.
            Me.aePReqENotesField = value
            Me.RaisePropertyChanged("aePReqENotes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' The stored value stays unchanged when facadeSpecified is later turned off. It is
            ' simply not written.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the XmlSerializer presence flag for facade. It is not itself written, starts
    ''' False, and must be set explicitly for facade to appear.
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
    ''' Fires on every set, without comparing old and new values.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each property passes its own name as a literal. Listeners that filter on names rely on
        ' these strings matching the property names exactly.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped False puts the updateAePReqENotes element directly in the SOAP body, with no operation
''' wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAePReqENotesRequest
    
    ''' <summary>
    ''' This is a public field, not a property, and it is the only member of the body. If it is
    ''' Nothing, no payload element is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePReqENotes As updateAePReqENotes
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build the request in one step instead of assigning the field afterwards.
    ''' </summary>
    Public Sub New(ByVal updateAePReqENotes As updateAePReqENotes)
        MyBase.New
        Me.updateAePReqENotes = updateAePReqENotes
    End Sub
End Class

''' <summary>
''' Inherits channel creation and lifetime from ClientBase. Because the class also implements the
''' port type, the public helpers can invoke the operation through the interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAePReqENotesPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAePReqENotesPortType)
    Implements OnlineForms.MiviRa.updateAePReqENotesPortType
    
    ''' <summary>
    ''' Reads the endpoint from application configuration.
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
    
    ''' <summary>
    ''' Configures the client from a binding and address given in code, with no configuration entry.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAePReqENotesPortType_updateAePReqENotes(ByVal request As OnlineForms.MiviRa.updateAePReqENotesRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAePReqENotesPortType.updateAePReqENotes
        ' The channel serializes the request, makes the call and deserializes
        ' updateAePPhsPredResponse. Any fault or communication failure is thrown at this point.
        Return MyBase.Channel.updateAePReqENotes(request)
    End Function
    
    ''' <summary>
    ''' Returns only success from the shared reply type. Service faults surface as exceptions.
    ''' </summary>
    Public Function updateAePReqENotes(ByVal updateAePReqENotes1 As OnlineForms.MiviRa.updateAePReqENotes) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAePReqENotesRequest = New OnlineForms.MiviRa.updateAePReqENotesRequest()
        inValue.updateAePReqENotes = updateAePReqENotes1
        ' The interface cast dispatches to the forwarding function above through the interface
        ' mapping, so the call does not land on this public method of the same name.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAePReqENotesPortType).updateAePReqENotes(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAePReqENotesPortType_updateAePReqENotesAsync(ByVal request As OnlineForms.MiviRa.updateAePReqENotesRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAePReqENotesPortType.updateAePReqENotesAsync
        ' The channel's task is returned as is. The reply, or a failure, appears when the caller
        ' awaits it.
        Return MyBase.Channel.updateAePReqENotesAsync(request)
    End Function
    
    ''' <summary>
    ''' The task yields the full response, not the unwrapped success.
    ''' </summary>
    Public Function updateAePReqENotesAsync(ByVal updateAePReqENotes As OnlineForms.MiviRa.updateAePReqENotes) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAePReqENotesRequest = New OnlineForms.MiviRa.updateAePReqENotesRequest()
        inValue.updateAePReqENotes = updateAePReqENotes
        ' Uses the same interface cast to reach the asynchronous forwarding function.
        Return CType(Me,OnlineForms.MiviRa.updateAePReqENotesPortType).updateAePReqENotesAsync(inValue)
    End Function
End Class
