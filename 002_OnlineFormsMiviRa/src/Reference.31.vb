' Calls a remote SOAP service through WCF and defines the message classes it sends and receives:
' one insert operation, two by-document lookups that return record arrays, and the body types for
' a further insert. Each call takes the same path. The caller fills a body object, and the
' client's convenience method wraps it in an unwrapped message-contract request. The client then
' casts itself to the service contract so that its interface implementation forwards the request
' over the ClientBase channel. Synchronous methods return one member of the reply, while
' asynchronous methods return the whole response message in a Task. Each body property setter
' raises PropertyChanged, and each facade attribute is written only when its companion
' facadeSpecified flag is True.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization



''' <summary>
''' Client for the insert contract; ClientBase creates the channel when Channel is first read, so
''' one instance can serve many calls, but it holds a connection until the caller closes or aborts
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCpPayAppPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeCpPayAppPortType)
    Implements OnlineForms.MiviRa.insertAeCpPayAppPortType
    
    ''' <summary>
    ''' Takes the endpoint from application configuration; with no name given, ClientBase expects
    ''' exactly one endpoint configured for this contract and throws if there are none or several.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The address given here replaces the one in the named endpoint configuration, while binding
    ''' and behaviors still come from that configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no lookup in the configuration file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface implementation under a prefixed name and hidden from IntelliSense; the plain-named
    ''' overloads below reach it through a cast, so callers normally never handle the request or
    ''' response message types.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCpPayAppPortType_insertAeCpPayApp(ByVal request As OnlineForms.MiviRa.insertAeCpPayAppRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeCpPayAppPortType.insertAeCpPayApp
        Return MyBase.Channel.insertAeCpPayApp(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body in a request message, sends it synchronously and returns only the reply's
    ''' success member; faults and communication errors raised by the channel reach the caller as
    ''' exceptions.
    ''' </summary>
    Public Function insertAeCpPayApp(ByVal insertAeCpPayApp1 As OnlineForms.MiviRa.insertAeCpPayApp) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeCpPayAppRequest = New OnlineForms.MiviRa.insertAeCpPayAppRequest()
        inValue.insertAeCpPayApp = insertAeCpPayApp1
        ' The cast is required because the contract method is implemented under a different public
        ' name; calling through the interface dispatches to the prefixed method above, which then
        ' uses Channel.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeCpPayAppPortType).insertAeCpPayApp(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCpPayAppPortType_insertAeCpPayAppAsync(ByVal request As OnlineForms.MiviRa.insertAeCpPayAppRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeCpPayAppPortType.insertAeCpPayAppAsync
        Return MyBase.Channel.insertAeCpPayAppAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response message, so a caller that
    ''' awaits it reads success from the result itself.
    ''' </summary>
    Public Function insertAeCpPayAppAsync(ByVal insertAeCpPayApp As OnlineForms.MiviRa.insertAeCpPayApp) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeCpPayAppRequest = New OnlineForms.MiviRa.insertAeCpPayAppRequest()
        inValue.insertAeCpPayApp = insertAeCpPayApp
        Return CType(Me,OnlineForms.MiviRa.insertAeCpPayAppPortType).insertAeCpPayAppAsync(inValue)
    End Function
End Class

''' <summary>
''' Request body for the first by-document lookup: a criteria record, an optional sort list and a
''' facade attribute. AnonymousType means the schema defines this type inline in its element, so the
''' serializer writes no xsi:type for it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCApiConDByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCApiConDField As AeCApiConDType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts as False, so facade stays out of the outgoing XML until a caller sets this flag; on
    ''' reading, the serializer sets it when the attribute is present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' PURCHASING is the value seen after deserializing a body that has no facade attribute,
        ' but it is written only when facadeSpecified is True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order fixes the element sequence. Once one member uses Order, every element member of the
    ''' class must carry one, so a new property needs the next number (2 here).
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiConD() As AeCApiConDType
        Get
            Return Me.aeCApiConDField
        End Get
        Set
            Me.aeCApiConDField = value
            Me.RaisePropertyChanged("aeCApiConD")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a list element wrapping one sortOrder element per entry; a Nothing array leaves
    ''' out the wrapper, and null entries are never written as nil elements.
    ''' </summary>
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
    ''' Sent as an attribute on the body element rather than as a child element, so it takes no part
    ''' in the Order sequence.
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
    ''' XmlSerializer pairs a property named facadeSpecified with facade. For example, a new
    ''' instance has facade PURCHASING and facadeSpecified False, so the request carries no facade
    ''' attribute at all; setting facade alone does not change that.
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
    ''' Raised on every assignment, even when the new value equals the old; RaiseEvent does nothing
    ''' when no handler is subscribed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' With IsWrapped False, the single body member is written directly as the SOAP body's child
''' element, with no operation wrapper around it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCApiConDByDocumentRequest
    
    ''' <summary>
    ''' The namespace must match the service schema, or the server will not recognise the body
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCApiConDByDocument As OnlineForms.MiviRa.findAeCApiConDByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeCApiConDByDocument As OnlineForms.MiviRa.findAeCApiConDByDocument)
        MyBase.New
        Me.findAeCApiConDByDocument = findAeCApiConDByDocument
    End Sub
End Class

''' <summary>
''' The reply's body is one array element holding an aeCApiConD item for each record found.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCApiConDByDocumentResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConD", IsNullable:=false)>  _
    Public aeCApiConDList() As AeCApiConDType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCApiConDList() As AeCApiConDType)
        MyBase.New
        Me.aeCApiConDList = aeCApiConDList
    End Sub
End Class

''' <summary>
''' Client for the first lookup contract; the constructors and call pattern are the same as for the
''' insert client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeCApiConDByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeCApiConDByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeCApiConDByDocumentPortType
    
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
    ''' Forwards the message unchanged to the channel; this is the only place in this client that
    ''' touches Channel synchronously.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCApiConDByDocumentPortType_findAeCApiConDByDocument(ByVal request As OnlineForms.MiviRa.findAeCApiConDByDocumentRequest) As OnlineForms.MiviRa.findAeCApiConDByDocumentResponse Implements OnlineForms.MiviRa.findAeCApiConDByDocumentPortType.findAeCApiConDByDocument
        Return MyBase.Channel.findAeCApiConDByDocument(request)
    End Function
    
    ''' <summary>
    ''' Returns the deserialized record array as it stands, so the result may be Nothing as well as
    ''' empty, depending on the reply.
    ''' </summary>
    Public Function findAeCApiConDByDocument(ByVal findAeCApiConDByDocument1 As OnlineForms.MiviRa.findAeCApiConDByDocument) As OnlineForms.MiviRa.AeCApiConDType()
        Dim inValue As OnlineForms.MiviRa.findAeCApiConDByDocumentRequest = New OnlineForms.MiviRa.findAeCApiConDByDocumentRequest()
        inValue.findAeCApiConDByDocument = findAeCApiConDByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeCApiConDByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeCApiConDByDocumentPortType).findAeCApiConDByDocument(inValue)
        Return retVal.aeCApiConDList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCApiConDByDocumentPortType_findAeCApiConDByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeCApiConDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCApiConDByDocumentResponse) Implements OnlineForms.MiviRa.findAeCApiConDByDocumentPortType.findAeCApiConDByDocumentAsync
        Return MyBase.Channel.findAeCApiConDByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the response message rather than the array, so an awaiting caller reads
    ''' aeCApiConDList from it.
    ''' </summary>
    Public Function findAeCApiConDByDocumentAsync(ByVal findAeCApiConDByDocument As OnlineForms.MiviRa.findAeCApiConDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCApiConDByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeCApiConDByDocumentRequest = New OnlineForms.MiviRa.findAeCApiConDByDocumentRequest()
        inValue.findAeCApiConDByDocument = findAeCApiConDByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeCApiConDByDocumentPortType).findAeCApiConDByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Request body for the second by-document lookup; it has the same shape and PURCHASING default as
''' the first body, with a different criteria record type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIPoeEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeIPoeEField As AeIPoeEType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Left False by default, so facade is omitted from the request unless this flag is set.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' As in the first lookup body, this default takes effect in the XML only once
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIPoeE() As AeIPoeEType
        Get
            Return Me.aeIPoeEField
        End Get
        Set
            Me.aeIPoeEField = value
            Me.RaisePropertyChanged("aeIPoeE")
        End Set
    End Property
    
    ''' <summary>
    ''' Sort entries are serialized in array order as sortOrder items inside the list element.
    ''' </summary>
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
    ''' Marked XmlIgnore so the flag itself never appears in the XML and only controls the facade
    ''' attribute.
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
''' Unwrapped request message; its single body member becomes the SOAP body element directly.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIPoeEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIPoeEByDocument As OnlineForms.MiviRa.findAeIPoeEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeIPoeEByDocument As OnlineForms.MiviRa.findAeIPoeEByDocument)
        MyBase.New
        Me.findAeIPoeEByDocument = findAeIPoeEByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped reply carrying the matching records as an array of aeIPoeE items.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIPoeEByDocumentResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeE", IsNullable:=false)>  _
    Public aeIPoeEList() As AeIPoeEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeIPoeEList() As AeIPoeEType)
        MyBase.New
        Me.aeIPoeEList = aeIPoeEList
    End Sub
End Class

''' <summary>
''' Client for the second lookup contract; it follows the same wrap, cast and forward path as the
''' other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeIPoeEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeIPoeEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeIPoeEByDocumentPortType
    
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
    ''' Prefixed interface implementation, kept out of IntelliSense and reached through the cast in
    ''' the overloads below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIPoeEByDocumentPortType_findAeIPoeEByDocument(ByVal request As OnlineForms.MiviRa.findAeIPoeEByDocumentRequest) As OnlineForms.MiviRa.findAeIPoeEByDocumentResponse Implements OnlineForms.MiviRa.findAeIPoeEByDocumentPortType.findAeIPoeEByDocument
        Return MyBase.Channel.findAeIPoeEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Builds the request message, calls the contract synchronously and returns only the record
    ''' array, which may be Nothing when the reply lacks it.
    ''' </summary>
    Public Function findAeIPoeEByDocument(ByVal findAeIPoeEByDocument1 As OnlineForms.MiviRa.findAeIPoeEByDocument) As OnlineForms.MiviRa.AeIPoeEType()
        Dim inValue As OnlineForms.MiviRa.findAeIPoeEByDocumentRequest = New OnlineForms.MiviRa.findAeIPoeEByDocumentRequest()
        inValue.findAeIPoeEByDocument = findAeIPoeEByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeIPoeEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeIPoeEByDocumentPortType).findAeIPoeEByDocument(inValue)
        Return retVal.aeIPoeEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIPoeEByDocumentPortType_findAeIPoeEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeIPoeEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoeEByDocumentResponse) Implements OnlineForms.MiviRa.findAeIPoeEByDocumentPortType.findAeIPoeEByDocumentAsync
        Return MyBase.Channel.findAeIPoeEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a Task of the whole response message; the channel's asynchronous call does not block
    ''' the caller while the request is in flight.
    ''' </summary>
    Public Function findAeIPoeEByDocumentAsync(ByVal findAeIPoeEByDocument As OnlineForms.MiviRa.findAeIPoeEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoeEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeIPoeEByDocumentRequest = New OnlineForms.MiviRa.findAeIPoeEByDocumentRequest()
        inValue.findAeIPoeEByDocument = findAeIPoeEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeIPoeEByDocumentPortType).findAeIPoeEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Request body for an insert of one record. It has no sort list, and facade defaults to WORKMGT
''' rather than PURCHASING.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAePlanProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePlanProEField As AePlanProEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' WORKMGT is the value after deserializing a body that has no facade attribute; on sending, it
    ''' is written only when facadeSpecified is True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePlanProE() As AePlanProEType
        Get
            Return Me.aePlanProEField
        End Get
        Set
            Me.aePlanProEField = value
            Me.RaisePropertyChanged("aePlanProE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute of the body element, outside the Order sequence used by the
    ''' element members.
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
    ''' False by default, so a plain new instance sends no facade attribute even though facade holds
    ''' WORKMGT.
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
    ''' Notifies on every set, including reassignment of the same value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type (AnonymousType is not set), so it can be reused wherever the schema refers to
''' it by name; its content is an attributes part followed by a details part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePlanProEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePlanProETypeAttributes
    
    Private detailsField As AePlanProETypeDetails
    
    ''' <summary>
    ''' Order 0 puts attributes before details; Nothing omits the element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePlanProETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes; swapping the Order values would change the element
    ''' sequence the service receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePlanProETypeDetails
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
    ''' Raised by both setters, including when the same value is assigned again.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
