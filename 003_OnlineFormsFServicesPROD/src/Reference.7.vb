' Declares client-side WCF service contracts for a set of SOAP update operations, with one
' interface per operation. Each interface pairs a blocking method with a Task-returning Async
' method that has the same Action, and WCF merges the two into one operation, so a proxy built on
' the interface can call either. Each operation takes its own request message type, but all of
' them return updateAePPhsPredResponse, so a change to that type affects every contract here.
' Option Strict Off allows late binding and implicit narrowing in this file, while Option Explicit
' On still requires declared variables.
Option Strict Off
Option Explicit On



''' <summary>
''' ConfigurationName is the contract name that an endpoint element in the application configuration
''' must name for this interface. Renaming either side stops the endpoint from being found when a
''' client is built from configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeLShpEPortType")>  _
Public Interface updateAeLShpEPortType
    
    ''' <summary>
    ''' Action is sent as the SOAP action header and must match what the service dispatches on.
    ''' ReplyAction "*" lets the client accept a reply carrying any action. XmlSerializerFormat
    ''' makes WCF use XmlSerializer instead of DataContractSerializer for the request and response
    ''' types, and SupportFaults extends that to fault details.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeLShpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeLShpE(ByVal request As updateAeLShpERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The shared Action and the Async suffix let WCF treat this method and updateAeLShpE as one
    ''' operation. Awaiting the Task yields the response, or rethrows whatever exception the call
    ''' ended with.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*")>  _
    Function updateAeLShpEAsync(ByVal request As updateAeLShpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract has the same shape as the previous one under the updateAeMoE action. Only the
''' request type differs, and the reply still deserializes into the shared response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeMoEPortType")>  _
Public Interface updateAeMoEPortType
    
    ''' <summary>
    ''' A fault whose detail element is named exception in the fault namespace reaches the caller as
    ''' FaultException(Of exception), with the deserialized object in Detail. A fault without such a
    ''' detail arrives as a plain FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeMoE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeMoE(ByVal request As updateAeMoERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task-based form does not block the calling thread while waiting for the reply. The
    ''' returned Task faults instead of the call throwing directly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*")>  _
    Function updateAeMoEAsync(ByVal request As updateAeMoERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' updateAePPhsPredResponse, the return type used by every contract here, is named after this
''' operation. Check every contract before changing its members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePPhsPredPortType")>  _
Public Interface updateAePPhsPredPortType
    
    ''' <summary>
    ''' The fault namespace is separate from the contract namespace on the interface. Both must
    ''' match what the service emits, or fault details fail to deserialize into the exception type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePPhsPred", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePPhsPred(ByVal request As updateAePPhsPredRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Both methods of this pair return the same response type, so callers can switch between them
    ''' without changing how they read the result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*")>  _
    Function updateAePPhsPredAsync(ByVal request As updateAePPhsPredRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The interface type is what ChannelFactory(Of T) or ClientBase(Of T) is parameterized with. The
''' resulting channel exposes exactly these two methods.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePProEPortType")>  _
Public Interface updateAePProEPortType
    
    ''' <summary>
    ''' The request object is serialized as the message body. Its type, not a list of parameters,
    ''' defines what is sent for this operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePProE(ByVal request As updateAePProERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' When awaiting this Task, the same fault and timeout exceptions as the synchronous call
    ''' surface through the awaited Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*")>  _
    Function updateAePProEAsync(ByVal request As updateAePProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The service contract namespace qualifies the message elements. It must stay identical to the one
''' the service publishes, or the service will not recognize the request body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePReqENotesPortType")>  _
Public Interface updateAePReqENotesPortType
    
    ''' <summary>
    ''' The synchronous call blocks until a reply arrives or the binding's send timeout elapses. The
    ''' timeout case surfaces as a TimeoutException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePReqENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePReqENotes(ByVal request As updateAePReqENotesRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This Async variant carries no fault or serializer attributes of its own. WCF describes the
    ''' merged operation from its synchronous twin.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*")>  _
    Function updateAePReqENotesAsync(ByVal request As updateAePReqENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' ConfigurationName carries the same configuration prefix as the other contracts, so each endpoint
''' entry names exactly one of these interfaces.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePReqEPortType")>  _
Public Interface updateAePReqEPortType
    
    ''' <summary>
    ''' The fault Action repeats the operation Action. Faults sent back for this operation are
    ''' matched to the declared exception detail under that action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePReqE(ByVal request As updateAePReqERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Action string here must stay equal to the synchronous method's Action. If the two
    ''' differ, WCF no longer treats them as one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*")>  _
    Function updateAePReqEAsync(ByVal request As updateAePReqERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract follows the same request/response pattern, with updateAePWkaERequest as the
''' outgoing body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePWkaEPortType")>  _
Public Interface updateAePWkaEPortType
    
    ''' <summary>
    ''' Changing the Action here without the service changing too results in a fault reporting that
    ''' no handler matches the action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePWkaE(ByVal request As updateAePWkaERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task completes once the reply has been received and deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*")>  _
    Function updateAePWkaEAsync(ByVal request As updateAePWkaERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' updateAePlanProE and updateAePProE are separate contracts with distinct actions and request
''' types, even though both return the shared response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAePlanProEPortType")>  _
Public Interface updateAePlanProEPortType
    
    ''' <summary>
    ''' Request types are serialized with XmlSerializer, so they need public read/write members and
    ''' a parameterless constructor for their data to be sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePlanProE(ByVal request As updateAePlanProERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*")>  _
    Function updateAePlanProEAsync(ByVal request As updateAePlanProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Each contract maps to a single action, so a client needs one channel per interface to reach
''' several of these operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSAdjEPortType")>  _
Public Interface updateAeSAdjEPortType
    
    ''' <summary>
    ''' A successful reply and a declared fault are exclusive outcomes. When the fault occurs, the
    ''' caller gets an exception instead of a response object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSAdjE(ByVal request As updateAeSAdjERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*")>  _
    Function updateAeSAdjEAsync(ByVal request As updateAeSAdjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' updateAeSBldCUdf follows the same pattern, with its own request type and action string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSBldCUdfPortType")>  _
Public Interface updateAeSBldCUdfPortType
    
    ''' <summary>
    ''' If the service returns a fault whose detail does not deserialize as the exception type, the
    ''' caller cannot read that detail through FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSBldCUdf", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSBldCUdf(ByVal request As updateAeSBldCUdfRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*")>  _
    Function updateAeSBldCUdfAsync(ByVal request As updateAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract exposes one operation, updateAeSCtrE, in blocking and Task-based forms.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSCtrEPortType")>  _
Public Interface updateAeSCtrEPortType
    
    ''' <summary>
    ''' A communication failure before any reply, such as a closed channel, surfaces as a
    ''' CommunicationException rather than a fault exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSCtrE(ByVal request As updateAeSCtrERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*")>  _
    Function updateAeSCtrEAsync(ByVal request As updateAeSCtrERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' updateAeSFndApi and updateAeSFndC are separate contracts with separate actions, and each is
''' configured independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSFndApiPortType")>  _
Public Interface updateAeSFndApiPortType
    
    ''' <summary>
    ''' The operation name and the Action are the same string, which keeps the WSDL operation and
    ''' the SOAP action aligned.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSFndApi", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSFndApi(ByVal request As updateAeSFndApiRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*")>  _
    Function updateAeSFndApiAsync(ByVal request As updateAeSFndApiRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract follows the same shape for the updateAeSFndC action and its request type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSFndCPortType")>  _
Public Interface updateAeSFndCPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSFndC", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSFndC(ByVal request As updateAeSFndCRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*")>  _
    Function updateAeSFndCAsync(ByVal request As updateAeSFndCRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract exposes the updateAeSOciE operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSOciEPortType")>  _
Public Interface updateAeSOciEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSOciE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSOciE(ByVal request As updateAeSOciERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*")>  _
    Function updateAeSOciEAsync(ByVal request As updateAeSOciERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract follows the same pairing for updateAeSUsrD, and every call ends in the shared
''' response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeSUsrDPortType")>  _
Public Interface updateAeSUsrDPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSUsrD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSUsrD(ByVal request As updateAeSUsrDRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*")>  _
    Function updateAeSUsrDAsync(ByVal request As updateAeSUsrDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract has the longest action name in the file, but its structure is the same as the
''' others, with one request type and the shared response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeUtlCommMeterInvPortType")>  _
Public Interface updateAeUtlCommMeterInvPortType
    
    ''' <summary>
    ''' As with the other operations, the exception detail type is shared across all contracts, so
    ''' its shape must fit every operation's faults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeUtlCommMeterInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeUtlCommMeterInv(ByVal request As updateAeUtlCommMeterInvRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*")>  _
    Function updateAeUtlCommMeterInvAsync(ByVal request As updateAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the last contract, for updateAeXSubE. It has the same configuration, serializer and
''' fault rules as the contracts above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeXSubEPortType")>  _
Public Interface updateAeXSubEPortType
    
    ''' <summary>
    ''' The request type updateAeXSubERequest is used only by this operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeXSubE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeXSubE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeXSubE(ByVal request As updateAeXSubERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Async form issues the same updateAeXSubE action. Only the calling style differs, not the
    ''' message on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeXSubE", ReplyAction:="*")>  _
    Function updateAeXSubEAsync(ByVal request As updateAeXSubERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface
