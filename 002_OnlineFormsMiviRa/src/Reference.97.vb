' Declares the client-side WCF service contracts for a set of lookup operations on a remote SOAP
' service. There is one interface per port type, and each holds one operation offered both as a
' blocking call and as a Task-returning call under the same Action. A call passes a request
' wrapper object and gets a response wrapper back, both serialized with XmlSerializer. The
' blocking form also declares a typed SOAP fault whose detail deserializes into the type named
' exception. A proxy or channel factory is built over one interface at a time and finds its
' endpoint through that interface's ConfigurationName, so each port type needs its own endpoint
' entry.
Option Strict On
Option Explicit On



''' <summary>
''' Each port type is its own service contract. A client endpoint finds it only when the
''' endpoint's contract attribute equals ConfigurationName exactly, here
''' "MiviRa.findAeAAssetEByDocumentPortType". Renaming the interface does not change that
''' string. Changing the string without changing the endpoint configuration makes client
''' creation fail at runtime because no endpoint matches.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeAAssetEByDocumentPortType")>  _
Public Interface findAeAAssetEByDocumentPortType
    
    ''' <summary>
    ''' The Action string is sent as the SOAP action exactly as written: the bare operation name
    ''' with no namespace prefix, so the service must route on exactly "findAeAAssetEByDocument".
    ''' ReplyAction "*" lets the client accept a reply whatever action it carries. SupportFaults
    ''' makes XmlSerializer handle fault detail too. A fault whose detail element is named exception
    ''' in the declared services namespace therefore reaches the caller as FaultException(Of
    ''' exception) rather than a plain FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAAssetEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAAssetEByDocument(ByVal request As findAeAAssetEByDocumentRequest) As findAeAAssetEByDocumentResponse
    
    ''' <summary>
    ''' Shares the Action of the blocking method, so both name one operation on the wire and the
    ''' service cannot tell which form the client used. A reply or fault is delivered through the
    ''' returned Task, so the caller has to await or inspect the Task to see a failure.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*")>  _
    Function findAeAAssetEByDocumentAsync(ByVal request As findAeAAssetEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeAAssetEByDocumentResponse)
End Interface

''' <summary>
''' Key-based lookup for the same AeAAssetE prefix as the document lookup above, but declared as a
''' separate contract. A client created over one interface cannot call the other, and each needs its
''' own endpoint whose contract attribute names it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeAAssetEByKeyPortType")>  _
Public Interface findAeAAssetEByKeyPortType
    
    ''' <summary>
    ''' Returns templateAeAAssetEResponse rather than a type named after the operation, so the
    ''' response type cannot be found by following the operation-name pattern that the document
    ''' lookup above uses.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAAssetEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAAssetEByKey(ByVal request As findAeAAssetEByKeyRequest) As templateAeAAssetEResponse
    
    ''' <summary>
    ''' The Task completes with the same template response type as the blocking call, so moving a
    ''' caller between the two forms changes only how the result is awaited, not how it is read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*")>  _
    Function findAeAAssetEByKeyAsync(ByVal request As findAeAAssetEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeAAssetEResponse)
End Interface

''' <summary>
''' The contract Namespace is the WSDL namespace, which differs from the services namespace used for
''' fault detail on the operation below. The two are set independently and each has to match what
''' the service publishes, so making one agree with the other is not a harmless tidy-up.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeAstLeaseInvByDocumentPortType")>  _
Public Interface findAeAstLeaseInvByDocumentPortType
    
    ''' <summary>
    ''' Blocks the calling thread until the reply arrives or the binding's send timeout passes. On
    ''' timeout WCF raises TimeoutException instead of returning a response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAstLeaseInvByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAstLeaseInvByDocument(ByVal request As findAeAstLeaseInvByDocumentRequest) As findAeAstLeaseInvByDocumentResponse
    
    ''' <summary>
    ''' Giving this method a different Action would turn it into a separate operation. That
    ''' operation would lack the XmlSerializer format and fault contract declared on the blocking
    ''' method above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByDocument", ReplyAction:="*")>  _
    Function findAeAstLeaseInvByDocumentAsync(ByVal request As findAeAstLeaseInvByDocumentRequest) As System.Threading.Tasks.Task(Of findAeAstLeaseInvByDocumentResponse)
End Interface

''' <summary>
''' Key-based counterpart to the AeAstLeaseInv document lookup. Each returns its own response type,
''' findAeAstLeaseInvByKeyResponse here and findAeAstLeaseInvByDocumentResponse there, so code
''' handling results from both has two types to deal with.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeAstLeaseInvByKeyPortType")>  _
Public Interface findAeAstLeaseInvByKeyPortType
    
    ''' <summary>
    ''' Unlike the key lookups for AeAAssetE, AeCApiPrjE and AeIDisbE, this one returns a response
    ''' type named after its own operation rather than a template type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAstLeaseInvByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAstLeaseInvByKey(ByVal request As findAeAstLeaseInvByKeyRequest) As findAeAstLeaseInvByKeyResponse
    
    ''' <summary>
    ''' A fault or timeout is carried by the Task. A Try block around only the call itself therefore
    ''' misses it when the Task is awaited somewhere else.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByKey", ReplyAction:="*")>  _
    Function findAeAstLeaseInvByKeyAsync(ByVal request As findAeAstLeaseInvByKeyRequest) As System.Threading.Tasks.Task(Of findAeAstLeaseInvByKeyResponse)
End Interface

''' <summary>
''' A proxy created without an endpoint name needs exactly one endpoint for
''' MiviRa.findAeBFacEByDocumentPortType in configuration. With two such entries the endpoint name
''' has to be passed, because the contract alone no longer picks one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeBFacEByDocumentPortType")>  _
Public Interface findAeBFacEByDocumentPortType
    
    ''' <summary>
    ''' FaultException(Of exception) derives from CommunicationException, so a caller catching both
    ''' must catch the typed fault first. In the other order the typed handler is never reached.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBFacEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBFacEByDocument(ByVal request As findAeBFacEByDocumentRequest) As findAeBFacEByDocumentResponse
    
    ''' <summary>
    ''' Awaiting this Task keeps the caller's thread free while the request is in flight, which
    ''' matters on a thread that must not block, such as a UI handler.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*")>  _
    Function findAeBFacEByDocumentAsync(ByVal request As findAeBFacEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeBFacEByDocumentResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeBLocDByDocumentPortType")>  _
Public Interface findAeBLocDByDocumentPortType
    
    ''' <summary>
    ''' A typed SOAP fault from the service leaves the client channel usable. A transport failure or
    ''' timeout faults the channel, after which it has to be aborted rather than closed, and a new
    ''' client created for further calls.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBLocDByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBLocDByDocument(ByVal request As findAeBLocDByDocumentRequest) As findAeBLocDByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*")>  _
    Function findAeBLocDByDocumentAsync(ByVal request As findAeBLocDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeBLocDByDocumentResponse)
End Interface

''' <summary>
''' The response type for this port type is findRegionDocumentByDocumentResponse, which does not
''' follow the AeBRegE naming of the operation and request. It cannot be found by following that
''' naming.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeBRegEByDocumentPortType")>  _
Public Interface findAeBRegEByDocumentPortType
    
    ''' <summary>
    ''' The request is findAeBRegEByDocumentRequest but the result is
    ''' findRegionDocumentByDocumentResponse. The pairing of the two is fixed by this signature, not
    ''' by their names.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBRegEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBRegEByDocument(ByVal request As findAeBRegEByDocumentRequest) As findRegionDocumentByDocumentResponse
    
    ''' <summary>
    ''' The Task result is the same differently named response type as the blocking call, so both
    ''' signatures must change together if that type is renamed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*")>  _
    Function findAeBRegEByDocumentAsync(ByVal request As findAeBRegEByDocumentRequest) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse)
End Interface

''' <summary>
''' The GeneratedCode attribute marks this contract as produced by the System.ServiceModel tooling.
''' Hand edits here are lost if the service reference is regenerated.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeBZoneCodeByDocumentPortType")>  _
Public Interface findAeBZoneCodeByDocumentPortType
    
    ''' <summary>
    ''' The Action sent is "findAeBZoneCodeByDocument". Renaming the method leaves that header
    ''' unchanged, while editing the Action string changes what the service receives even if the
    ''' method name stays.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBZoneCodeByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBZoneCodeByDocument(ByVal request As findAeBZoneCodeByDocumentRequest) As findAeBZoneCodeByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*")>  _
    Function findAeBZoneCodeByDocumentAsync(ByVal request As findAeBZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of findAeBZoneCodeByDocumentResponse)
End Interface

''' <summary>
''' This contract and the AeCApiConE contract next differ by a single letter in their
''' ConfigurationName strings. A mismatch between an endpoint's contract attribute and the intended
''' one shows up only at runtime, never at compile time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCApiConDByDocumentPortType")>  _
Public Interface findAeCApiConDByDocumentPortType
    
    ''' <summary>
    ''' The request is passed ByVal, which copies only the reference, so the object the caller built
    ''' is the one serialized for the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConDByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiConDByDocument(ByVal request As findAeCApiConDByDocumentRequest) As findAeCApiConDByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*")>  _
    Function findAeCApiConDByDocumentAsync(ByVal request As findAeCApiConDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCApiConDByDocumentResponse)
End Interface

''' <summary>
''' Document-based lookup for AeCApiConE. The key-based lookup for the same prefix follows as its
''' own contract with its own response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCApiConEByDocumentPortType")>  _
Public Interface findAeCApiConEByDocumentPortType
    
    ''' <summary>
    ''' XmlSerializer is used here instead of the DataContractSerializer, so the request and
    ''' response are written from their public members and XML serialization attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiConEByDocument(ByVal request As findAeCApiConEByDocumentRequest) As findAeCApiConEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*")>  _
    Function findAeCApiConEByDocumentAsync(ByVal request As findAeCApiConEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCApiConEByDocumentResponse)
End Interface

''' <summary>
''' Key-based counterpart to the AeCApiConE document lookup, returning findAeCApiConEByKeyResponse
''' rather than the document lookup's response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCApiConEByKeyPortType")>  _
Public Interface findAeCApiConEByKeyPortType
    
    ''' <summary>
    ''' With ReplyAction "*", a reply carrying another operation's action is not rejected on its
    ''' action header alone.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiConEByKey(ByVal request As findAeCApiConEByKeyRequest) As findAeCApiConEByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*")>  _
    Function findAeCApiConEByKeyAsync(ByVal request As findAeCApiConEByKeyRequest) As System.Threading.Tasks.Task(Of findAeCApiConEByKeyResponse)
End Interface

''' <summary>
''' Key lookup for AeCApiPrjE. Like the AeAAssetE and AeIDisbE key lookups, it returns a template
''' response type instead of one named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCApiPrjEByKeyPortType")>  _
Public Interface findAeCApiPrjEByKeyPortType
    
    ''' <summary>
    ''' Name and Namespace in the fault contract describe the detail element, not the .NET type. A
    ''' detail element called exception in the services namespace maps to the exception type, while
    ''' the same element name in another namespace stays an untyped FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiPrjEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiPrjEByKey(ByVal request As findAeCApiPrjEByKeyRequest) As templateAeCApiPrjEResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*")>  _
    Function findAeCApiPrjEByKeyAsync(ByVal request As findAeCApiPrjEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeCApiPrjEResponse)
End Interface

''' <summary>
''' Document lookup for AeCConE; the key lookup for the same prefix is declared next as a separate
''' contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCConEByDocumentPortType")>  _
Public Interface findAeCConEByDocumentPortType
    
    ''' <summary>
    ''' Blocks until findAeCConEByDocumentResponse has been received and deserialized, or until a
    ''' fault, timeout or communication error is raised instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCConEByDocument(ByVal request As findAeCConEByDocumentRequest) As findAeCConEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*")>  _
    Function findAeCConEByDocumentAsync(ByVal request As findAeCConEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCConEByDocumentResponse)
End Interface

''' <summary>
''' Key lookup for AeCConE, returning findAeCConEByKeyResponse. A client built over this interface
''' cannot reach the document lookup above, which needs its own client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCConEByKeyPortType")>  _
Public Interface findAeCConEByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCConEByKey(ByVal request As findAeCConEByKeyRequest) As findAeCConEByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*")>  _
    Function findAeCConEByKeyAsync(ByVal request As findAeCConEByKeyRequest) As System.Threading.Tasks.Task(Of findAeCConEByKeyResponse)
End Interface

''' <summary>
''' Its ConfigurationName, MiviRa.findAeCConInvoiceCByDocumentPortType, is matched as a whole
''' string. An endpoint for the AeCConE contracts never serves it despite the shared prefix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCConInvoiceCByDocumentPortType")>  _
Public Interface findAeCConInvoiceCByDocumentPortType
    
    ''' <summary>
    ''' A typed fault here leaves the channel usable for a retry, unlike a timeout or transport
    ''' error, which leaves it faulted.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConInvoiceCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCConInvoiceCByDocument(ByVal request As findAeCConInvoiceCByDocumentRequest) As findAeCConInvoiceCByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*")>  _
    Function findAeCConInvoiceCByDocumentAsync(ByVal request As findAeCConInvoiceCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCConInvoiceCByDocumentResponse)
End Interface

''' <summary>
''' Contract for the AeCInvD document lookup, bound only by the endpoint whose contract attribute is
''' MiviRa.findAeCInvDByDocumentPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCInvDByDocumentPortType")>  _
Public Interface findAeCInvDByDocumentPortType
    
    ''' <summary>
    ''' A fault whose detail is not an exception element in the services namespace still reaches the
    ''' caller, but as a plain FaultException without the typed detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCInvDByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCInvDByDocument(ByVal request As findAeCInvDByDocumentRequest) As findAeCInvDByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*")>  _
    Function findAeCInvDByDocumentAsync(ByVal request As findAeCInvDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCInvDByDocumentResponse)
End Interface

''' <summary>
''' Contract for the AeCpCompStatusE document lookup. It is separate from the AeCpPrj contracts that
''' follow even though the names are close.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCpCompStatusEByDocumentPortType")>  _
Public Interface findAeCpCompStatusEByDocumentPortType
    
    ''' <summary>
    ''' Blocking form; a caller that cannot wait for the full round trip should use the
    ''' Task-returning method below instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpCompStatusEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpCompStatusEByDocument(ByVal request As findAeCpCompStatusEByDocumentRequest) As findAeCpCompStatusEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*")>  _
    Function findAeCpCompStatusEByDocumentAsync(ByVal request As findAeCpCompStatusEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpCompStatusEByDocumentResponse)
End Interface

''' <summary>
''' First of four contracts sharing the AeCpPrj prefix: Activity, CompAcct, Comp and CompFund. Each
''' needs its own endpoint entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCpPrjActivityByDocumentPortType")>  _
Public Interface findAeCpPrjActivityByDocumentPortType
    
    ''' <summary>
    ''' Sends Action "findAeCpPrjActivityByDocument" and expects
    ''' findAeCpPrjActivityByDocumentResponse back.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjActivityByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjActivityByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjActivityByDocument(ByVal request As findAeCpPrjActivityByDocumentRequest) As findAeCpPrjActivityByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjActivityByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjActivityByDocumentAsync(ByVal request As findAeCpPrjActivityByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjActivityByDocumentResponse)
End Interface

''' <summary>
''' MiviRa.findAeCpPrjCompAcctByDocumentPortType shares the prefix MiviRa.findAeCpPrjComp with the
''' next two contracts. The match is on the whole string, so an endpoint for one never serves
''' another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCpPrjCompAcctByDocumentPortType")>  _
Public Interface findAeCpPrjCompAcctByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompAcctByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjCompAcctByDocument(ByVal request As findAeCpPrjCompAcctByDocumentRequest) As findAeCpPrjCompAcctByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjCompAcctByDocumentAsync(ByVal request As findAeCpPrjCompAcctByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompAcctByDocumentResponse)
End Interface

''' <summary>
''' Its ConfigurationName differs from the CompAcct and CompFund strings only by lacking Acct or
''' Fund. An endpoint entry written for either of those does not bind this interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCpPrjCompByDocumentPortType")>  _
Public Interface findAeCpPrjCompByDocumentPortType
    
    ''' <summary>
    ''' Returns findAeCpPrjCompByDocumentResponse, a different type from the CompAcct and CompFund
    ''' responses despite the similar operation names.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjCompByDocument(ByVal request As findAeCpPrjCompByDocumentRequest) As findAeCpPrjCompByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjCompByDocumentAsync(ByVal request As findAeCpPrjCompByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompByDocumentResponse)
End Interface

''' <summary>
''' Last of the AeCpPrj contracts; it is bound by MiviRa.findAeCpPrjCompFundByDocumentPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeCpPrjCompFundByDocumentPortType")>  _
Public Interface findAeCpPrjCompFundByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompFundByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjCompFundByDocument(ByVal request As findAeCpPrjCompFundByDocumentRequest) As findAeCpPrjCompFundByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjCompFundByDocumentAsync(ByVal request As findAeCpPrjCompFundByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompFundByDocumentResponse)
End Interface

''' <summary>
''' Document lookup for AeHEmpE; the key lookup for the same prefix follows as its own contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeHEmpEByDocumentPortType")>  _
Public Interface findAeHEmpEByDocumentPortType
    
    ''' <summary>
    ''' A timeout here raises TimeoutException and faults the channel, so the same client cannot be
    ''' reused for the next call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeHEmpEByDocument(ByVal request As findAeHEmpEByDocumentRequest) As findAeHEmpEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*")>  _
    Function findAeHEmpEByDocumentAsync(ByVal request As findAeHEmpEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeHEmpEByDocumentResponse)
End Interface

''' <summary>
''' Key lookup for AeHEmpE, returning findAeHEmpEByKeyResponse rather than a template type. Its
''' endpoint entry must name MiviRa.findAeHEmpEByKeyPortType, not the document port type above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeHEmpEByKeyPortType")>  _
Public Interface findAeHEmpEByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeHEmpEByKey(ByVal request As findAeHEmpEByKeyRequest) As findAeHEmpEByKeyResponse
    
    ''' <summary>
    ''' Same Action as the blocking form, so the service receives an identical request whichever
    ''' method the client calls.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*")>  _
    Function findAeHEmpEByKeyAsync(ByVal request As findAeHEmpEByKeyRequest) As System.Threading.Tasks.Task(Of findAeHEmpEByKeyResponse)
End Interface

''' <summary>
''' Document lookup for AeIAqrR, paired with the key lookup next as a separate contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIAqrRByDocumentPortType")>  _
Public Interface findAeIAqrRByDocumentPortType
    
    ''' <summary>
    ''' Catch FaultException(Of exception) before CommunicationException here too, or the typed
    ''' detail is never seen.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIAqrRByDocument(ByVal request As findAeIAqrRByDocumentRequest) As findAeIAqrRByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*")>  _
    Function findAeIAqrRByDocumentAsync(ByVal request As findAeIAqrRByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIAqrRByDocumentResponse)
End Interface

''' <summary>
''' Key lookup for AeIAqrR, with its own response type findAeIAqrRByKeyResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIAqrRByKeyPortType")>  _
Public Interface findAeIAqrRByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIAqrRByKey(ByVal request As findAeIAqrRByKeyRequest) As findAeIAqrRByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*")>  _
    Function findAeIAqrRByKeyAsync(ByVal request As findAeIAqrRByKeyRequest) As System.Threading.Tasks.Task(Of findAeIAqrRByKeyResponse)
End Interface

''' <summary>
''' Key lookup for AeIDisbE. It returns templateAeIDisbEResponse, like the other template-returning
''' key lookups for AeAAssetE and AeCApiPrjE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIDisbEByKeyPortType")>  _
Public Interface findAeIDisbEByKeyPortType
    
    ''' <summary>
    ''' The request type follows the operation name, but the response does not; the template type is
    ''' fixed by this signature.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIDisbEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIDisbEByKey(ByVal request As findAeIDisbEByKeyRequest) As templateAeIDisbEResponse
    
    ''' <summary>
    ''' The Task completes with templateAeIDisbEResponse, the same type as the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*")>  _
    Function findAeIDisbEByKeyAsync(ByVal request As findAeIDisbEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeIDisbEResponse)
End Interface

''' <summary>
''' Contract for the AeIExtE document lookup, bound by MiviRa.findAeIExtEByDocumentPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIExtEByDocumentPortType")>  _
Public Interface findAeIExtEByDocumentPortType
    
    ''' <summary>
    ''' Uses XmlSerializer with fault support, so both the response and any typed fault detail are
    ''' read by XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIExtEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIExtEByDocument(ByVal request As findAeIExtEByDocumentRequest) As findAeIExtEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*")>  _
    Function findAeIExtEByDocumentAsync(ByVal request As findAeIExtEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIExtEByDocumentResponse)
End Interface

''' <summary>
''' Contract for the AeILocE document lookup, bound by MiviRa.findAeILocEByDocumentPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeILocEByDocumentPortType")>  _
Public Interface findAeILocEByDocumentPortType
    
    ''' <summary>
    ''' Sends Action "findAeILocEByDocument" and accepts any reply action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeILocEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeILocEByDocument(ByVal request As findAeILocEByDocumentRequest) As findAeILocEByDocumentResponse
    
    ''' <summary>
    ''' The Task must be awaited or inspected to observe a fault, since nothing is thrown at the
    ''' point of the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*")>  _
    Function findAeILocEByDocumentAsync(ByVal request As findAeILocEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeILocEByDocumentResponse)
End Interface
