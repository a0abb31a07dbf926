' Declares the client-side WCF contracts for one SOAP service as thirty interfaces, each exposing
' its single operation twice: once as a blocking call and once as a Task-returning call, both
' under the same SOAP action. A proxy built from one of these interfaces uses XmlSerializer to
' write the operation's request type and to read its reply type. On the blocking path, a fault
' whose detail is the exception type arrives as FaultException(Of exception). Every update
' operation here replies with updateAePPhsPredResponse, so that one type's XML shape governs all
' of their replies at once. Option Strict and Option Explicit make implicit narrowing conversions
' and undeclared variables compile errors in this file.
Option Strict On
Option Explicit On



''' <summary>
''' Each interface here is one port type carrying one operation. ConfigurationName is the value
''' a client endpoint's contract setting must name in configuration, so renaming it, including
''' the MiviRa prefix before the dot, leaves that endpoint unmatched. Namespace gives the
''' contract its XML qualified name and is kept apart from the fault namespace used below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAePReqENotesAePReqEPortType")>  _
Public Interface templateAePReqENotesAePReqEPortType
    
    ''' <summary>
    ''' The Action string is sent verbatim as the SOAP action, a bare operation name rather than a
    ''' URI, so it must equal what the service dispatches on. ReplyAction "*" lets the client accept
    ''' a reply whatever action it carries. A fault whose detail element is named exception in the
    ''' fmax-web-services namespace is raised as FaultException(Of exception). A fault whose detail
    ''' has any other name or namespace arrives as a plain FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqENotesAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAePReqENotesAePReqE(ByVal request As templateAePReqENotesAePReqERequest) As templateAePReqENotesAePReqEResponse
    
    ''' <summary>
    ''' This method shares the sync method's Action, which is how WCF pairs the two into one
    ''' operation. It repeats neither the fault nor the serializer attribute, so the operation's
    ''' description, including how faults are typed, comes from the sync declaration above. Changing
    ''' the Action on only one of the pair would split them into two operations with the same
    ''' action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqENotesAePReqE", ReplyAction:="*")>  _
    Function templateAePReqENotesAePReqEAsync(ByVal request As templateAePReqENotesAePReqERequest) As System.Threading.Tasks.Task(Of templateAePReqENotesAePReqEResponse)
End Interface

''' <summary>
''' Same layout as the contract above, but with its own ConfigurationName. A client for it therefore
''' needs its own endpoint entry, even when that entry points at the same service address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAePReqEPortType")>  _
Public Interface templateAePReqEPortType
    
    ''' <summary>
    ''' XmlSerializerFormat with SupportFaults makes XmlSerializer, not DataContractSerializer, read
    ''' both the templateAePReqEResponse body and the exception fault detail. Element names on the
    ''' wire therefore follow XmlSerializer's rules for those types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAePReqE(ByVal request As templateAePReqERequest) As templateAePReqEResponse
    
    ''' <summary>
    ''' Awaiting this task does not block the calling thread. A fault or transport error is rethrown
    ''' when the task is awaited, not when this method returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePReqE", ReplyAction:="*")>  _
    Function templateAePReqEAsync(ByVal request As templateAePReqERequest) As System.Threading.Tasks.Task(Of templateAePReqEResponse)
End Interface

''' <summary>
''' Contract for the templateAePWkaE action. Its request and reply types are used by no other
''' interface here, so reshaping them affects this operation alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAePWkaEPortType")>  _
Public Interface templateAePWkaEPortType
    
    ''' <summary>
    ''' The blocking call waits until a reply, a fault or the binding's send timeout. A timeout
    ''' surfaces as TimeoutException, and transport failures surface as CommunicationException,
    ''' separately from the typed fault declared here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAePWkaE(ByVal request As templateAePWkaERequest) As templateAePWkaEResponse
    
    ''' <summary>
    ''' The Async name suffix is not part of the wire contract. The operation keeps the name and
    ''' Action of its sync twin, so both calls send identical messages.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePWkaE", ReplyAction:="*")>  _
    Function templateAePWkaEAsync(ByVal request As templateAePWkaERequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
End Interface

''' <summary>
''' Contract for templateAePlanProE, following the same pattern: one action name, used for the
''' request and for the declared fault.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAePlanProEPortType")>  _
Public Interface templateAePlanProEPortType
    
    ''' <summary>
    ''' The request wrapper templateAePlanProERequest is the whole message body XmlSerializer
    ''' writes, so anything the service needs must be set on that object before the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAePlanProE(ByVal request As templateAePlanProERequest) As templateAePlanProEResponse
    
    ''' <summary>
    ''' Asynchronous counterpart of templateAePlanProE. The reply type templateAePlanProEResponse is
    ''' the result of the Task rather than a return value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePlanProE", ReplyAction:="*")>  _
    Function templateAePlanProEAsync(ByVal request As templateAePlanProERequest) As System.Threading.Tasks.Task(Of templateAePlanProEResponse)
End Interface

''' <summary>
''' Contract for templateAeSAdjE. Its ConfigurationName is the string an endpoint's contract setting
''' must carry to bind to this interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeSAdjEPortType")>  _
Public Interface templateAeSAdjEPortType
    
    ''' <summary>
    ''' The fault detail type is the same exception class for every operation in this file, so one
    ''' catch of FaultException(Of exception) handles faults from any of these contracts' sync
    ''' calls.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeSAdjE(ByVal request As templateAeSAdjERequest) As templateAeSAdjEResponse
    
    ''' <summary>
    ''' Task-based call for templateAeSAdjE. It sends the same message as the sync method and
    ''' differs only in how the caller waits for the reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSAdjE", ReplyAction:="*")>  _
    Function templateAeSAdjEAsync(ByVal request As templateAeSAdjERequest) As System.Threading.Tasks.Task(Of templateAeSAdjEResponse)
End Interface

''' <summary>
''' Contract for templateAeSCtrE. Unlike the other template contracts, its reply type is not named
''' after its own operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeSCtrEPortType")>  _
Public Interface templateAeSCtrEPortType
    
    ''' <summary>
    ''' The reply is read as findAeSCtrEByKeyResponse. What the client accepts depends on that
    ''' type's serialized XML shape, not on its class name, so the service's reply for
    ''' templateAeSCtrE must match that shape or deserialization fails.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeSCtrE(ByVal request As templateAeSCtrERequest) As findAeSCtrEByKeyResponse
    
    ''' <summary>
    ''' The result type is findAeSCtrEByKeyResponse here as well. Keep the sync and async return
    ''' types identical, or WCF cannot pair the two methods into one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeSCtrE", ReplyAction:="*")>  _
    Function templateAeSCtrEAsync(ByVal request As templateAeSCtrERequest) As System.Threading.Tasks.Task(Of findAeSCtrEByKeyResponse)
End Interface

''' <summary>
''' First of the 24 update contracts. Every one of them replies with updateAePPhsPredResponse, so a
''' change to that type changes the expected reply of all of them together.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeAAssetEPortType")>  _
Public Interface updateAeAAssetEPortType
    
    ''' <summary>
    ''' updateAeAAssetERequest is specific to this operation, but the reply type is shared. A reply
    ''' that reads correctly here will read the same way for any other update operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeAAssetE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeAAssetE(ByVal request As updateAeAAssetERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based twin of updateAeAAssetE, returning the shared updateAePPhsPredResponse once the
    ''' reply arrives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAAssetE", ReplyAction:="*")>  _
    Function updateAeAAssetEAsync(ByVal request As updateAeAAssetERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeArtifactLink. Its action name carries no trailing E, and since it is
''' matched character for character, it must be kept exactly as written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeArtifactLinkPortType")>  _
Public Interface updateAeArtifactLinkPortType
    
    ''' <summary>
    ''' The fault namespace fmax-web-services differs from the contract namespace fmax-wsdl. Moving
    ''' the fault into the contract namespace would stop the client from recognising the service's
    ''' exception detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeArtifactLink", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeArtifactLink(ByVal request As updateAeArtifactLinkRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous updateAeArtifactLink call. Any fault is observed only when the returned task is
    ''' awaited or its result is read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeArtifactLink", ReplyAction:="*")>  _
    Function updateAeArtifactLinkAsync(ByVal request As updateAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeAstLeaseInv, again replying with the shared update response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeAstLeaseInvPortType")>  _
Public Interface updateAeAstLeaseInvPortType
    
    ''' <summary>
    ''' The blocking call sends updateAeAstLeaseInvRequest under the action updateAeAstLeaseInv and
    ''' returns the shared response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAstLeaseInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeAstLeaseInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeAstLeaseInv(ByVal request As updateAeAstLeaseInvRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeAstLeaseInv. It shares the Action, and with it the fault typing
    ''' declared on the sync method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeAstLeaseInv", ReplyAction:="*")>  _
    Function updateAeAstLeaseInvAsync(ByVal request As updateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCApiConE. Its name sits next to updateAeCApiE and updateAeCApiPrjE below,
''' so be careful not to swap ConfigurationName or Action strings between these three near-identical
''' contracts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCApiConEPortType")>  _
Public Interface updateAeCApiConEPortType
    
    ''' <summary>
    ''' A typo in this Action would still compile; the service would receive an unrecognised SOAP
    ''' action and answer with a fault or an error at run time.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCApiConE(ByVal request As updateAeCApiConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async counterpart; it sends the same updateAeCApiConERequest body as the sync call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiConE", ReplyAction:="*")>  _
    Function updateAeCApiConEAsync(ByVal request As updateAeCApiConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCApiE, the shortest of the three CApi names. Each has its own request type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCApiEPortType")>  _
Public Interface updateAeCApiEPortType
    
    ''' <summary>
    ''' XmlSerializer needs updateAeCApiERequest to be serializable by it, meaning a public type
    ''' with a parameterless constructor. Otherwise the proxy fails when it is created or first
    ''' used.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCApiE(ByVal request As updateAeCApiERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeCApiE with the shared response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiE", ReplyAction:="*")>  _
    Function updateAeCApiEAsync(ByVal request As updateAeCApiERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCApiPrjE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCApiPrjEPortType")>  _
Public Interface updateAeCApiPrjEPortType
    
    ''' <summary>
    ''' The sync call blocks until the shared updateAePPhsPredResponse arrives or a
    ''' FaultException(Of exception) is thrown.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCApiPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCApiPrjE(ByVal request As updateAeCApiPrjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous updateAeCApiPrjE. Action and reply type match the sync declaration, as the
    ''' pairing requires.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCApiPrjE", ReplyAction:="*")>  _
    Function updateAeCApiPrjEAsync(ByVal request As updateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCConE. It has no relation in code to updateAeCApiConE or updateAeCPrjConE;
''' the shared reply type is their only link.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCConEPortType")>  _
Public Interface updateAeCConEPortType
    
    ''' <summary>
    ''' The request type updateAeCConERequest decides the body element sent under the updateAeCConE
    ''' action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCConE(ByVal request As updateAeCConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based updateAeCConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCConE", ReplyAction:="*")>  _
    Function updateAeCConEAsync(ByVal request As updateAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCInvD, one of the few action names here that ends in D rather than E. It
''' must be matched exactly as written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCInvDPortType")>  _
Public Interface updateAeCInvDPortType
    
    ''' <summary>
    ''' The fault contract repeats the request action updateAeCInvD as its Action, as every fault
    ''' contract in this file does with its own operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCInvD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCInvD(ByVal request As updateAeCInvDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async updateAeCInvD; the caller awaits the shared response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCInvD", ReplyAction:="*")>  _
    Function updateAeCInvDAsync(ByVal request As updateAeCInvDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCPrjConE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCPrjConEPortType")>  _
Public Interface updateAeCPrjConEPortType
    
    ''' <summary>
    ''' The blocking call for updateAeCPrjConE. Its fault and serializer settings match every other
    ''' operation here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCPrjConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCPrjConE(ByVal request As updateAeCPrjConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeCPrjConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCPrjConE", ReplyAction:="*")>  _
    Function updateAeCPrjConEAsync(ByVal request As updateAeCPrjConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCpConsultInv. The lowercase p in Cp is part of the matched names, so it
''' differs from the CApi contracts above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCpConsultInvPortType")>  _
Public Interface updateAeCpConsultInvPortType
    
    ''' <summary>
    ''' The request goes out as updateAeCpConsultInvRequest and the reply comes back as the shared
    ''' update response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpConsultInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCpConsultInv(ByVal request As updateAeCpConsultInvRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous updateAeCpConsultInv.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpConsultInv", ReplyAction:="*")>  _
    Function updateAeCpConsultInvAsync(ByVal request As updateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCpExtE. It is distinct from updateAeIExtE further down, although the two
''' names differ only in their middle letters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCpExtEPortType")>  _
Public Interface updateAeCpExtEPortType
    
    ''' <summary>
    ''' The sync call for updateAeCpExtE, with the usual typed exception fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCpExtE(ByVal request As updateAeCpExtERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based updateAeCpExtE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpExtE", ReplyAction:="*")>  _
    Function updateAeCpExtEAsync(ByVal request As updateAeCpExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCpPayApp.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCpPayAppPortType")>  _
Public Interface updateAeCpPayAppPortType
    
    ''' <summary>
    ''' A fault from updateAeCpPayApp surfaces as FaultException(Of exception), the same type as for
    ''' every other operation. The exception type alone therefore does not tell which operation
    ''' failed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpPayApp", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCpPayApp(ByVal request As updateAeCpPayAppRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async updateAeCpPayApp.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPayApp", ReplyAction:="*")>  _
    Function updateAeCpPayAppAsync(ByVal request As updateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeCpPrjActivity.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeCpPrjActivityPortType")>  _
Public Interface updateAeCpPrjActivityPortType
    
    ''' <summary>
    ''' The blocking call sends updateAeCpPrjActivityRequest and returns the shared response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPrjActivity", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeCpPrjActivity", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeCpPrjActivity(ByVal request As updateAeCpPrjActivityRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeCpPrjActivity.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeCpPrjActivity", ReplyAction:="*")>  _
    Function updateAeCpPrjActivityAsync(ByVal request As updateAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeHEmpE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeHEmpEPortType")>  _
Public Interface updateAeHEmpEPortType
    
    ''' <summary>
    ''' Like all sync methods here, this one uses XmlSerializer for the body and for the fault
    ''' detail because of SupportFaults.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeHEmpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeHEmpE(ByVal request As updateAeHEmpERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous updateAeHEmpE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeHEmpE", ReplyAction:="*")>  _
    Function updateAeHEmpEAsync(ByVal request As updateAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeIAqrR, whose action ends in R. It must be kept exactly as written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeIAqrRPortType")>  _
Public Interface updateAeIAqrRPortType
    
    ''' <summary>
    ''' The sync updateAeIAqrR call, replying with the shared update response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIAqrR", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIAqrR(ByVal request As updateAeIAqrRRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based updateAeIAqrR.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIAqrR", ReplyAction:="*")>  _
    Function updateAeIAqrRAsync(ByVal request As updateAeIAqrRRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeIDisbE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeIDisbEPortType")>  _
Public Interface updateAeIDisbEPortType
    
    ''' <summary>
    ''' The blocking call for updateAeIDisbE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIDisbE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIDisbE(ByVal request As updateAeIDisbERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async updateAeIDisbE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIDisbE", ReplyAction:="*")>  _
    Function updateAeIDisbEAsync(ByVal request As updateAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeIExtE, separate from updateAeCpExtE above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeIExtEPortType")>  _
Public Interface updateAeIExtEPortType
    
    ''' <summary>
    ''' The sync updateAeIExtE call, with the typed exception fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIExtE(ByVal request As updateAeIExtERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeIExtE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIExtE", ReplyAction:="*")>  _
    Function updateAeIExtEAsync(ByVal request As updateAeIExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeIPoeENotes, next to updateAeIPoeE below. The two have separate request
''' types and separate actions but the same reply type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeIPoeENotesPortType")>  _
Public Interface updateAeIPoeENotesPortType
    
    ''' <summary>
    ''' Sending updateAeIPoeENotesRequest under the updateAeIPoeE action would reach the other
    ''' operation, so the Action and the request type must stay paired as declared.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeENotes", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIPoeENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIPoeENotes(ByVal request As updateAeIPoeENotesRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async updateAeIPoeENotes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeENotes", ReplyAction:="*")>  _
    Function updateAeIPoeENotesAsync(ByVal request As updateAeIPoeENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeIPoeE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeIPoeEPortType")>  _
Public Interface updateAeIPoeEPortType
    
    ''' <summary>
    ''' The blocking updateAeIPoeE call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIPoeE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIPoeE(ByVal request As updateAeIPoeERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based updateAeIPoeE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIPoeE", ReplyAction:="*")>  _
    Function updateAeIPoeEAsync(ByVal request As updateAeIPoeERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeIRecE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeIRecEPortType")>  _
Public Interface updateAeIRecEPortType
    
    ''' <summary>
    ''' The sync updateAeIRecE call, returning the shared response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIRecE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIRecE(ByVal request As updateAeIRecERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async updateAeIRecE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIRecE", ReplyAction:="*")>  _
    Function updateAeIRecEAsync(ByVal request As updateAeIRecERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeIReleaseE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeIReleaseEPortType")>  _
Public Interface updateAeIReleaseEPortType
    
    ''' <summary>
    ''' The blocking updateAeIReleaseE call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIReleaseE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIReleaseE(ByVal request As updateAeIReleaseERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of updateAeIReleaseE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIReleaseE", ReplyAction:="*")>  _
    Function updateAeIReleaseEAsync(ByVal request As updateAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeIUomD, another action name ending in D.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeIUomDPortType")>  _
Public Interface updateAeIUomDPortType
    
    ''' <summary>
    ''' The sync updateAeIUomD call, with the typed exception fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIUomD", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeIUomD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeIUomD(ByVal request As updateAeIUomDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async updateAeIUomD.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeIUomD", ReplyAction:="*")>  _
    Function updateAeIUomDAsync(ByVal request As updateAeIUomDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeJPrjE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeJPrjEPortType")>  _
Public Interface updateAeJPrjEPortType
    
    ''' <summary>
    ''' The blocking updateAeJPrjE call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeJPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeJPrjE(ByVal request As updateAeJPrjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based updateAeJPrjE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeJPrjE", ReplyAction:="*")>  _
    Function updateAeJPrjEAsync(ByVal request As updateAeJPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for updateAeKacRequestE, the last of the update contracts. It still replies with the
''' shared updateAePPhsPredResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeKacRequestEPortType")>  _
Public Interface updateAeKacRequestEPortType
    
    ''' <summary>
    ''' The request type is named updateAeKacRequestERequest because the operation's own name
    ''' already contains Request. The doubled word is part of the type name and must be kept.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeKacRequestE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeKacRequestE(ByVal request As updateAeKacRequestERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous updateAeKacRequestE. It shares the Action and reply type with its sync twin.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeKacRequestE", ReplyAction:="*")>  _
    Function updateAeKacRequestEAsync(ByVal request As updateAeKacRequestERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface
