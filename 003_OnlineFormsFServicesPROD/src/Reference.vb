' Declares client-side WCF service contracts for a remote SOAP service, one interface per lookup,
' each with a blocking method and a Task-returning method that share one SOAP action. A caller
' builds a proxy or ChannelFactory on an interface and passes a request wrapper. WCF serializes it
' with XmlSerializer, sends it under the literal action string, and reads the reply into the named
' response type. A fault with the declared detail reaches the caller as FaultException(Of
' exception). The interfaces share no state and need no call order.
Option Strict On
Option Explicit On



''' <summary>
''' GeneratedCodeAttribute marks these contracts as tool output, so regenerating the service
''' reference rewrites this file and discards hand edits. ConfigurationName must equal the contract
''' attribute of an endpoint in the client configuration, or creating a client from configuration
''' finds no endpoint for this interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeAAssetEByDocumentPortType")>  _
Public Interface findAeAAssetEByDocumentPortType
    
    ''' <summary>
    ''' Action is given literally, so the SOAP Action header is exactly findAeAAssetEByDocument.
    ''' Without it, WCF would default to the contract namespace followed by
    ''' /findAeAAssetEByDocumentPortType/findAeAAssetEByDocument, which is a different header
    ''' string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAAssetEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAAssetEByDocument(ByVal request As findAeAAssetEByDocumentRequest) As findAeAAssetEByDocumentResponse
    
    ''' <summary>
    ''' WCF strips the Async suffix, so this method maps to operation findAeAAssetEByDocument, and
    ''' the shared Action pairs it with the synchronous method as one operation. Awaiting the Task
    ''' avoids blocking the calling thread during the round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*")>  _
    Function findAeAAssetEByDocumentAsync(ByVal request As findAeAAssetEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeAAssetEByDocumentResponse)
End Interface

''' <summary>
''' Only the interface name, ConfigurationName and operation differ from the other port types here.
''' Each interface is its own contract, so each lookup needs its own endpoint entry when clients are
''' built from configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeAAssetEByKeyPortType")>  _
Public Interface findAeAAssetEByKeyPortType
    
    ''' <summary>
    ''' Returns templateAeAAssetEResponse rather than a type named after the operation. Code
    ''' consuming this lookup must use that name, and both the sync and async methods must change
    ''' together if it changes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAAssetEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAAssetEByKey(ByVal request As findAeAAssetEByKeyRequest) As templateAeAAssetEResponse
    
    ''' <summary>
    ''' ReplyAction "*" declares no fixed reply action, so the reply is not matched against a
    ''' specific action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*")>  _
    Function findAeAAssetEByKeyAsync(ByVal request As findAeAAssetEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeAAssetEResponse)
End Interface

''' <summary>
''' With no Name parameter on ServiceContractAttribute, the interface name is the contract name.
''' Renaming the interface therefore changes the contract name WCF reports, even though
''' ConfigurationName stays fixed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeAstLeaseInvByDocumentPortType")>  _
Public Interface findAeAstLeaseInvByDocumentPortType
    
    ''' <summary>
    ''' XmlSerializerFormat switches this operation from DataContractSerializer to XmlSerializer.
    ''' The request and response types are then mapped by XmlSerializer element and attribute rules
    ''' rather than data-contract rules.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAstLeaseInvByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAstLeaseInvByDocument(ByVal request As findAeAstLeaseInvByDocumentRequest) As findAeAstLeaseInvByDocumentResponse
    
    ''' <summary>
    ''' Both methods take the same request type, so one populated request object can be sent either
    ''' blocking or awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByDocument", ReplyAction:="*")>  _
    Function findAeAstLeaseInvByDocumentAsync(ByVal request As findAeAstLeaseInvByDocumentRequest) As System.Threading.Tasks.Task(Of findAeAstLeaseInvByDocumentResponse)
End Interface

''' <summary>
''' The contract namespace and the fault Namespace are different strings. A fault detail must carry
''' the fault namespace, not the contract one, to be recognised.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeAstLeaseInvByKeyPortType")>  _
Public Interface findAeAstLeaseInvByKeyPortType
    
    ''' <summary>
    ''' SupportFaults:=true makes XmlSerializer also read the fault detail. Without it, the
    ''' exception detail would go through DataContractSerializer while the body used XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeAstLeaseInvByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAstLeaseInvByKey(ByVal request As findAeAstLeaseInvByKeyRequest) As findAeAstLeaseInvByKeyResponse
    
    ''' <summary>
    ''' Errors from the awaited call are stored on the returned Task and rethrown at the await, not
    ''' when this method is called.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAstLeaseInvByKey", ReplyAction:="*")>  _
    Function findAeAstLeaseInvByKeyAsync(ByVal request As findAeAstLeaseInvByKeyRequest) As System.Threading.Tasks.Task(Of findAeAstLeaseInvByKeyResponse)
End Interface

''' <summary>
''' Like its neighbours, this contract holds a single operation. A client channel created for it can
''' call only findAeBFacEByDocument.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeBFacEByDocumentPortType")>  _
Public Interface findAeBFacEByDocumentPortType
    
    ''' <summary>
    ''' FaultContract Name and Namespace identify the detail element the client deserializes as
    ''' exception. A fault whose detail has another name or namespace arrives as a plain
    ''' FaultException instead of FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBFacEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBFacEByDocument(ByVal request As findAeBFacEByDocumentRequest) As findAeBFacEByDocumentResponse
    
    ''' <summary>
    ''' The async form carries no serializer or fault attribute of its own. It relies on being
    ''' paired with the synchronous method through the identical Action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*")>  _
    Function findAeBFacEByDocumentAsync(ByVal request As findAeBFacEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeBFacEByDocumentResponse)
End Interface

''' <summary>
''' The interface name ends in PortType, matching the value after the dot in ConfigurationName. Keep
''' both in step if either is regenerated.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeBLocDByDocumentPortType")>  _
Public Interface findAeBLocDByDocumentPortType
    
    ''' <summary>
    ''' The synchronous call blocks until the reply arrives or the binding's send timeout expires. A
    ''' timeout surfaces as TimeoutException, and transport failures as CommunicationException, not
    ''' as the declared fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBLocDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBLocDByDocument(ByVal request As findAeBLocDByDocumentRequest) As findAeBLocDByDocumentResponse
    
    ''' <summary>
    ''' Awaiting this Task on a UI thread resumes on that thread by default after the reply is
    ''' deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*")>  _
    Function findAeBLocDByDocumentAsync(ByVal request As findAeBLocDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeBLocDByDocumentResponse)
End Interface

''' <summary>
''' Response and request type names do not share a stem for this contract, which matters when
''' searching for the types it uses.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeBRegEByDocumentPortType")>  _
Public Interface findAeBRegEByDocumentPortType
    
    ''' <summary>
    ''' Returns findRegionDocumentByDocumentResponse, not a findAeBRegEByDocument-named type. Any
    ''' change to that response type affects this operation's sync and async methods alike.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBRegEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBRegEByDocument(ByVal request As findAeBRegEByDocumentRequest) As findRegionDocumentByDocumentResponse
    
    ''' <summary>
    ''' The Task result type must stay identical to the synchronous return type. WCF rejects a
    ''' sync/async pair whose message types disagree.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*")>  _
    Function findAeBRegEByDocumentAsync(ByVal request As findAeBRegEByDocumentRequest) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse)
End Interface

''' <summary>
''' The Namespace parameter qualifies the contract in the WSDL and in the XML it generates, so it
''' must match the service's published namespace exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeBZoneCodeByDocumentPortType")>  _
Public Interface findAeBZoneCodeByDocumentPortType
    
    ''' <summary>
    ''' Action and the FaultContract Action are the same literal string, findAeBZoneCodeByDocument.
    ''' Both must change together if the service renames the operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeBZoneCodeByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBZoneCodeByDocument(ByVal request As findAeBZoneCodeByDocumentRequest) As findAeBZoneCodeByDocumentResponse
    
    ''' <summary>
    ''' The request object is serialized when the call is made. Mutating it after the Task is
    ''' returned does not reliably change what is sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*")>  _
    Function findAeBZoneCodeByDocumentAsync(ByVal request As findAeBZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of findAeBZoneCodeByDocumentResponse)
End Interface

''' <summary>
''' This contract and the next differ only by D versus E in the name. They are separate contracts
''' with separate endpoints and response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCApiConDByDocumentPortType")>  _
Public Interface findAeCApiConDByDocumentPortType
    
    ''' <summary>
    ''' A declared fault does not fault the channel, so the same client can keep calling after
    ''' catching FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiConDByDocument(ByVal request As findAeCApiConDByDocumentRequest) As findAeCApiConDByDocumentResponse
    
    ''' <summary>
    ''' Like every async method here, this one omits XmlSerializerFormat and FaultContract; the
    ''' synchronous twin's attributes describe the operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*")>  _
    Function findAeCApiConDByDocumentAsync(ByVal request As findAeCApiConDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCApiConDByDocumentResponse)
End Interface

''' <summary>
''' The endpoint configured for this contract is looked up by its ConfigurationName. The
''' assembly-qualified interface name is not used for that lookup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCApiConEByDocumentPortType")>  _
Public Interface findAeCApiConEByDocumentPortType
    
    ''' <summary>
    ''' XmlSerializer builds its serializer for the request and response types the first time the
    ''' contract is used, so the first call can be slower than later ones.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiConEByDocument(ByVal request As findAeCApiConEByDocumentRequest) As findAeCApiConEByDocumentResponse
    
    ''' <summary>
    ''' Task-based operation for findAeCApiConEByDocument, derived by dropping the Async suffix from
    ''' the method name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*")>  _
    Function findAeCApiConEByDocumentAsync(ByVal request As findAeCApiConEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCApiConEByDocumentResponse)
End Interface

''' <summary>
''' The ByKey contract for the same name stem is separate from the ByDocument one above and uses its
''' own request and response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCApiConEByKeyPortType")>  _
Public Interface findAeCApiConEByKeyPortType
    
    ''' <summary>
    ''' Returns findAeCApiConEByKeyResponse. Its ByDocument counterpart returns a different type, so
    ''' results of the two lookups are not interchangeable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiConEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiConEByKey(ByVal request As findAeCApiConEByKeyRequest) As findAeCApiConEByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*")>  _
    Function findAeCApiConEByKeyAsync(ByVal request As findAeCApiConEByKeyRequest) As System.Threading.Tasks.Task(Of findAeCApiConEByKeyResponse)
End Interface

''' <summary>
''' Shares the contract layout of the others, but its response type is one of those named with a
''' template prefix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCApiPrjEByKeyPortType")>  _
Public Interface findAeCApiPrjEByKeyPortType
    
    ''' <summary>
    ''' Returns templateAeCApiPrjEResponse rather than an operation-named type. Callers must look
    ''' for that name when reading results.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCApiPrjEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiPrjEByKey(ByVal request As findAeCApiPrjEByKeyRequest) As templateAeCApiPrjEResponse
    
    ''' <summary>
    ''' Must return Task(Of templateAeCApiPrjEResponse) to stay paired with the synchronous method
    ''' above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*")>  _
    Function findAeCApiPrjEByKeyAsync(ByVal request As findAeCApiPrjEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeCApiPrjEResponse)
End Interface

''' <summary>
''' Each contract carries its own copy of the attribute set, so a change to fault handling must be
''' repeated per interface, not made once.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCConEByDocumentPortType")>  _
Public Interface findAeCConEByDocumentPortType
    
    ''' <summary>
    ''' Literal action worked through: a call sends Action findAeCConEByDocument, and a fault tagged
    ''' for the same action with an exception detail is raised as FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCConEByDocument(ByVal request As findAeCConEByDocumentRequest) As findAeCConEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*")>  _
    Function findAeCConEByDocumentAsync(ByVal request As findAeCConEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCConEByDocumentResponse)
End Interface

''' <summary>
''' ConfigurationName FServicesPROD.findAeCConEByKeyPortType is the exact string an endpoint's
''' contract attribute must contain.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCConEByKeyPortType")>  _
Public Interface findAeCConEByKeyPortType
    
    ''' <summary>
    ''' If the reply body does not match what XmlSerializer expects for findAeCConEByKeyResponse,
    ''' missing elements are left at default values instead of raising an error.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCConEByKey(ByVal request As findAeCConEByKeyRequest) As findAeCConEByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*")>  _
    Function findAeCConEByKeyAsync(ByVal request As findAeCConEByKeyRequest) As System.Threading.Tasks.Task(Of findAeCConEByKeyResponse)
End Interface

''' <summary>
''' One of the longer contract names; the interface, ConfigurationName and Action must all keep the
''' same stem for configuration and routing to line up.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCConInvoiceCByDocumentPortType")>  _
Public Interface findAeCConInvoiceCByDocumentPortType
    
    ''' <summary>
    ''' Request and response wrappers are XmlSerializer-mapped, so their public members define the
    ''' message shape.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCConInvoiceCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCConInvoiceCByDocument(ByVal request As findAeCConInvoiceCByDocumentRequest) As findAeCConInvoiceCByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*")>  _
    Function findAeCConInvoiceCByDocumentAsync(ByVal request As findAeCConInvoiceCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCConInvoiceCByDocumentResponse)
End Interface

''' <summary>
''' Declared in the same contract namespace as every other interface here, so the namespace cannot
''' tell these lookups apart; only the Action can.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCInvDByDocumentPortType")>  _
Public Interface findAeCInvDByDocumentPortType
    
    ''' <summary>
    ''' ReplyAction "*" applies to this operation as to the rest, so the reply's action header is
    ''' not checked against a fixed value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCInvDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCInvDByDocument(ByVal request As findAeCInvDByDocumentRequest) As findAeCInvDByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*")>  _
    Function findAeCInvDByDocumentAsync(ByVal request As findAeCInvDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCInvDByDocumentResponse)
End Interface

''' <summary>
''' Operation names beginning with AeCp form a group of five contracts that follow this identical
''' layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpCompStatusEByDocumentPortType")>  _
Public Interface findAeCpCompStatusEByDocumentPortType
    
    ''' <summary>
    ''' The synchronous call ties up the calling thread for the whole network round trip, so prefer
    ''' the Async form on request-handling threads.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpCompStatusEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpCompStatusEByDocument(ByVal request As findAeCpCompStatusEByDocumentRequest) As findAeCpCompStatusEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*")>  _
    Function findAeCpCompStatusEByDocumentAsync(ByVal request As findAeCpCompStatusEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpCompStatusEByDocumentResponse)
End Interface

''' <summary>
''' Separate contract for findAeCpPrjActivityByDocument. It needs its own channel even when several
''' AeCp lookups go to the same service address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpPrjActivityByDocumentPortType")>  _
Public Interface findAeCpPrjActivityByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjActivityByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjActivityByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjActivityByDocument(ByVal request As findAeCpPrjActivityByDocumentRequest) As findAeCpPrjActivityByDocumentResponse
    
    ''' <summary>
    ''' Paired with findAeCpPrjActivityByDocument by the shared Action; renaming only one of the two
    ''' methods would split them into mismatched operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjActivityByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjActivityByDocumentAsync(ByVal request As findAeCpPrjActivityByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjActivityByDocumentResponse)
End Interface

''' <summary>
''' Returns its own response type, findAeCpPrjCompAcctByDocumentResponse, distinct from the other
''' AeCp lookups.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpPrjCompAcctByDocumentPortType")>  _
Public Interface findAeCpPrjCompAcctByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompAcctByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjCompAcctByDocument(ByVal request As findAeCpPrjCompAcctByDocumentRequest) As findAeCpPrjCompAcctByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjCompAcctByDocumentAsync(ByVal request As findAeCpPrjCompAcctByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompAcctByDocumentResponse)
End Interface

''' <summary>
''' Like the rest, the contract has no callback or session settings, so each call is an independent
''' request and reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpPrjCompByDocumentPortType")>  _
Public Interface findAeCpPrjCompByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjCompByDocument(ByVal request As findAeCpPrjCompByDocumentRequest) As findAeCpPrjCompByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjCompByDocumentAsync(ByVal request As findAeCpPrjCompByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompByDocumentResponse)
End Interface

''' <summary>
''' FaultContract binds the exception type; removing it leaves service faults as untyped
''' FaultException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeCpPrjCompFundByDocumentPortType")>  _
Public Interface findAeCpPrjCompFundByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompFundByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjCompFundByDocument(ByVal request As findAeCpPrjCompFundByDocumentRequest) As findAeCpPrjCompFundByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjCompFundByDocumentAsync(ByVal request As findAeCpPrjCompFundByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCpPrjCompFundByDocumentResponse)
End Interface

''' <summary>
''' The ByDocument and ByKey contracts for AeHEmpE are declared back to back and follow the same
''' pattern as the AeCApiConE pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeHEmpEByDocumentPortType")>  _
Public Interface findAeHEmpEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeHEmpEByDocument(ByVal request As findAeHEmpEByDocumentRequest) As findAeHEmpEByDocumentResponse
    
    ''' <summary>
    ''' The Task is completed with the deserialized findAeHEmpEByDocumentResponse once the reply
    ''' arrives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*")>  _
    Function findAeHEmpEByDocumentAsync(ByVal request As findAeHEmpEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeHEmpEByDocumentResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeHEmpEByKeyPortType")>  _
Public Interface findAeHEmpEByKeyPortType
    
    ''' <summary>
    ''' Both this contract and its ByDocument partner must have matching endpoints configured if a
    ''' caller uses both lookups.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeHEmpEByKey(ByVal request As findAeHEmpEByKeyRequest) As findAeHEmpEByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*")>  _
    Function findAeHEmpEByKeyAsync(ByVal request As findAeHEmpEByKeyRequest) As System.Threading.Tasks.Task(Of findAeHEmpEByKeyResponse)
End Interface

''' <summary>
''' Another ByDocument and ByKey pair, for AeIAqrR. Each half has its own request and response types
''' and its own endpoint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIAqrRByDocumentPortType")>  _
Public Interface findAeIAqrRByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIAqrRByDocument(ByVal request As findAeIAqrRByDocumentRequest) As findAeIAqrRByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*")>  _
    Function findAeIAqrRByDocumentAsync(ByVal request As findAeIAqrRByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIAqrRByDocumentResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIAqrRByKeyPortType")>  _
Public Interface findAeIAqrRByKeyPortType
    
    ''' <summary>
    ''' Sends Action findAeIAqrRByKey and expects findAeIAqrRByKeyResponse in the reply body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIAqrRByKey(ByVal request As findAeIAqrRByKeyRequest) As findAeIAqrRByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*")>  _
    Function findAeIAqrRByKeyAsync(ByVal request As findAeIAqrRByKeyRequest) As System.Threading.Tasks.Task(Of findAeIAqrRByKeyResponse)
End Interface

''' <summary>
''' Only a ByKey contract exists here for AeIDisbE, and it returns a template-named response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIDisbEByKeyPortType")>  _
Public Interface findAeIDisbEByKeyPortType
    
    ''' <summary>
    ''' Returns templateAeIDisbEResponse. Like the other template-prefixed results, its name does
    ''' not follow the operation-name pattern.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIDisbEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIDisbEByKey(ByVal request As findAeIDisbEByKeyRequest) As templateAeIDisbEResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*")>  _
    Function findAeIDisbEByKeyAsync(ByVal request As findAeIDisbEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeIDisbEResponse)
End Interface

''' <summary>
''' Declared exactly like its neighbours; a caller selects this lookup only by choosing this
''' interface and its configured endpoint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIExtEByDocumentPortType")>  _
Public Interface findAeIExtEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIExtEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIExtEByDocument(ByVal request As findAeIExtEByDocumentRequest) As findAeIExtEByDocumentResponse
    
    ''' <summary>
    ''' Maps to operation findAeIExtEByDocument once WCF drops the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*")>  _
    Function findAeIExtEByDocumentAsync(ByVal request As findAeIExtEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIExtEByDocumentResponse)
End Interface

''' <summary>
''' Last contract in the file; it follows the same attribute layout as every interface above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeILocEByDocumentPortType")>  _
Public Interface findAeILocEByDocumentPortType
    
    ''' <summary>
    ''' A FaultException(Of exception) raised here exposes the deserialized detail through its
    ''' Detail property.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeILocEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeILocEByDocument(ByVal request As findAeILocEByDocumentRequest) As findAeILocEByDocumentResponse
    
    ''' <summary>
    ''' Awaiting this Task rethrows any fault or communication error from findAeILocEByDocument at
    ''' the await point.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*")>  _
    Function findAeILocEByDocumentAsync(ByVal request As findAeILocEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeILocEByDocumentResponse)
End Interface
