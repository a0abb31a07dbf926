' Declares client-side WCF service contracts for a SOAP service. Each interface describes one
' remote operation twice, as a blocking call and as a Task-returning call, and both share the same
' SOAP Action. A ChannelFactory or proxy built over an interface finds its endpoint settings
' through the contract's ConfigurationName, so each of those strings must match a contract entry
' in the client configuration. Request and response bodies are handled by XmlSerializer, and a
' SOAP fault with an `exception` detail reaches the caller as a typed FaultException. Every update
' operation returns the same response type, so changing that type changes the reply of all of them
' at once.
Option Strict On
Option Explicit On



''' <summary>
''' ConfigurationName is the exact string that a client endpoint's contract setting must carry. If a
''' ChannelFactory or proxy is created from a named endpoint whose contract names something else,
''' creation fails with an InvalidOperationException because WCF finds no endpoint for this
''' contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAePReqENotesAePReqEPortType")>  _
Public Interface templateAePReqENotesAePReqEPortType
    
    ''' <summary>
    ''' Action is given explicitly, so it does not take the default form of namespace, contract name
    ''' and operation name joined together. The bare operation name is sent as the SOAP action, and
    ''' the service dispatches on that exact text.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqENotesAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAePReqENotesAePReqE(ByVal request As templateAePReqENotesAePReqERequest) As templateAePReqENotesAePReqEResponse
    
    ''' <summary>
    ''' WCF pairs this method with templateAePReqENotesAePReqE through the Async suffix and the
    ''' identical Action, and describes both as one operation. Renaming only one of the two leaves
    ''' two operations with the same Action in one contract, which WCF rejects when it loads the
    ''' contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*")>  _
    Function templateAePReqENotesAePReqEAsync(ByVal request As templateAePReqENotesAePReqERequest) As System.Threading.Tasks.Task(Of templateAePReqENotesAePReqEResponse)
End Interface

''' <summary>
''' Each interface here holds a single operation, so a caller that needs several of them creates one
''' channel per interface, each resolved from its own endpoint entry by its ConfigurationName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAePReqEPortType")>  _
Public Interface templateAePReqEPortType
    
    ''' <summary>
    ''' ReplyAction "*" gives the reply no fixed expected action. The reply is tied to this call by
    ''' the request-reply exchange, not by its action header, and its body is read as
    ''' templateAePReqEResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAePReqE(ByVal request As templateAePReqERequest) As templateAePReqEResponse
    
    ''' <summary>
    ''' The returned Task takes no CancellationToken. A pending call can only be given up by
    ''' aborting its channel or by waiting for the binding's send timeout, which faults the Task
    ''' with a TimeoutException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*")>  _
    Function templateAePReqEAsync(ByVal request As templateAePReqERequest) As System.Threading.Tasks.Task(Of templateAePReqEResponse)
End Interface

''' <summary>
''' A channel created over this contract has to be closed when done. After a transport error it
''' enters the Faulted state and can only be aborted, while a declared SOAP fault normally leaves it
''' open for more calls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAePWkaEPortType")>  _
Public Interface templateAePWkaEPortType
    
    ''' <summary>
    ''' Setting SupportFaults to true makes the `exception` fault detail go through XmlSerializer as
    ''' well, the same serializer used for the request and response bodies. Without it, the detail
    ''' XML would be read by DataContractSerializer under different rules.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAePWkaE(ByVal request As templateAePWkaERequest) As templateAePWkaEResponse
    
    ''' <summary>
    ''' Awaiting this Task either yields templateAePWkaEResponse or rethrows what the call raised.
    ''' That is FaultException(Of exception) for a declared fault, or CommunicationException or
    ''' TimeoutException for transport trouble, so callers need the same handlers as for the
    ''' blocking form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*")>  _
    Function templateAePWkaEAsync(ByVal request As templateAePWkaERequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
End Interface

''' <summary>
''' For example, an endpoint entry whose contract reads exactly
''' "FServicesPROD.templateAePlanProEPortType" lets New ChannelFactory(Of
''' templateAePlanProEPortType)(endpointName) take its address and binding from configuration. Any
''' difference in spelling breaks that lookup when the factory is created.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAePlanProEPortType")>  _
Public Interface templateAePlanProEPortType
    
    ''' <summary>
    ''' The FaultContract's Name "exception" and its namespace together form the qualified name of
    ''' the expected detail element. A fault whose detail has another name or namespace is not
    ''' mapped to FaultException(Of exception) and reaches the caller as a plain FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAePlanProE(ByVal request As templateAePlanProERequest) As templateAePlanProEResponse
    
    ''' <summary>
    ''' This shares one operation description with templateAePlanProE. Both forms send the same
    ''' templateAePlanProERequest body under the same Action, so the service sees no difference
    ''' between them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*")>  _
    Function templateAePlanProEAsync(ByVal request As templateAePlanProERequest) As System.Threading.Tasks.Task(Of templateAePlanProEResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeSAdjEPortType")>  _
Public Interface templateAeSAdjEPortType
    
    ''' <summary>
    ''' A declared fault from this call arrives as FaultException(Of exception), and its Detail
    ''' property holds the `exception` object deserialized from the fault detail element.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeSAdjE(ByVal request As templateAeSAdjERequest) As templateAeSAdjEResponse
    
    ''' <summary>
    ''' The blocking form holds the calling thread until the reply arrives or the send timeout
    ''' expires. This form hands back a Task at once, which keeps threads that must stay responsive
    ''' from waiting on the network.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*")>  _
    Function templateAeSAdjEAsync(ByVal request As templateAeSAdjERequest) As System.Threading.Tasks.Task(Of templateAeSAdjEResponse)
End Interface

''' <summary>
''' Unlike the other template contracts here, this one replies with findAeSCtrEByKeyResponse. Its
''' result therefore has that type's shape, and any change to findAeSCtrEByKeyResponse also changes
''' what this operation returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.templateAeSCtrEPortType")>  _
Public Interface templateAeSCtrEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeSCtrE(ByVal request As templateAeSCtrERequest) As findAeSCtrEByKeyResponse
    
    ''' <summary>
    ''' The Task result type must stay findAeSCtrEByKeyResponse, matching the blocking form, because
    ''' WCF pairs the two as one operation only when their request and reply types agree.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*")>  _
    Function templateAeSCtrEAsync(ByVal request As templateAeSCtrERequest) As System.Threading.Tasks.Task(Of findAeSCtrEByKeyResponse)
End Interface

''' <summary>
''' From here on, every update contract replies with updateAePPhsPredResponse. That single type is
''' shared by all of them, so editing it changes the reply of each update operation together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeAAssetEPortType")>  _
Public Interface updateAeAAssetEPortType
    
    ''' <summary>
    ''' The reply type does not reveal which update produced it. A caller that handles replies from
    ''' several update operations must track for itself which request each reply answers.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeAAssetE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeAAssetE(ByVal request As updateAeAAssetERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*")>  _
    Function updateAeAAssetEAsync(ByVal request As updateAeAAssetERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeArtifactLinkPortType")>  _
Public Interface updateAeArtifactLinkPortType
    
    ''' <summary>
    ''' Only the request type updateAeArtifactLinkRequest and the Action set this operation apart on
    ''' the wire. Its reply comes back in the shared update response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeArtifactLink", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeArtifactLink(ByVal request As updateAeArtifactLinkRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*")>  _
    Function updateAeArtifactLinkAsync(ByVal request As updateAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The ConfigurationName carries the "FServicesPROD." prefix while the interface name does not.
''' Configuration entries must use the prefixed string, not the plain type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeAstLeaseInvPortType")>  _
Public Interface updateAeAstLeaseInvPortType
    
    ''' <summary>
    ''' The Action equals the method name here, as it does for every operation in this file, but the
    ''' two are independent. Renaming the VB method leaves the wire action "updateAeAstLeaseInv"
    ''' unchanged because it is given explicitly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAstLeaseInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeAstLeaseInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeAstLeaseInv(ByVal request As updateAeAstLeaseInvRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAstLeaseInv", ReplyAction:="*")>  _
    Function updateAeAstLeaseInvAsync(ByVal request As updateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Catching FaultException(Of exception) before the broader CommunicationException matters for this
''' contract's calls, because the typed fault derives from CommunicationException and would
''' otherwise be caught as a general communication failure.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCApiConEPortType")>  _
Public Interface updateAeCApiConEPortType
    
    ''' <summary>
    ''' The fault detail namespace on this FaultContract differs from the service contract's
    ''' namespace. The two are set separately, and swapping one for the other would stop the fault
    ''' detail from being recognised.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCApiConE(ByVal request As updateAeCApiConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The asynchronous form of updateAeCApiConE carries no FaultContract of its own. It declares
    ''' only the same Action so that WCF merges it with the blocking declaration above it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*")>  _
    Function updateAeCApiConEAsync(ByVal request As updateAeCApiConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCApiEPortType")>  _
Public Interface updateAeCApiEPortType
    
    ''' <summary>
    ''' The FaultContract's Action is the same string as the request Action "updateAeCApiE". A fault
    ''' from this operation is therefore described under the operation's own action name rather than
    ''' a separate fault action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCApiE(ByVal request As updateAeCApiERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*")>  _
    Function updateAeCApiEAsync(ByVal request As updateAeCApiERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The interface is Public, so code in other assemblies can build channels over it. Any change to
''' its attributes changes the wire behaviour for every such caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCApiPrjEPortType")>  _
Public Interface updateAeCApiPrjEPortType
    
    ''' <summary>
    ''' updateAeCApiPrjE sends updateAeCApiPrjERequest and blocks until the service answers with the
    ''' shared update response or raises a fault, transport error or timeout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCApiPrjE(ByVal request As updateAeCApiPrjERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*")>  _
    Function updateAeCApiPrjEAsync(ByVal request As updateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Like its neighbours, this contract only describes messages. Nothing reaches the network until a
''' channel or client proxy is created over it and updateAeCConE or its asynchronous twin is called.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCConEPortType")>  _
Public Interface updateAeCConEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCConE(ByVal request As updateAeCConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' updateAeCConEAsync and updateAeCConE must keep identical Action strings. If they drift
    ''' apart, WCF no longer treats them as one operation and refuses the contract at load time.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*")>  _
    Function updateAeCConEAsync(ByVal request As updateAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCInvDPortType")>  _
Public Interface updateAeCInvDPortType
    
    ''' <summary>
    ''' Calling Close on a channel that a transport error has left faulted throws
    ''' CommunicationObjectFaultedException. A Using block around a channel for updateAeCInvD can
    ''' therefore raise a second exception during disposal that hides the first.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCInvD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCInvD(ByVal request As updateAeCInvDRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*")>  _
    Function updateAeCInvDAsync(ByVal request As updateAeCInvDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The endpoint entry for "FServicesPROD.updateAeCPrjConEPortType" supplies the binding whose
''' timeouts, encodings and security apply to both methods of this contract, since both belong to
''' the same operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCPrjConEPortType")>  _
Public Interface updateAeCPrjConEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCPrjConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCPrjConE(ByVal request As updateAeCPrjConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task completes on whatever thread finishes the reply, so code after an await of
    ''' updateAeCPrjConEAsync that touches thread-bound objects relies on the captured
    ''' synchronization context.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*")>  _
    Function updateAeCPrjConEAsync(ByVal request As updateAeCPrjConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCpConsultInvPortType")>  _
Public Interface updateAeCpConsultInvPortType
    
    ''' <summary>
    ''' XmlSerializer, chosen by XmlSerializerFormat, writes updateAeCpConsultInvRequest using its
    ''' XML serialization attributes. Changing those attributes changes the message body the service
    ''' receives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpConsultInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCpConsultInv(ByVal request As updateAeCpConsultInvRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*")>  _
    Function updateAeCpConsultInvAsync(ByVal request As updateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The contract namespace identifies the port type this interface describes. Because Action is
''' explicit here, the namespace does not appear in the action header sent with updateAeCpExtE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCpExtEPortType")>  _
Public Interface updateAeCpExtEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCpExtE(ByVal request As updateAeCpExtERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Calling updateAeCpExtEAsync several times without awaiting in between starts overlapping
    ''' requests. Each returned Task completes independently with its own updateAePPhsPredResponse
    ''' or failure.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*")>  _
    Function updateAeCpExtEAsync(ByVal request As updateAeCpExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCpPayAppPortType")>  _
Public Interface updateAeCpPayAppPortType
    
    ''' <summary>
    ''' SupportFaults only changes how the fault detail is serialized. Which faults are expected is
    ''' decided by the FaultContract listing `exception`, the single declared fault type for
    ''' updateAeCpPayApp.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpPayApp", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCpPayApp(ByVal request As updateAeCpPayAppRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*")>  _
    Function updateAeCpPayAppAsync(ByVal request As updateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' "FServicesPROD.updateAeCpPrjActivityPortType" in configuration must match this string letter for
''' letter. Renaming the VB interface alone does not require a configuration change, but editing
''' ConfigurationName does.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeCpPrjActivityPortType")>  _
Public Interface updateAeCpPrjActivityPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPrjActivity", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpPrjActivity", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCpPrjActivity(ByVal request As updateAeCpPrjActivityRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The asynchronous form of updateAeCpPrjActivity returns the same shared update response
    ''' wrapped in a Task, so callers that await it handle the result exactly as they would the
    ''' blocking return value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPrjActivity", ReplyAction:="*")>  _
    Function updateAeCpPrjActivityAsync(ByVal request As updateAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeHEmpEPortType")>  _
Public Interface updateAeHEmpEPortType
    
    ''' <summary>
    ''' A declared fault from updateAeHEmpE does not normally fault the channel, so the same channel
    ''' can be reused for the next call after catching FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeHEmpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeHEmpE(ByVal request As updateAeHEmpERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*")>  _
    Function updateAeHEmpEAsync(ByVal request As updateAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIAqrRPortType")>  _
Public Interface updateAeIAqrRPortType
    
    ''' <summary>
    ''' updateAeIAqrR is a request-reply operation. The client waits for a reply message even when
    ''' the reply carries no useful data, so one-way semantics cannot be assumed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIAqrR", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIAqrR(ByVal request As updateAeIAqrRRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*")>  _
    Function updateAeIAqrRAsync(ByVal request As updateAeIAqrRRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Each update contract's request type, here updateAeIDisbERequest, is separate from the others, so
''' no request object can be sent through a channel built over a different contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIDisbEPortType")>  _
Public Interface updateAeIDisbEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIDisbE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIDisbE(ByVal request As updateAeIDisbERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The result of updateAeIDisbEAsync must be observed by awaiting or inspecting the Task.
    ''' Otherwise a fault or timeout raised by the call goes unnoticed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*")>  _
    Function updateAeIDisbEAsync(ByVal request As updateAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIExtEPortType")>  _
Public Interface updateAeIExtEPortType
    
    ''' <summary>
    ''' An unhandled server error that does not match the `exception` detail reaches the caller of
    ''' updateAeIExtE as a plain FaultException, so callers may need a second handler after the
    ''' typed one.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIExtE(ByVal request As updateAeIExtERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*")>  _
    Function updateAeIExtEAsync(ByVal request As updateAeIExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' updateAeIPoeENotes and updateAeIPoeE below are separate contracts with separate request types
''' and separate ConfigurationName entries, even though both reply with the shared update response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIPoeENotesPortType")>  _
Public Interface updateAeIPoeENotesPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeENotes", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIPoeENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIPoeENotes(ByVal request As updateAeIPoeENotesRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeENotes", ReplyAction:="*")>  _
    Function updateAeIPoeENotesAsync(ByVal request As updateAeIPoeENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIPoeEPortType")>  _
Public Interface updateAeIPoeEPortType
    
    ''' <summary>
    ''' The explicit Action "updateAeIPoeE" must differ from "updateAeIPoeENotes" above only as the
    ''' service does. Each contract carries its own action, and the service routes on that exact
    ''' string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIPoeE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIPoeE(ByVal request As updateAeIPoeERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*")>  _
    Function updateAeIPoeEAsync(ByVal request As updateAeIPoeERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIRecEPortType")>  _
Public Interface updateAeIRecEPortType
    
    ''' <summary>
    ''' The blocking call on updateAeIRecE throws TimeoutException when the binding's send timeout
    ''' elapses. The channel should then be aborted rather than reused.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIRecE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIRecE(ByVal request As updateAeIRecERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*")>  _
    Function updateAeIRecEAsync(ByVal request As updateAeIRecERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIReleaseEPortType")>  _
Public Interface updateAeIReleaseEPortType
    
    ''' <summary>
    ''' Both the request updateAeIReleaseERequest and the `exception` fault detail pass through
    ''' XmlSerializer, so the XML attributes on those types decide the element names exchanged with
    ''' the service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIReleaseE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIReleaseE(ByVal request As updateAeIReleaseERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*")>  _
    Function updateAeIReleaseEAsync(ByVal request As updateAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' ConfigurationName "FServicesPROD.updateAeIUomDPortType" is the key for both the endpoint lookup
''' and any per-contract behaviour settings in the client configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeIUomDPortType")>  _
Public Interface updateAeIUomDPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIUomD", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIUomD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIUomD(ByVal request As updateAeIUomDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task-based form of updateAeIUomD lets many calls wait on the network without holding a
    ''' thread each. The blocking form above holds its thread for the whole round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIUomD", ReplyAction:="*")>  _
    Function updateAeIUomDAsync(ByVal request As updateAeIUomDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeJPrjEPortType")>  _
Public Interface updateAeJPrjEPortType
    
    ''' <summary>
    ''' Because every update operation replies with updateAePPhsPredResponse, code that reads the
    ''' reply of updateAeJPrjE can be shared with the other update calls, as long as that type stays
    ''' common to all.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeJPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeJPrjE(ByVal request As updateAeJPrjERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*")>  _
    Function updateAeJPrjEAsync(ByVal request As updateAeJPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This last contract follows the same pattern as all the others: one operation, an explicit Action
''' equal to the method name, one declared `exception` fault and a Task-returning twin.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.updateAeKacRequestEPortType")>  _
Public Interface updateAeKacRequestEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeKacRequestE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeKacRequestE(ByVal request As updateAeKacRequestERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting updateAeKacRequestEAsync rethrows FaultException(Of exception) for a declared fault
    ''' and CommunicationException or TimeoutException for transport failures, the same exceptions
    ''' the blocking updateAeKacRequestE raises directly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*")>  _
    Function updateAeKacRequestEAsync(ByVal request As updateAeKacRequestERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface
