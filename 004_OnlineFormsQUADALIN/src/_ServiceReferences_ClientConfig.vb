' Wraps a single SOAP operation that sends a findAeSFlrDByDocument query and returns an array of
' AeSFlrDType records. The request and response classes are unwrapped message contracts, so each
' one's single field becomes the SOAP body element in the service namespace. The client class
' derives from ClientBase over the port type interface. Its public methods put the caller's
' argument into a request message and call the interface through an explicit implementation that
' forwards to the channel. The synchronous method unwraps the result list, while the async method
' hands back the whole response.
Option Strict Off
Option Explicit On


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFlrDByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSFlrDByDocument As findAeSFlrDByDocument
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeSFlrDByDocument As findAeSFlrDByDocument)
        MyBase.New
        ' Sets the query as the message's only body member; because the contract is unwrapped, it
        ' is serialized directly as the body element with no extra wrapper.
        Me.findAeSFlrDByDocument = findAeSFlrDByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFlrDByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSFlrD", IsNullable:=false)>  _
    Public aeSFlrDList() As AeSFlrDType
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeSFlrDList() As AeSFlrDType)
        MyBase.New
        ' Each array entry is serialized as an "aeSFlrD" item. The array is left as Nothing if the
        ' response body carried no list.
        Me.aeSFlrDList = aeSFlrDList
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeSFlrDByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of findAeSFlrDByDocumentPortType)
    Implements findAeSFlrDByDocumentPortType
    
    '''<remarks/>
    Public Sub New()
        ' Takes the endpoint, binding and address from the application's configuration file, so
        ' the file must define a matching client endpoint.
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
        ' Uses the given binding and address directly, so no configuration entry is needed.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSFlrDByDocumentPortType_findAeSFlrDByDocument(ByVal request As findAeSFlrDByDocumentRequest) As findAeSFlrDByDocumentResponse Implements findAeSFlrDByDocumentPortType.findAeSFlrDByDocument
        ' Explicit interface member: it has a different name on the class so the friendlier
        ' overload below can use the plain operation name. ClientBase opens the channel on first
        ' use if it is not already open.
        Return MyBase.Channel.findAeSFlrDByDocument(request)
    End Function
    
    '''<remarks/>
    Public Function findAeSFlrDByDocument(ByVal findAeSFlrDByDocument1 As findAeSFlrDByDocument) As AeSFlrDType()
        Dim inValue As findAeSFlrDByDocumentRequest = New findAeSFlrDByDocumentRequest()
        inValue.findAeSFlrDByDocument = findAeSFlrDByDocument1
        ' Casting to the interface routes the call through the explicit implementation above and
        ' then to the channel.
        Dim retVal As findAeSFlrDByDocumentResponse = CType(Me,findAeSFlrDByDocumentPortType).findAeSFlrDByDocument(inValue)
        ' Returns only the list and drops the message wrapper; the result may be Nothing when the
        ' reply held no list.
        Return retVal.aeSFlrDList
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSFlrDByDocumentPortType_findAeSFlrDByDocumentAsync(ByVal request As findAeSFlrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFlrDByDocumentResponse) Implements findAeSFlrDByDocumentPortType.findAeSFlrDByDocumentAsync
        ' Task-based counterpart that sends the request through the channel without blocking the
        ' caller.
        Return MyBase.Channel.findAeSFlrDByDocumentAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeSFlrDByDocumentAsync(ByVal findAeSFlrDByDocument As findAeSFlrDByDocument) As System.Threading.Tasks.Task(Of findAeSFlrDByDocumentResponse)
        Dim inValue As findAeSFlrDByDocumentRequest = New findAeSFlrDByDocumentRequest()
        inValue.findAeSFlrDByDocument = findAeSFlrDByDocument
        ' Unlike the synchronous overload, this returns the whole response task, so callers read
        ' aeSFlrDList after awaiting it.
        Return CType(Me,findAeSFlrDByDocumentPortType).findAeSFlrDByDocumentAsync(inValue)
    End Function
End Class
