' Declares the client contracts for a SOAP service, one interface per port type, each holding a
' single operation in a blocking form and a task-returning form. A channel or proxy built for one
' of these interfaces serializes the typed request with XmlSerializer and sends it under the
' operation's Action. It reads the reply into the typed response wrapper, or raises
' FaultException(Of exception) when the service returns the declared fault. The contracts share no
' state, and each is tied to its endpoint configuration by its ConfigurationName string. Several
' operations read the same reply wrapper type, so editing one of those types changes more than one
' contract. Option Strict turns implicit narrowing conversions and late binding into compile
' errors.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization
Imports System.ServiceModel


''' <summary>
''' Each port type is its own contract with a single operation, so every operation needs its own
''' client endpoint. ConfigurationName is the contract name a client endpoint in configuration
''' must give; renaming it here without renaming it there leaves the endpoint lookup failing.
''' The contract Namespace sets the XML namespace of the request and reply elements and has to
''' match what the service expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSComEByDocumentPortType")>  _
Public Interface findAeSComEByDocumentPortType
    
    ''' <summary>
    ''' SupportFaults makes the XmlSerializer read fault details as well as the messages.
    ''' Without it, the detail is read by the data contract serializer, and a service fault can
    ''' arrive as a plain FaultException instead of FaultException(Of exception). The fault
    ''' Namespace differs from the contract Namespace and must equal the namespace of the detail
    ''' element the service sends, or the fault is not matched to this contract.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSComEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSComEByDocument(ByVal request As findAeSComEByDocumentRequest) As findAeSComEByDocumentResponse
    
    ''' <summary>
    ''' WCF pairs this task-based form with the synchronous one because the names differ only by
    ''' the Async suffix, and it rejects the contract when the two Actions differ. Change both
    ''' Actions together. The fault and serializer settings appear only on the synchronous
    ''' method and apply to the shared operation. A fault is stored in the returned task and is
    ''' thrown when the task is awaited; reading Result instead wraps it in an
    ''' AggregateException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*")>  _
    Function findAeSComEByDocumentAsync(ByVal request As findAeSComEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSComEByDocumentResponse)
End Interface

''' <summary>
''' WCF matches an endpoint's contract setting to this string exactly as written, so the
''' FServicesPROD prefix has to appear in configuration too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSCtrEByDocumentPortType")>  _
Public Interface findAeSCtrEByDocumentPortType
    
    ''' <summary>
    ''' These attributes are listed in a different order than on the neighbouring operations,
    ''' and attribute order has no effect.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSCtrEByDocument"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSCtrEByDocument(ByVal request As findAeSCtrEByDocumentRequest) As findAeSCtrEByDocumentResponse
    
    ''' <summary>
    ''' This form takes no CancellationToken, so the caller cannot cancel it through the signature.
    ''' The task ends only with the reply, a fault, the binding's send timeout, or the channel being
    ''' aborted.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*")>  _
    Function findAeSCtrEByDocumentAsync(ByVal request As findAeSCtrEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSCtrEByDocumentResponse)
End Interface

''' <summary>
''' The ByKey and ByDocument lookups for the same record kind are separate contracts with
''' separate request types, so each needs its own endpoint configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSCtrEByKeyPortType")>  _
Public Interface findAeSCtrEByKeyPortType
    
    ''' <summary>
    ''' The Action string is sent as the request's SOAP action, and the service dispatches on it.
    ''' Because it is set explicitly, the default built from contract namespace, contract name and
    ''' method name is not used.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSCtrEByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSCtrEByKey(ByVal request As findAeSCtrEByKeyRequest) As findAeSCtrEByKeyResponse
    
    ''' <summary>
    ''' With ReplyAction "*" the client accepts the reply whatever action it carries, so the reply
    ''' action the service sends need not be declared here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*")>  _
    Function findAeSCtrEByKeyAsync(ByVal request As findAeSCtrEByKeyRequest) As System.Threading.Tasks.Task(Of findAeSCtrEByKeyResponse)
End Interface

''' <summary>
''' This contract pairs a request type and a reply type named after its operation. It is tied to the
''' other contracts only by the shared contract Namespace and the fault detail type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSDepEByDocumentPortType")>  _
Public Interface findAeSDepEByDocumentPortType
    
    ''' <summary>
    ''' The blocking form holds the calling thread until the reply arrives, a fault comes back, or
    ''' the binding's send timeout raises a TimeoutException.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSDepEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSDepEByDocument(ByVal request As findAeSDepEByDocumentRequest) As findAeSDepEByDocumentResponse
    
    ''' <summary>
    ''' Transport failures are not declared faults. They reach the caller through the task as
    ''' CommunicationException or TimeoutException, not as FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*")>  _
    Function findAeSDepEByDocumentAsync(ByVal request As findAeSDepEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSDepEByDocumentResponse)
End Interface

''' <summary>
''' The ServiceContract sets Namespace and ConfigurationName but no Name, so the contract name WCF
''' uses in metadata defaults to the interface name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSFlrDByDocumentPortType")>  _
Public Interface findAeSFlrDByDocumentPortType
    
    ''' <summary>
    ''' XmlSerializerFormat sends the request and response types through XmlSerializer. Any
    ''' System.Xml.Serialization attributes on those types, not DataContract attributes, decide
    ''' element names and order.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSFlrDByDocument")>  _
    Function findAeSFlrDByDocument(ByVal request As findAeSFlrDByDocumentRequest) As findAeSFlrDByDocumentResponse
    
    ''' <summary>
    ''' The returned task has already started, so the request is sent whether or not the caller
    ''' awaits it. Discarding the task leaves any fault it holds unobserved.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*")>  _
    Function findAeSFlrDByDocumentAsync(ByVal request As findAeSFlrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFlrDByDocumentResponse)
End Interface

''' <summary>
''' Neither this interface nor the ByKey one inherits the other. A channel typed to this contract
''' cannot call findAeSFndApiByKey; that needs a channel for findAeSFndApiByKeyPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSFndApiByDocumentPortType")>  _
Public Interface findAeSFndApiByDocumentPortType
    
    ''' <summary>
    ''' The fault Name is the local name of the detail element. Together with the fault Namespace it
    ''' forms the qualified name a fault must carry to be read as exception.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSFndApiByDocument")>  _
    Function findAeSFndApiByDocument(ByVal request As findAeSFndApiByDocumentRequest) As findAeSFndApiByDocumentResponse
    
    ''' <summary>
    ''' Catch FaultException(Of exception) before FaultException and CommunicationException. It
    ''' derives from both, so a broader handler placed first would take it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*")>  _
    Function findAeSFndApiByDocumentAsync(ByVal request As findAeSFndApiByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByDocumentResponse)
End Interface

''' <summary>
''' Every contract here uses the same contract Namespace, while the fault detail lives in a separate
''' namespace. A change to one of them must not be copied into the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSFndApiByKeyPortType")>  _
Public Interface findAeSFndApiByKeyPortType
    
    ''' <summary>
    ''' The fault Action equals the operation's Action and is the action the fault message for this
    ''' declared fault is expected to carry.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSFndApiByKey"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSFndApiByKey(ByVal request As findAeSFndApiByKeyRequest) As findAeSFndApiByKeyResponse
    
    ''' <summary>
    ''' ReplyAction "*" also applies to this form, so the action of the reply is not checked here
    ''' either.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*")>  _
    Function findAeSFndApiByKeyAsync(ByVal request As findAeSFndApiByKeyRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByKeyResponse)
End Interface

''' <summary>
''' On a sessionless binding a declared fault alone does not fault the channel. A channel left
''' Faulted by a transport failure cannot send again and has to be aborted and replaced.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSFndCByDocumentPortType")>  _
Public Interface findAeSFndCByDocumentPortType
    
    ''' <summary>
    ''' The request object is serialized during the call, so changing it after the call returns does
    ''' not alter what was sent.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSFndCByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSFndCByDocument(ByVal request As findAeSFndCByDocumentRequest) As findAeSFndCByDocumentResponse
    
    ''' <summary>
    ''' This form returns before the reply arrives, so the calling thread stays free while the
    ''' request is in flight. The reply wrapper becomes the task's Result once it completes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*")>  _
    Function findAeSFndCByDocumentAsync(ByVal request As findAeSFndCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse)
End Interface

''' <summary>
''' Unlike the OciE lookups below, this contract has a reply type of its own, so a change to
''' findAeSOciAccountsByDocumentResponse touches this operation alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSOciAccountsByDocumentPortType")>  _
Public Interface findAeSOciAccountsByDocumentPortType
    
    ''' <summary>
    ''' A declared fault raises FaultException(Of exception), whose Detail holds the deserialized
    ''' exception element. Callers read the service's error from Detail, not from Message alone.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSOciAccountsByDocument")>  _
    Function findAeSOciAccountsByDocument(ByVal request As findAeSOciAccountsByDocumentRequest) As findAeSOciAccountsByDocumentResponse
    
    ''' <summary>
    ''' Both forms share one Action and produce the same message, so the service cannot tell which
    ''' form the caller used.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*")>  _
    Function findAeSOciAccountsByDocumentAsync(ByVal request As findAeSOciAccountsByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciAccountsByDocumentResponse)
End Interface

''' <summary>
''' If configuration holds more than one endpoint for this contract, the client has to pick one by
''' endpoint name. A lookup by contract alone then fails with an InvalidOperationException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSOciEByDocumentPortType")>  _
Public Interface findAeSOciEByDocumentPortType
    
    ''' <summary>
    ''' This reply wrapper is also the reply of findOrganizationDocumentByDocument, so a change
    ''' to findAeSOciEByDocumentResponse changes what both operations read.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSOciEByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*")>  _
    Function findAeSOciEByDocument(ByVal request As findAeSOciEByDocumentRequest) As findAeSOciEByDocumentResponse
    
    ''' <summary>
    ''' The task result here is findAeSOciEByDocumentResponse, the same type the organization
    ''' lookup's task returns, so one continuation handling that type can serve both.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*")>  _
    Function findAeSOciEByDocumentAsync(ByVal request As findAeSOciEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
End Interface

''' <summary>
''' As a separate interface this contract needs its own ChannelFactory or client instance. A factory
''' built for the ByDocument contract cannot create channels for it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSOciEByKeyPortType")>  _
Public Interface findAeSOciEByKeyPortType
    
    ''' <summary>
    ''' The key-based lookup has a reply wrapper of its own, distinct from the one the
    ''' document-based lookup uses.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSOciEByKey"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByKey", ReplyAction:="*")>  _
    Function findAeSOciEByKey(ByVal request As findAeSOciEByKeyRequest) As findAeSOciEByKeyResponse
    
    ''' <summary>
    ''' The task result, findAeSOciEByKeyResponse, differs from the ByDocument task result, so
    ''' callers cannot handle the two lookups' tasks as one type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByKey", ReplyAction:="*")>  _
    Function findAeSOciEByKeyAsync(ByVal request As findAeSOciEByKeyRequest) As System.Threading.Tasks.Task(Of findAeSOciEByKeyResponse)
End Interface

''' <summary>
''' The ServiceContract sets no SessionMode or CallbackContract, so the contract is plain request
''' and reply and requires neither a session nor a duplex binding.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSPriCByDocumentPortType")>  _
Public Interface findAeSPriCByDocumentPortType
    
    ''' <summary>
    ''' OperationContract sets no IsOneWay, so the call waits for the reply even when the caller
    ''' ignores the returned wrapper.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSPriCByDocument"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSPriCByDocument", ReplyAction:="*")>  _
    Function findAeSPriCByDocument(ByVal request As findAeSPriCByDocumentRequest) As findAeSPriCByDocumentResponse
    
    ''' <summary>
    ''' On success the task carries findAeSPriCByDocumentResponse. If the caller never observes a
    ''' faulted task, the fault is not seen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSPriCByDocument", ReplyAction:="*")>  _
    Function findAeSPriCByDocumentAsync(ByVal request As findAeSPriCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSPriCByDocumentResponse)
End Interface

''' <summary>
''' SecC has only a ByKey contract here. The notes lookup that follows is a different contract with
''' its own request and reply types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSSecCByKeyPortType")>  _
Public Interface findAeSSecCByKeyPortType
    
    ''' <summary>
    ''' The detail type is read by XmlSerializer, so its public fields and read-write properties
    ''' decide which parts of the service's error detail reach the caller.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSSecCByKey")>  _
    Function findAeSSecCByKey(ByVal request As findAeSSecCByKeyRequest) As findAeSSecCByKeyResponse
    
    ''' <summary>
    ''' Closing or aborting the channel before this task completes ends the task with an exception
    ''' instead of a reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*")>  _
    Function findAeSSecCByKeyAsync(ByVal request As findAeSSecCByKeyRequest) As System.Threading.Tasks.Task(Of findAeSSecCByKeyResponse)
End Interface

''' <summary>
''' No two contracts in this file share a request type. This one takes
''' findAeSSecCNotesByDocumentRequest only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSSecCNotesByDocumentPortType")>  _
Public Interface findAeSSecCNotesByDocumentPortType
    
    ''' <summary>
    ''' The reply is read into one wrapper, with no paging or streaming in the contract. A reply
    ''' over the binding's maximum received message size fails instead of being returned in part.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSSecCNotesByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeSSecCNotesByDocument(ByVal request As findAeSSecCNotesByDocumentRequest) As findAeSSecCNotesByDocumentResponse
    
    ''' <summary>
    ''' The same message size limit applies to this form, and an oversized reply ends the task with
    ''' an exception rather than a partial result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*")>  _
    Function findAeSSecCNotesByDocumentAsync(ByVal request As findAeSSecCNotesByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSSecCNotesByDocumentResponse)
End Interface

''' <summary>
''' This contract has the same one-operation shape as the others. It shares nothing with them but
''' the namespaces and the exception detail type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSUsrDByDocumentPortType")>  _
Public Interface findAeSUsrDByDocumentPortType
    
    ''' <summary>
    ''' Every operation here declares the same exception detail type, so one catch of
    ''' FaultException(Of exception) handles declared faults from any of these contracts.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeSUsrDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeSUsrDByDocument")>  _
    Function findAeSUsrDByDocument(ByVal request As findAeSUsrDByDocumentRequest) As findAeSUsrDByDocumentResponse
    
    ''' <summary>
    ''' Abandoning the task does not recall the request. Once the request has been sent, the service
    ''' processes it whether or not the reply is read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSUsrDByDocument", ReplyAction:="*")>  _
    Function findAeSUsrDByDocumentAsync(ByVal request As findAeSUsrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSUsrDByDocumentResponse)
End Interface

''' <summary>
''' This name reads AeX where the neighbouring names read AeS. The Action, ConfigurationName and
''' type names all use that spelling, and configuration must match it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeXSubEByDocumentPortType")>  _
Public Interface findAeXSubEByDocumentPortType
    
    ''' <summary>
    ''' The element names the service receives come from the request type through XmlSerializer.
    ''' Renaming a member of that type changes the wire format unless an XML attribute fixes the
    ''' name.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findAeXSubEByDocument")>  _
    Function findAeXSubEByDocument(ByVal request As findAeXSubEByDocumentRequest) As findAeXSubEByDocumentResponse
    
    ''' <summary>
    ''' This is the same operation and the same wire message as findAeXSubEByDocument. The two forms
    ''' differ only in how the caller waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*")>  _
    Function findAeXSubEByDocumentAsync(ByVal request As findAeXSubEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeXSubEByDocumentResponse)
End Interface

''' <summary>
''' This contract has no response type named after itself and reuses the reply wrapper of
''' findAeSOciEByDocument.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findOrganizationDocumentByDocumentPortType")>  _
Public Interface findOrganizationDocumentByDocumentPortType
    
    ''' <summary>
    ''' The reply is deserialized into findAeSOciEByDocumentResponse. The XML the service
    ''' returns for this operation must therefore fit that wrapper, and editing that type
    ''' affects both operations.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findOrganizationDocumentByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findOrganizationDocumentByDocument(ByVal request As findOrganizationDocumentByDocumentRequest) As findAeSOciEByDocumentResponse
    
    ''' <summary>
    ''' The task result type must stay the same wrapper the synchronous form returns, or the
    ''' pair no longer describes one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*")>  _
    Function findOrganizationDocumentByDocumentAsync(ByVal request As findOrganizationDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
End Interface

''' <summary>
''' This contract reuses the findAeSBldCByDocumentResponse reply wrapper rather than a type
''' named after itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findPropertyProfileDocumentByDocumentPortType")>  _
Public Interface findPropertyProfileDocumentByDocumentPortType
    
    ''' <summary>
    ''' The reply is read into findAeSBldCByDocumentResponse, so changes to that type change how
    ''' this lookup's reply is read.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findPropertyProfileDocumentByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findPropertyProfileDocumentByDocument(ByVal request As findPropertyProfileDocumentByDocumentRequest) As findAeSBldCByDocumentResponse
    
    ''' <summary>
    ''' The task result is the borrowed findAeSBldCByDocumentResponse wrapper, so code awaiting this
    ''' call handles the same type as any other caller of that wrapper.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*")>  _
    Function findPropertyProfileDocumentByDocumentAsync(ByVal request As findPropertyProfileDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
End Interface

''' <summary>
''' Unlike the organization and property profile lookups beside it, this lookup has a reply wrapper
''' named after itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findRegionDocumentByDocumentPortType")>  _
Public Interface findRegionDocumentByDocumentPortType
    
    ''' <summary>
    ''' The reply type belongs to this operation alone, so its shape can change without touching
    ''' other contracts, unlike the shared wrappers elsewhere in this file.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findRegionDocumentByDocument"),  _
     System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findRegionDocumentByDocument(ByVal request As findRegionDocumentByDocumentRequest) As findRegionDocumentByDocumentResponse
    
    ''' <summary>
    ''' This form sends the same message under the same Action. Use it where the caller must not
    ''' block while the lookup is in flight.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*")>  _
    Function findRegionDocumentByDocumentAsync(ByVal request As findRegionDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse)
End Interface

''' <summary>
''' The DTO part belongs to the operation name and is carried by the Action, the ConfigurationName
''' and the type names, so configuration must use it as written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findTimeCardDocumentDTOByDocumentPortType")>  _
Public Interface findTimeCardDocumentDTOByDocumentPortType
    
    ''' <summary>
    ''' XmlSerializer does not require elements to be present, so an element missing from the reply
    ''' leaves the matching member of the wrapper at its default value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findTimeCardDocumentDTOByDocument"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findTimeCardDocumentDTOByDocument(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As findTimeCardDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' XmlSerializer skips unknown elements in the reply instead of failing, so extra fields sent
    ''' by the service do not fault this task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*")>  _
    Function findTimeCardDocumentDTOByDocumentAsync(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findTimeCardDocumentDTOByDocumentResponse)
End Interface

''' <summary>
''' This contract reuses the reply wrapper of findWorkOrderDocumentDTOByDocument.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findWoCostDocumentByDocumentPortType")>  _
Public Interface findWoCostDocumentByDocumentPortType
    
    ''' <summary>
    ''' The reply is read into findWorkOrderDocumentDTOByDocumentResponse, the same type the
    ''' work order lookup below returns. Editing that type affects both.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findWoCostDocumentByDocument")>  _
    Function findWoCostDocumentByDocument(ByVal request As findWoCostDocumentByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' The task result is findWorkOrderDocumentDTOByDocumentResponse, the wrapper that belongs to
    ''' the work order lookup, not a type named after this operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*")>  _
    Function findWoCostDocumentByDocumentAsync(ByVal request As findWoCostDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
End Interface

''' <summary>
''' The request type here is separate even though the reply type is shared, so the two lookups send
''' different requests and read the same reply shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findWorkOrderDocumentDTOByDocumentPortType")>  _
Public Interface findWorkOrderDocumentDTOByDocumentPortType
    
    ''' <summary>
    ''' This reply wrapper is also returned by findWoCostDocumentByDocument above.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="findWorkOrderDocumentDTOByDocument")>  _
    Function findWorkOrderDocumentDTOByDocument(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' This task and the WoCost task complete with the same reply type, so one method can handle
    ''' the results of both.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*")>  _
    Function findWorkOrderDocumentDTOByDocumentAsync(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
End Interface

''' <summary>
''' generatePM and every insert contract below share one reply wrapper,
''' updateAePPhsPredResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.generatePMPortType")>  _
Public Interface generatePMPortType
    
    ''' <summary>
    ''' The reply is read into updateAePPhsPredResponse. A change to that type affects this call
    ''' and all five insert operations.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="generatePM", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="generatePM")>  _
    Function generatePM(ByVal request As generatePMRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Each call sends one request. Calling it again sends another request and does not reuse
    ''' the earlier one.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="generatePM", ReplyAction:="*")>  _
    Function generatePMAsync(ByVal request As generatePMRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' A timeout on this call does not tell the caller whether the service handled the request. A retry
''' sends a second, separate request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeAAssetEPortType")>  _
Public Interface insertAeAAssetEPortType
    
    ''' <summary>
    ''' The reply shares the updateAePPhsPredResponse wrapper with generatePM and the other
    ''' inserts.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="insertAeAAssetE")>  _
    Function insertAeAAssetE(ByVal request As insertAeAAssetERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The task ends with the shared updateAePPhsPredResponse, so only the call the caller awaited,
    ''' not the reply type, shows which operation produced it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*")>  _
    Function insertAeAAssetEAsync(ByVal request As insertAeAAssetERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Each insert contract takes its own request type but reads the shared reply. A request change
''' stays local, while a reply change reaches every operation that shares it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeArtifactLinkPortType")>  _
Public Interface insertAeArtifactLinkPortType
    
    ''' <summary>
    ''' This uses the same shared updateAePPhsPredResponse reply wrapper as the other inserts.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="insertAeArtifactLink")>  _
    Function insertAeArtifactLink(ByVal request As insertAeArtifactLinkRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' A faulted task means the reply was a fault or never arrived. It does not mean the request
    ''' was never sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*")>  _
    Function insertAeArtifactLinkAsync(ByVal request As insertAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The AeAst spelling appears only in this contract, and configuration must give ConfigurationName
''' exactly as written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeAstLeaseInvPortType")>  _
Public Interface insertAeAstLeaseInvPortType
    
    ''' <summary>
    ''' The reply is read into the shared updateAePPhsPredResponse wrapper.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeAstLeaseInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="insertAeAstLeaseInv")>  _
    Function insertAeAstLeaseInv(ByVal request As insertAeAstLeaseInvRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Several of these calls can be started before any is awaited. Each is a separate request with
    ''' its own reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeAstLeaseInv", ReplyAction:="*")>  _
    Function insertAeAstLeaseInvAsync(ByVal request As insertAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' insertAeCApiConE and insertAeCApiE below are separate contracts with separate request types,
''' but they read the same reply wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCApiConEPortType")>  _
Public Interface insertAeCApiConEPortType
    
    ''' <summary>
    ''' The reply is read into the shared updateAePPhsPredResponse wrapper.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="insertAeCApiConE")>  _
    Function insertAeCApiConE(ByVal request As insertAeCApiConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The task type matches insertAeCApiEAsync, so code awaiting either can share one result
    ''' handler. The two request types are not interchangeable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*")>  _
    Function insertAeCApiConEAsync(ByVal request As insertAeCApiConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Its request type, insertAeCApiERequest, is unrelated to the ConE request type above, so the
''' compiler rejects passing one where the other is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCApiEPortType")>  _
Public Interface insertAeCApiEPortType
    
    ''' <summary>
    ''' The reply is read into the shared updateAePPhsPredResponse wrapper, like the other
    ''' inserts and generatePM.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services", Action:="insertAeCApiE")>  _
    Function insertAeCApiE(ByVal request As insertAeCApiERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Like generatePM and the other inserts, this returns a task of updateAePPhsPredResponse. All
    ''' six of these operations differ only in request type and Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiE", ReplyAction:="*")>  _
    Function insertAeCApiEAsync(ByVal request As insertAeCApiERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface
