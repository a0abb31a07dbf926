' Declares client-side WCF service contracts for one SOAP service: thirty-one interfaces, each
' exposing a single operation both as a blocking method and as a Task-returning method with the
' same action. A caller builds a client or channel for one interface, passes that operation's own
' request type, and gets back updateAePPhsPredResponse, the single response type that every
' operation here shares. Each blocking method switches serialization to XmlSerializer and declares
' a typed fault named exception, so a matching server fault reaches the caller as a typed
' FaultException rather than a plain one. Configuration finds these contracts only through their
' ConfigurationName values, all prefixed with QUADALIN., so config files must use those strings
' verbatim.
Option Strict On
Option Explicit On



''' <summary>
''' Each contract holds exactly one operation, so each needs its own client and endpoint. A
''' client built from configuration looks for an endpoint whose contract attribute equals
''' ConfigurationName, here QUADALIN.insertAeArtifactLinkPortType; renaming either side alone
''' breaks that lookup. Actions are bare operation names, not URIs, and the client sends exactly
''' this string as the SOAP action.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeArtifactLinkPortType")>  _
Public Interface insertAeArtifactLinkPortType
    
    ''' <summary>
    ''' The request is serialized with XmlSerializer and sent with the literal action
    ''' insertAeArtifactLink. The reply is read as updateAePPhsPredResponse even though that type is
    ''' named after a different operation. SupportFaults:=true sends fault details through
    ''' XmlSerializer as well. The fault is declared in a namespace that differs from the
    ''' contract's, so a server fault whose detail element is exception in that second namespace is
    ''' the one that becomes typed.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeArtifactLink", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeArtifactLink(ByVal request As insertAeArtifactLinkRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based form of insertAeArtifactLink. WCF treats a method X and a method XAsync on the
    ''' same contract as one operation, which is why both carry the same action. The serializer
    ''' format and the fault contract are declared only on the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*")>  _
    Function insertAeArtifactLinkAsync(ByVal request As insertAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for generatePM, the only operation here whose name does not start with insert; it
''' still returns the shared response type, and its endpoint must name
''' QUADALIN.generatePMPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.generatePMPortType")>  _
Public Interface generatePMPortType
    
    ''' <summary>
    ''' The attribute order here differs from the first contract, but attribute order in .NET
    ''' carries no meaning, so the operation is described the same way. The action sent is
    ''' generatePM. Because ReplyAction is "*", the client accepts a reply carrying any action
    ''' header.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="generatePM", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="generatePM", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function generatePM(ByVal request As generatePMRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The returned Task completes with the same shared response type. If the call faults, the Task
    ''' faults, and awaiting it rethrows the fault exception instead of returning a value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="generatePM", ReplyAction:="*")>  _
    Function generatePMAsync(ByVal request As generatePMRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeJPrjE alone; a client built from configuration needs an endpoint whose
''' contract is QUADALIN.insertAeJPrjEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeJPrjEPortType")>  _
Public Interface insertAeJPrjEPortType
    
    ''' <summary>
    ''' OperationContract sets no Name, so the operation's name in the contract description comes
    ''' from the method name, insertAeJPrjE. Renaming the method therefore changes the operation
    ''' name, while the action stays pinned to the literal string.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeJPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeJPrjE(ByVal request As insertAeJPrjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async form; its action must stay equal to the blocking method's insertAeJPrjE for the two
    ''' methods to describe one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*")>  _
    Function insertAeJPrjEAsync(ByVal request As insertAeJPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeLShpE alone. The contract name defaults to the interface name,
''' insertAeLShpEPortType, while configuration must use QUADALIN.insertAeLShpEPortType. For example,
''' an endpoint whose contract attribute is insertAeLShpEPortType without the prefix would not be
''' found.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeLShpEPortType")>  _
Public Interface insertAeLShpEPortType
    
    ''' <summary>
    ''' Takes insertAeLShpERequest, a request type used by no other operation in this file. It
    ''' returns the shared updateAePPhsPredResponse, and a declared exception fault is sent with
    ''' action insertAeLShpE.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeLShpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeLShpE(ByVal request As insertAeLShpERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-returning counterpart. It repeats only the action and ReplyAction, and relies on the
    ''' blocking method for XmlSerializer and fault settings.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*")>  _
    Function insertAeLShpEAsync(ByVal request As insertAeLShpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCpConsultInv, one of the few operation names here that does not end in E.
''' It still follows the same shape as the others: one request type in, the shared response out, and
''' an endpoint configured under QUADALIN.insertAeCpConsultInvPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCpConsultInvPortType")>  _
Public Interface insertAeCpConsultInvPortType
    
    ''' <summary>
    ''' The fault contract reuses the operation's own action, insertAeCpConsultInv, as its fault
    ''' action, as every fault declaration in this file does. Fault messages therefore cannot be
    ''' told apart from requests by action alone.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpConsultInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCpConsultInv(ByVal request As insertAeCpConsultInvRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async variant of insertAeCpConsultInv; a caller chooses between it and the blocking method,
    ''' and both send the same message.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*")>  _
    Function insertAeCpConsultInvAsync(ByVal request As insertAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeSAdjE. Its configured endpoint must name QUADALIN.insertAeSAdjEPortType,
''' and its namespace must match the one the service publishes for the message to be accepted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSAdjEPortType")>  _
Public Interface insertAeSAdjEPortType
    
    ''' <summary>
    ''' Here the fault contract is listed before OperationContract. That ordering has no effect: the
    ''' action is still insertAeSAdjE, the reply action is unchecked, and fault details still go
    ''' through XmlSerializer.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*")>  _
    Function insertAeSAdjE(ByVal request As insertAeSAdjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of insertAeSAdjE with the same action and shared response type; it declares no
    ''' fault contract of its own.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*")>  _
    Function insertAeSAdjEAsync(ByVal request As insertAeSAdjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCConE. It shares the contract namespace used by all thirty-one interfaces,
''' but a client for it cannot call any other operation; each of those needs its own client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCConEPortType")>  _
Public Interface insertAeCConEPortType
    
    ''' <summary>
    ''' Sends insertAeCConERequest with action insertAeCConE. Changing the action string here
    ''' without the service changing too would leave the service unable to dispatch the message.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCConE(ByVal request As insertAeCConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async counterpart of insertAeCConE; the action must match the blocking method above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*")>  _
    Function insertAeCConEAsync(ByVal request As insertAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePWkaE; its endpoint must be configured under
''' QUADALIN.insertAePWkaEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePWkaEPortType")>  _
Public Interface insertAePWkaEPortType
    
    ''' <summary>
    ''' Blocking call for insertAePWkaE. The request goes out through XmlSerializer, and a fault
    ''' named exception in the web-services namespace is surfaced as a typed fault.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePWkaE(ByVal request As insertAePWkaERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-returning form of insertAePWkaE; awaiting it yields updateAePPhsPredResponse or
    ''' rethrows the fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*")>  _
    Function insertAePWkaEAsync(ByVal request As insertAePWkaERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIRecE; configuration must refer to it as QUADALIN.insertAeIRecEPortType,
''' not by the bare interface name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIRecEPortType")>  _
Public Interface insertAeIRecEPortType
    
    ''' <summary>
    ''' Takes insertAeIRecERequest and returns the shared response. The action string is the bare
    ''' operation name rather than a namespace-qualified URI.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIRecE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIRecE(ByVal request As insertAeIRecERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async twin of insertAeIRecE, paired by name and by identical action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*")>  _
    Function insertAeIRecEAsync(ByVal request As insertAeIRecERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIDisbE. It follows the same pattern as its neighbours, and its endpoint
''' must name QUADALIN.insertAeIDisbEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIDisbEPortType")>  _
Public Interface insertAeIDisbEPortType
    
    ''' <summary>
    ''' OperationContract comes first here. In .NET the order of attributes is irrelevant, so the
    ''' XmlSerializer format and the typed fault apply exactly as on the other operations.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIDisbE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIDisbE(ByVal request As insertAeIDisbERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async form of insertAeIDisbE; it returns a Task of the shared response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*")>  _
    Function insertAeIDisbEAsync(ByVal request As insertAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeMoE; its endpoint must be configured under
''' QUADALIN.insertAeMoEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeMoEPortType")>  _
Public Interface insertAeMoEPortType
    
    ''' <summary>
    ''' Sends insertAeMoERequest with action insertAeMoE. The shared return type means a caller
    ''' cannot tell from the type alone which operation produced a given response object.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeMoE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*")>  _
    Function insertAeMoE(ByVal request As insertAeMoERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeMoE. It adds only OperationContract; the serializer and fault settings
    ''' are declared once, on the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*")>  _
    Function insertAeMoEAsync(ByVal request As insertAeMoERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePProE; a client built from configuration needs an endpoint whose contract
''' is QUADALIN.insertAePProEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePProEPortType")>  _
Public Interface insertAePProEPortType
    
    ''' <summary>
    ''' Blocking insertAePProE. ReplyAction "*" means the reply's action header is not matched
    ''' against a fixed value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePProE(ByVal request As insertAePProERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAePProE, with the same action so that it describes the same operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*")>  _
    Function insertAePProEAsync(ByVal request As insertAePProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePPhsPred, the operation whose name the shared response type
''' updateAePPhsPredResponse resembles. That type still serves all thirty-one operations, so
''' changing it changes every reply here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePPhsPredPortType")>  _
Public Interface insertAePPhsPredPortType
    
    ''' <summary>
    ''' Takes insertAePPhsPredRequest and returns updateAePPhsPredResponse. The response is named
    ''' for an update even though the action sent is insertAePPhsPred.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePPhsPred", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePPhsPred(ByVal request As insertAePPhsPredRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async form of insertAePPhsPred; it completes with the same response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*")>  _
    Function insertAePPhsPredAsync(ByVal request As insertAePPhsPredRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePReqENotes, which sits beside insertAePReqE as a separate contract with its
''' own endpoint name, QUADALIN.insertAePReqENotesPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePReqENotesPortType")>  _
Public Interface insertAePReqENotesPortType
    
    ''' <summary>
    ''' The action is insertAePReqENotes, distinct from insertAePReqE, so each message reaches its
    ''' own operation even when both contracts point at the same service.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePReqENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePReqENotes(ByVal request As insertAePReqENotesRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based form of insertAePReqENotes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*")>  _
    Function insertAePReqENotesAsync(ByVal request As insertAePReqENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePReqE; its endpoint must be configured under
''' QUADALIN.insertAePReqEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePReqEPortType")>  _
Public Interface insertAePReqEPortType
    
    ''' <summary>
    ''' Blocking insertAePReqE; it takes insertAePReqERequest, not the notes request, and any
    ''' declared fault is read with XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePReqE(ByVal request As insertAePReqERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAePReqE, paired with the blocking method by name and action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*")>  _
    Function insertAePReqEAsync(ByVal request As insertAePReqERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCPrjConE; configuration must name QUADALIN.insertAeCPrjConEPortType for a
''' client built from configuration to bind to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCPrjConEPortType")>  _
Public Interface insertAeCPrjConEPortType
    
    ''' <summary>
    ''' Fault contract before OperationContract again; the order is irrelevant. The action sent is
    ''' insertAeCPrjConE.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCPrjConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*")>  _
    Function insertAeCPrjConE(ByVal request As insertAeCPrjConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async counterpart of insertAeCPrjConE, returning a Task of the shared response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*")>  _
    Function insertAeCPrjConEAsync(ByVal request As insertAeCPrjConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePlanProE. It is a separate contract from insertAePProE, with its own action
''' and its own configuration name, QUADALIN.insertAePlanProEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAePlanProEPortType")>  _
Public Interface insertAePlanProEPortType
    
    ''' <summary>
    ''' Sends insertAePlanProERequest with action insertAePlanProE. The two similar names map to
    ''' different actions, so swapping request types between them would not compile, since each
    ''' method accepts only its own request type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePlanProE(ByVal request As insertAePlanProERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async form of insertAePlanProE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*")>  _
    Function insertAePlanProEAsync(ByVal request As insertAePlanProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCInvD; its endpoint must be configured under
''' QUADALIN.insertAeCInvDPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCInvDPortType")>  _
Public Interface insertAeCInvDPortType
    
    ''' <summary>
    ''' Blocking insertAeCInvD; this is one of the operation names that ends in D rather than E, yet
    ''' it is declared identically: XmlSerializer, typed exception fault, and the bare action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCInvD", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCInvD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCInvD(ByVal request As insertAeCInvDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-returning insertAeCInvD with the same action as above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCInvD", ReplyAction:="*")>  _
    Function insertAeCInvDAsync(ByVal request As insertAeCInvDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCpPayApp; its endpoint must be configured under
''' QUADALIN.insertAeCpPayAppPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCpPayAppPortType")>  _
Public Interface insertAeCpPayAppPortType
    
    ''' <summary>
    ''' Sends insertAeCpPayAppRequest with action insertAeCpPayApp and reads the shared response, or
    ''' a typed fault if the service returns the declared exception detail.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpPayApp", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCpPayApp(ByVal request As insertAeCpPayAppRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeCpPayApp; a faulted call shows up when the Task is awaited, not when the
    ''' method returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*")>  _
    Function insertAeCpPayAppAsync(ByVal request As insertAeCpPayAppRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCpExtE; its endpoint must name QUADALIN.insertAeCpExtEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCpExtEPortType")>  _
Public Interface insertAeCpExtEPortType
    
    ''' <summary>
    ''' XmlSerializerFormat sits between the other two attributes here; order has no effect. The
    ''' action is insertAeCpExtE.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*")>  _
    Function insertAeCpExtE(ByVal request As insertAeCpExtERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async form of insertAeCpExtE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*")>  _
    Function insertAeCpExtEAsync(ByVal request As insertAeCpExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIExtE; its endpoint must be configured under
''' QUADALIN.insertAeIExtEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIExtEPortType")>  _
Public Interface insertAeIExtEPortType
    
    ''' <summary>
    ''' Blocking insertAeIExtE, distinct from insertAeCpExtE by action and request type, with the
    ''' same shared response.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeIExtE(ByVal request As insertAeIExtERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of insertAeIExtE, sharing its action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*")>  _
    Function insertAeIExtEAsync(ByVal request As insertAeIExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeHEmpE; its endpoint must be configured under
''' QUADALIN.insertAeHEmpEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeHEmpEPortType")>  _
Public Interface insertAeHEmpEPortType
    
    ''' <summary>
    ''' Sends insertAeHEmpERequest with action insertAeHEmpE. A declared fault is matched by the
    ''' detail name exception and the web-services namespace.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeHEmpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeHEmpE(ByVal request As insertAeHEmpERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeHEmpE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*")>  _
    Function insertAeHEmpEAsync(ByVal request As insertAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeSBldCUdf; its endpoint must be configured under
''' QUADALIN.insertAeSBldCUdfPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSBldCUdfPortType")>  _
Public Interface insertAeSBldCUdfPortType
    
    ''' <summary>
    ''' Blocking insertAeSBldCUdf. Its action, like every action here, is the operation name itself,
    ''' so the outgoing action is exactly insertAeSBldCUdf.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSBldCUdf", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeSBldCUdf(ByVal request As insertAeSBldCUdfRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeSBldCUdf, paired with the method above by name and action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*")>  _
    Function insertAeSBldCUdfAsync(ByVal request As insertAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeAAssetE; its endpoint must be configured under
''' QUADALIN.insertAeAAssetEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeAAssetEPortType")>  _
Public Interface insertAeAAssetEPortType
    
    ''' <summary>
    ''' Takes insertAeAAssetERequest and returns the shared response. The action insertAeAAssetE is
    ''' sent verbatim.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeAAssetE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeAAssetE(ByVal request As insertAeAAssetERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of insertAeAAssetE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*")>  _
    Function insertAeAAssetEAsync(ByVal request As insertAeAAssetERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCApiE, the first of three related names here (insertAeCApiE,
''' insertAeCApiConE, insertAeCApiPrjE). Each is its own contract with its own QUADALIN.
''' configuration name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCApiEPortType")>  _
Public Interface insertAeCApiEPortType
    
    ''' <summary>
    ''' Sends action insertAeCApiE. Keep this distinct from the Con and Prj variants, since the
    ''' action alone selects which of the three the service runs.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCApiE(ByVal request As insertAeCApiERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeCApiE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiE", ReplyAction:="*")>  _
    Function insertAeCApiEAsync(ByVal request As insertAeCApiERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIAqrR; its endpoint must be configured under
''' QUADALIN.insertAeIAqrRPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIAqrRPortType")>  _
Public Interface insertAeIAqrRPortType
    
    ''' <summary>
    ''' Blocking insertAeIAqrR, one of the names ending in R; it is otherwise declared the same way
    ''' as the others.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIAqrR", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIAqrR(ByVal request As insertAeIAqrRRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-returning insertAeIAqrR with an identical action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*")>  _
    Function insertAeIAqrRAsync(ByVal request As insertAeIAqrRRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeKacRequestE. Its request type is named insertAeKacRequestERequest because
''' the operation name itself already contains Request. Configuration must name
''' QUADALIN.insertAeKacRequestEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeKacRequestEPortType")>  _
Public Interface insertAeKacRequestEPortType
    
    ''' <summary>
    ''' Sends the doubled-name request type with action insertAeKacRequestE and reads the shared
    ''' response.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeKacRequestE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*")>  _
    Function insertAeKacRequestE(ByVal request As insertAeKacRequestERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeKacRequestE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*")>  _
    Function insertAeKacRequestEAsync(ByVal request As insertAeKacRequestERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIPoeE; its endpoint must be configured under
''' QUADALIN.insertAeIPoeEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIPoeEPortType")>  _
Public Interface insertAeIPoeEPortType
    
    ''' <summary>
    ''' Blocking insertAeIPoeE; its fault detail is read through XmlSerializer because SupportFaults
    ''' is true.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIPoeE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*")>  _
    Function insertAeIPoeE(ByVal request As insertAeIPoeERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeIPoeE, sharing the action with the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*")>  _
    Function insertAeIPoeEAsync(ByVal request As insertAeIPoeERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIReleaseE; its endpoint must be configured under
''' QUADALIN.insertAeIReleaseEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeIReleaseEPortType")>  _
Public Interface insertAeIReleaseEPortType
    
    ''' <summary>
    ''' Sends insertAeIReleaseERequest with action insertAeIReleaseE. Because ReplyAction is "*",
    ''' the reply's action header is accepted whatever it is.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIReleaseE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIReleaseE(ByVal request As insertAeIReleaseERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of insertAeIReleaseE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*")>  _
    Function insertAeIReleaseEAsync(ByVal request As insertAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCApiConE; its endpoint must be configured under
''' QUADALIN.insertAeCApiConEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCApiConEPortType")>  _
Public Interface insertAeCApiConEPortType
    
    ''' <summary>
    ''' Blocking insertAeCApiConE; its action differs from insertAeCApiE only by the Con segment, so
    ''' a mistyped action would reach the sibling operation instead.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCApiConE(ByVal request As insertAeCApiConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeCApiConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*")>  _
    Function insertAeCApiConEAsync(ByVal request As insertAeCApiConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCApiPrjE, the last of the thirty-one contracts in this namespace; its
''' endpoint must be configured under QUADALIN.insertAeCApiPrjEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeCApiPrjEPortType")>  _
Public Interface insertAeCApiPrjEPortType
    
    ''' <summary>
    ''' Blocking insertAeCApiPrjE. It follows the same shape as every other operation in this file:
    ''' one request type in, updateAePPhsPredResponse out, and a typed exception fault.
    ''' </summary>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*")>  _
    Function insertAeCApiPrjE(ByVal request As insertAeCApiPrjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeCApiPrjE; awaiting it returns the shared response or rethrows a fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*")>  _
    Function insertAeCApiPrjEAsync(ByVal request As insertAeCApiPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface
