' Declares the client-side WCF service contracts for a set of SOAP operations, with one interface
' per operation. Each interface pairs a blocking call with a Task-returning call that sends the
' same Action. A channel built on one of these interfaces serializes the request object with
' XmlSerializer, sends it with the bare operation name as its SOAP action, and reads the reply
' into the named response type. A server fault whose detail is an "exception" element in the fault
' namespace reaches the caller as a typed fault carrying that object. Configuration finds each
' interface through its ConfigurationName, so endpoint entries and these names must stay in step.
Option Strict On
Option Explicit On




''' <summary>
''' Contract for the PProE template call. Its ConfigurationName, QUADALIN.templateAePProEPortType,
''' is the value an endpoint's contract setting must match. The contract Namespace differs from the
''' namespace its faults are declared in.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePProEPortType")>  _
Public Interface templateAePProEPortType
    
    ''' <summary>
    ''' The reply is read into findAePProEByKeyResponse rather than a type named for this operation,
    ''' so any change to that response type also changes what this call returns. Faults with an
    ''' "exception" detail arrive as FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAePProE(ByVal request As QUADALIN.templateAePProERequest) As QUADALIN.findAePProEByKeyResponse
    
    ''' <summary>
    ''' Task-based form of templateAePProE. It sends the same Action and message types, so the
    ''' service cannot tell which form was used, and awaiting it yields the same response object the
    ''' blocking call returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*")>  _
    Function templateAePProEAsync(ByVal request As QUADALIN.templateAePProERequest) As System.Threading.Tasks.Task(Of QUADALIN.findAePProEByKeyResponse)
End Interface

''' <summary>
''' Contract for the templateAePReqENotesAePReqE operation. Unlike the ReqE contract below, its
''' reply has a response type named after the operation itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePReqENotesAePReqEPortType")>  _
Public Interface templateAePReqENotesAePReqEPortType
    
    ''' <summary>
    ''' ReplyAction "*" means the client does not require the reply to carry a specific action
    ''' header, so a reply under any action value is accepted. SupportFaults makes fault details go
    ''' through XmlSerializer as well.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqENotesAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAePReqENotesAePReqE(ByVal request As QUADALIN.templateAePReqENotesAePReqERequest) As QUADALIN.templateAePReqENotesAePReqEResponse
    
    ''' <summary>
    ''' Awaitable twin of the call above. Both use the Action "templateAePReqENotesAePReqE", so the
    ''' pair is a single operation on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*")>  _
    Function templateAePReqENotesAePReqEAsync(ByVal request As QUADALIN.templateAePReqENotesAePReqERequest) As System.Threading.Tasks.Task(Of QUADALIN.templateAePReqENotesAePReqEResponse)
End Interface

''' <summary>
''' Contract for templateAePReqE. Its configuration entry must name
''' QUADALIN.templateAePReqEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePReqEPortType")>  _
Public Interface templateAePReqEPortType
    
    ''' <summary>
    ''' Returns findAePReqEByKeyResponse, a type named for a find-by-key lookup rather than for this
    ''' operation. The template reply is therefore read with that type's shape.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAePReqE(ByVal request As QUADALIN.templateAePReqERequest) As QUADALIN.findAePReqEByKeyResponse
    
    ''' <summary>
    ''' Non-blocking form that sends the same templateAePReqE Action. The Task completes when the
    ''' reply arrives and carries the same findAePReqEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*")>  _
    Function templateAePReqEAsync(ByVal request As QUADALIN.templateAePReqERequest) As System.Threading.Tasks.Task(Of QUADALIN.findAePReqEByKeyResponse)
End Interface

''' <summary>
''' Contract for the WkaE template call. An endpoint declared for any other contract name is not
''' matched to this interface, even if it points at the same address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePWkaEPortType")>  _
Public Interface templateAePWkaEPortType
    
    ''' <summary>
    ''' The Action is the bare string "templateAePWkaE", set explicitly so the wire action stays
    ''' fixed even if the VB method is renamed. The fault's Action is the same string.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAePWkaE(ByVal request As QUADALIN.templateAePWkaERequest) As QUADALIN.templateAePWkaEResponse
    
    ''' <summary>
    ''' Task form of templateAePWkaE with the same request and response types, for callers that
    ''' await instead of blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*")>  _
    Function templateAePWkaEAsync(ByVal request As QUADALIN.templateAePWkaERequest) As System.Threading.Tasks.Task(Of QUADALIN.templateAePWkaEResponse)
End Interface

''' <summary>
''' Contract for PlanProE templates. Its name differs from templateAePProEPortType only by "lan", so
''' configuration entries for the two are easy to mix up.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAePlanProEPortType")>  _
Public Interface templateAePlanProEPortType
    
    ''' <summary>
    ''' The request goes out as templateAePlanProERequest and the reply is read into
    ''' templateAePlanProEResponse. A fault without the declared "exception" detail still reaches
    ''' the caller, but as an untyped FaultException.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAePlanProE(ByVal request As QUADALIN.templateAePlanProERequest) As QUADALIN.templateAePlanProEResponse
    
    ''' <summary>
    ''' Awaitable counterpart of templateAePlanProE. It carries only the operation attribute and
    ''' pairs with the method above through the shared Action and the Async suffix.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*")>  _
    Function templateAePlanProEAsync(ByVal request As QUADALIN.templateAePlanProERequest) As System.Threading.Tasks.Task(Of QUADALIN.templateAePlanProEResponse)
End Interface

''' <summary>
''' Contract for the SAdjE template. QUADALIN.templateAeSAdjEPortType is the key an endpoint must
''' name to bind here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeSAdjEPortType")>  _
Public Interface templateAeSAdjEPortType
    
    ''' <summary>
    ''' Sends templateAeSAdjERequest with Action "templateAeSAdjE" and reads
    ''' templateAeSAdjEResponse. With SupportFaults, the "exception" detail is deserialized by
    ''' XmlSerializer, the same way the normal messages are read.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeSAdjE(ByVal request As QUADALIN.templateAeSAdjERequest) As QUADALIN.templateAeSAdjEResponse
    
    ''' <summary>
    ''' Task-returning version of templateAeSAdjE, using the same message shapes as the blocking
    ''' call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*")>  _
    Function templateAeSAdjEAsync(ByVal request As QUADALIN.templateAeSAdjERequest) As System.Threading.Tasks.Task(Of QUADALIN.templateAeSAdjEResponse)
End Interface

''' <summary>
''' Contract for the SCtrE template, the last template operation in this file. Every update contract
''' that follows returns one shared response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeSCtrEPortType")>  _
Public Interface templateAeSCtrEPortType
    
    ''' <summary>
    ''' One request type goes in and one response type comes out. A fault must carry a detail
    ''' element with the local name "exception" in the fault namespace to be mapped to the exception
    ''' type.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeSCtrE(ByVal request As QUADALIN.templateAeSCtrERequest) As QUADALIN.templateAeSCtrEResponse
    
    ''' <summary>
    ''' Awaitable form of templateAeSCtrE. Awaiting the Task rethrows the same communication or
    ''' fault exceptions the blocking call would throw.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*")>  _
    Function templateAeSCtrEAsync(ByVal request As QUADALIN.templateAeSCtrERequest) As System.Threading.Tasks.Task(Of QUADALIN.templateAeSCtrEResponse)
End Interface

''' <summary>
''' First update contract. Like all 24 update contracts in this file, its reply is
''' updateAePPhsPredResponse, so that one type carries the result of every update call here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeAAssetEPortType")>  _
Public Interface updateAeAAssetEPortType
    
    ''' <summary>
    ''' The response type is named for the PPhsPred update, not this one, so code reading the reply
    ''' of updateAeAAssetE works with updateAePPhsPredResponse members.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeAAssetE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeAAssetE(ByVal request As QUADALIN.updateAeAAssetERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeAAssetE, with the same Action, request type and shared response type as
    ''' the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*")>  _
    Function updateAeAAssetEAsync(ByVal request As QUADALIN.updateAeAAssetERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updating an artifact link. Endpoint configuration must use
''' QUADALIN.updateAeArtifactLinkPortType exactly, because the lookup is by this string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeArtifactLinkPortType")>  _
Public Interface updateAeArtifactLinkPortType
    
    ''' <summary>
    ''' Unlike most actions here, "updateAeArtifactLink" has no trailing E. The Action string is
    ''' what the service matches, so it must stay exactly as written.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeArtifactLink", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeArtifactLink(ByVal request As QUADALIN.updateAeArtifactLinkRequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable twin of updateAeArtifactLink, returning a Task of the shared update response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*")>  _
    Function updateAeArtifactLinkAsync(ByVal request As QUADALIN.updateAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the CApiConE update. It is one of three contracts with a CApi prefix, each with its
''' own request type but the same reply type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCApiConEPortType")>  _
Public Interface updateAeCApiConEPortType
    
    ''' <summary>
    ''' The request type updateAeCApiConERequest belongs to this operation only. Changing it alters
    ''' the XML sent for this call, while the reply type stays shared with the other updates.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeCApiConE(ByVal request As QUADALIN.updateAeCApiConERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeCApiConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*")>  _
    Function updateAeCApiConEAsync(ByVal request As QUADALIN.updateAeCApiConERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the CApiE update, keyed in configuration as QUADALIN.updateAeCApiEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCApiEPortType")>  _
Public Interface updateAeCApiEPortType
    
    ''' <summary>
    ''' Faults from this call carry the same exception detail as every other operation here. One
    ''' catch block for FaultException(Of exception) can therefore handle failures from any of these
    ''' contracts.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeCApiE(ByVal request As QUADALIN.updateAeCApiERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Non-blocking form of updateAeCApiE with the same Action and message types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*")>  _
    Function updateAeCApiEAsync(ByVal request As QUADALIN.updateAeCApiERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the CApiPrjE update. It needs its own endpoint entry, separate from the other CApi
''' contracts, because each interface has its own ConfigurationName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCApiPrjEPortType")>  _
Public Interface updateAeCApiPrjEPortType
    
    ''' <summary>
    ''' Sends updateAeCApiPrjERequest under Action "updateAeCApiPrjE". Because ReplyAction is "*",
    ''' the reply's action header is not compared against a fixed value.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeCApiPrjE(ByVal request As QUADALIN.updateAeCApiPrjERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable version of updateAeCApiPrjE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*")>  _
    Function updateAeCApiPrjEAsync(ByVal request As QUADALIN.updateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the CConE update, bound through QUADALIN.updateAeCConEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCConEPortType")>  _
Public Interface updateAeCConEPortType
    
    ''' <summary>
    ''' Uses the same attribute set as the other update operations: a declared fault, a fixed
    ''' Action, a wildcard reply action, and XmlSerializer with fault support. Only the names and
    ''' the request type differ.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeCConE(ByVal request As QUADALIN.updateAeCConERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeCConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*")>  _
    Function updateAeCConEAsync(ByVal request As QUADALIN.updateAeCConERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the CInvD update. Its name ends in D rather than E, and the Action below uses the
''' same spelling.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCInvDPortType")>  _
Public Interface updateAeCInvDPortType
    
    ''' <summary>
    ''' Takes updateAeCInvDRequest and returns updateAePPhsPredResponse. A fault of an undeclared
    ''' type reaches the caller as a plain FaultException rather than the typed one.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCInvD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeCInvD(ByVal request As QUADALIN.updateAeCInvDRequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-returning twin of updateAeCInvD.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*")>  _
    Function updateAeCInvDAsync(ByVal request As QUADALIN.updateAeCInvDRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the CPrjConE update, looked up as QUADALIN.updateAeCPrjConEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCPrjConEPortType")>  _
Public Interface updateAeCPrjConEPortType
    
    ''' <summary>
    ''' The fault's Action is also "updateAeCPrjConE", so a fault message is expected under the same
    ''' action string as the request.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCPrjConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeCPrjConE(ByVal request As QUADALIN.updateAeCPrjConERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable form of updateAeCPrjConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*")>  _
    Function updateAeCPrjConEAsync(ByVal request As QUADALIN.updateAeCPrjConERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the CpConsultInv update. Like ArtifactLink, its name and Action have no trailing E.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCpConsultInvPortType")>  _
Public Interface updateAeCpConsultInvPortType
    
    ''' <summary>
    ''' Request updateAeCpConsultInvRequest goes out with Action "updateAeCpConsultInv". The reply
    ''' is again the shared updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpConsultInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeCpConsultInv(ByVal request As QUADALIN.updateAeCpConsultInvRequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeCpConsultInv.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*")>  _
    Function updateAeCpConsultInvAsync(ByVal request As QUADALIN.updateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the CpExtE update, one of three Cp contracts alongside CpConsultInv and CpPayApp.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCpExtEPortType")>  _
Public Interface updateAeCpExtEPortType
    
    ''' <summary>
    ''' Blocking call that holds the calling thread until the reply or a fault arrives, or until the
    ''' binding's send timeout elapses.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeCpExtE(ByVal request As QUADALIN.updateAeCpExtERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeCpExtE, which avoids holding a thread while waiting for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*")>  _
    Function updateAeCpExtEAsync(ByVal request As QUADALIN.updateAeCpExtERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the CpPayApp update, matched in configuration by QUADALIN.updateAeCpPayAppPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeCpPayAppPortType")>  _
Public Interface updateAeCpPayAppPortType
    
    ''' <summary>
    ''' Sends updateAeCpPayAppRequest and returns the shared update response. Because the
    ''' XmlSerializer path is used, the request class's XML serialization attributes govern the wire
    ''' shape, not data contract attributes.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpPayApp", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeCpPayApp(ByVal request As QUADALIN.updateAeCpPayAppRequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable version of updateAeCpPayApp.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*")>  _
    Function updateAeCpPayAppAsync(ByVal request As QUADALIN.updateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the HEmpE update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeHEmpEPortType")>  _
Public Interface updateAeHEmpEPortType
    
    ''' <summary>
    ''' Uses Action "updateAeHEmpE". The declared fault is named "exception" and lives in the
    ''' web-services namespace, which differs from the contract's own namespace.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeHEmpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeHEmpE(ByVal request As QUADALIN.updateAeHEmpERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeHEmpE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*")>  _
    Function updateAeHEmpEAsync(ByVal request As QUADALIN.updateAeHEmpERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the IAqrR update, the first of six update contracts whose names start with I.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIAqrRPortType")>  _
Public Interface updateAeIAqrRPortType
    
    ''' <summary>
    ''' The name ends in R rather than E. The Action "updateAeIAqrR" is compared as an exact string,
    ''' so its spelling and case must match.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIAqrR", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeIAqrR(ByVal request As QUADALIN.updateAeIAqrRRequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable twin of updateAeIAqrR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*")>  _
    Function updateAeIAqrRAsync(ByVal request As QUADALIN.updateAeIAqrRRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the IDisbE update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIDisbEPortType")>  _
Public Interface updateAeIDisbEPortType
    
    ''' <summary>
    ''' Takes updateAeIDisbERequest and returns updateAePPhsPredResponse. A fault with the exception
    ''' detail is raised as FaultException(Of exception), whose Detail holds the deserialized
    ''' object.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIDisbE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeIDisbE(ByVal request As QUADALIN.updateAeIDisbERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeIDisbE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*")>  _
    Function updateAeIDisbEAsync(ByVal request As QUADALIN.updateAeIDisbERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the IExtE update. CpExtE above is a separate contract with its own request type and
''' configuration key.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIExtEPortType")>  _
Public Interface updateAeIExtEPortType
    
    ''' <summary>
    ''' Has the same shape as the other update calls; only the Action, request type and method name
    ''' change.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeIExtE(ByVal request As QUADALIN.updateAeIExtERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable form of updateAeIExtE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*")>  _
    Function updateAeIExtEAsync(ByVal request As QUADALIN.updateAeIExtERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the IPoeE update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIPoeEPortType")>  _
Public Interface updateAeIPoeEPortType
    
    ''' <summary>
    ''' Sends updateAeIPoeERequest under Action "updateAeIPoeE" and reads back the shared update
    ''' response.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIPoeE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeIPoeE(ByVal request As QUADALIN.updateAeIPoeERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeIPoeE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*")>  _
    Function updateAeIPoeEAsync(ByVal request As QUADALIN.updateAeIPoeERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the IRecE update, found in configuration as QUADALIN.updateAeIRecEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIRecEPortType")>  _
Public Interface updateAeIRecEPortType
    
    ''' <summary>
    ''' Takes updateAeIRecERequest. An "exception" fault raised by the service surfaces here instead
    ''' of a response object.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIRecE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeIRecE(ByVal request As QUADALIN.updateAeIRecERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable twin of updateAeIRecE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*")>  _
    Function updateAeIRecEAsync(ByVal request As QUADALIN.updateAeIRecERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeIReleaseEPortType")>  _
Public Interface updateAeIReleaseEPortType
    
    ''' <summary>
    ''' Uses Action "updateAeIReleaseE" with a wildcard reply action, so the reply is accepted
    ''' whatever action header it carries.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIReleaseE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeIReleaseE(ByVal request As QUADALIN.updateAeIReleaseERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeIReleaseE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*")>  _
    Function updateAeIReleaseEAsync(ByVal request As QUADALIN.updateAeIReleaseERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the JPrjE update, keyed as QUADALIN.updateAeJPrjEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeJPrjEPortType")>  _
Public Interface updateAeJPrjEPortType
    
    ''' <summary>
    ''' Sends updateAeJPrjERequest. The reply is read into the shared updateAePPhsPredResponse,
    ''' whose members are the same for every update call.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeJPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeJPrjE(ByVal request As QUADALIN.updateAeJPrjERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable version of updateAeJPrjE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*")>  _
    Function updateAeJPrjEAsync(ByVal request As QUADALIN.updateAeJPrjERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the KacRequestE update. The word Request appears twice in its request type name,
''' updateAeKacRequestERequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeKacRequestEPortType")>  _
Public Interface updateAeKacRequestEPortType
    
    ''' <summary>
    ''' The Action is "updateAeKacRequestE", without the trailing Request that the request class
    ''' name adds.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeKacRequestE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeKacRequestE(ByVal request As QUADALIN.updateAeKacRequestERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeKacRequestE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*")>  _
    Function updateAeKacRequestEAsync(ByVal request As QUADALIN.updateAeKacRequestERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the LShpE update.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeLShpEPortType")>  _
Public Interface updateAeLShpEPortType
    
    ''' <summary>
    ''' Takes updateAeLShpERequest and, with the same fault and serializer attributes as its
    ''' neighbours, returns the shared update response.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeLShpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeLShpE(ByVal request As QUADALIN.updateAeLShpERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable twin of updateAeLShpE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*")>  _
    Function updateAeLShpEAsync(ByVal request As QUADALIN.updateAeLShpERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the MoE update, bound by QUADALIN.updateAeMoEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeMoEPortType")>  _
Public Interface updateAeMoEPortType
    
    ''' <summary>
    ''' Sends updateAeMoERequest under Action "updateAeMoE". Fault details are read by XmlSerializer
    ''' because SupportFaults is True.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeMoE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAeMoE(ByVal request As QUADALIN.updateAeMoERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeMoE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*")>  _
    Function updateAeMoEAsync(ByVal request As QUADALIN.updateAeMoERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the PPhsPred update, the operation whose name the shared response type carries. The
''' other 23 update contracts reuse its reply type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePPhsPredPortType")>  _
Public Interface updateAePPhsPredPortType
    
    ''' <summary>
    ''' Here the response type matches the operation name. Editing updateAePPhsPredResponse for this
    ''' call changes the reply of every update contract in this file.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePPhsPred", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAePPhsPred(ByVal request As QUADALIN.updateAePPhsPredRequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable form of updateAePPhsPred.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*")>  _
    Function updateAePPhsPredAsync(ByVal request As QUADALIN.updateAePPhsPredRequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the PProE update, the update counterpart of the templateAePProE contract at the top
''' of this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePProEPortType")>  _
Public Interface updateAePProEPortType
    
    ''' <summary>
    ''' Sends updateAePProERequest under Action "updateAePProE" and reads the shared update
    ''' response, whereas the template call for PProE returns findAePProEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function updateAePProE(ByVal request As QUADALIN.updateAePProERequest) As QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-returning twin of updateAePProE, with the same Action and message types as the blocking
    ''' call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*")>  _
    Function updateAePProEAsync(ByVal request As QUADALIN.updateAePProERequest) As System.Threading.Tasks.Task(Of QUADALIN.updateAePPhsPredResponse)
End Interface
