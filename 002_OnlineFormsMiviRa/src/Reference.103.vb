' Declares seventeen WCF service contracts that a client channel or ClientBase proxy can be built
' on, one per remote operation, and each has a blocking method and a Task-returning twin that
' share one SOAP action. A caller fills in the matching request object. The channel serializes it
' with XmlSerializer, sends it with that action string, and reads the reply back as
' updateAePPhsPredResponse, which is the single response type every operation here returns.
' Service faults whose detail is the exception type are declared as typed faults. Each contract's
' ConfigurationName is the key that ties it to an endpoint in configuration, so the names and the
' config must stay in step.
Option Strict On
Option Explicit On


''' <summary>
''' Namespace becomes this contract's namespace in its service description. ConfigurationName is
''' matched against the contract attribute of an endpoint element, so renaming it without editing
''' the config leaves a client created from configuration unable to find its endpoint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeLShpEPortType")>  _
Public Interface updateAeLShpEPortType
    
    ''' <summary>
    ''' Action is the literal SOAPAction header sent with the request. ReplyAction "*" accepts a
    ''' reply carrying any action instead of one derived from the operation name.
    ''' XmlSerializerFormat switches message serialization to XmlSerializer, and SupportFaults
    ''' extends that to fault details, so the exception element is read by the same serializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeLShpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeLShpE(ByVal request As OnlineForms.MiviRa.updateAeLShpERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Uses the same Action and the name plus Async, so WCF treats it and the method above as one
    ''' operation exposed two ways. The Task completes with the same reply, or faults with the
    ''' exception the blocking call would have thrown.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeLShpE", ReplyAction:="*")>  _
    Function updateAeLShpEAsync(ByVal request As OnlineForms.MiviRa.updateAeLShpERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Same shape as the previous contract. Only the action string, the request type and the
''' ConfigurationName differ, so one reply-handling path serves both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeMoEPortType")>  _
Public Interface updateAeMoEPortType
    
    ''' <summary>
    ''' Example: passing an updateAeMoERequest sends SOAPAction updateAeMoE. If the service answers
    ''' with a fault whose detail element is named exception in the fault namespace, the caller
    ''' catches FaultException(Of exception) instead of receiving a reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeMoE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeMoE(ByVal request As OnlineForms.MiviRa.updateAeMoERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting this gives the same updateAePPhsPredResponse as the synchronous call, without
    ''' blocking the calling thread while the request is in flight.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeMoE", ReplyAction:="*")>  _
    Function updateAeMoEAsync(ByVal request As OnlineForms.MiviRa.updateAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract's own operation is the one whose response class the other sixteen contracts reuse
''' for their replies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAePPhsPredPortType")>  _
Public Interface updateAePPhsPredPortType
    
    ''' <summary>
    ''' The fault contract covers the synchronous and Task forms alike because they describe one
    ''' operation. A caller that wants the detail catches FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAePPhsPred", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePPhsPred(ByVal request As OnlineForms.MiviRa.updateAePPhsPredRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task form suits callers that must stay responsive, such as a form handling user input
    ''' while the service call is pending.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePPhsPred", ReplyAction:="*")>  _
    Function updateAePPhsPredAsync(ByVal request As OnlineForms.MiviRa.updateAePPhsPredRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' To call this operation, open a ChannelFactory(Of updateAePProEPortType) or proxy against an
''' endpoint whose contract attribute equals the ConfigurationName here. The interface holds no
''' state of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAePProEPortType")>  _
Public Interface updateAePProEPortType
    
    ''' <summary>
    ''' The service dispatches on this Action string, so it must match the service description
    ''' exactly, including case. If it differs, the service cannot route the request to this
    ''' operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePProE(ByVal request As OnlineForms.MiviRa.updateAePProERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Either form may be chosen per call. Both reach the same remote operation and yield the same
    ''' reply type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePProE", ReplyAction:="*")>  _
    Function updateAePProEAsync(ByVal request As OnlineForms.MiviRa.updateAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract and updateAePReqEPortType below have similar names but are separate contracts with
''' separate ConfigurationNames. Each needs its own endpoint entry, and using the wrong one sends
''' the request to a different operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAePReqENotesPortType")>  _
Public Interface updateAePReqENotesPortType
    
    ''' <summary>
    ''' Example: an updateAePReqENotesRequest goes out under action updateAePReqENotes, and its
    ''' reply is deserialized into updateAePPhsPredResponse like every other operation in this set.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAePReqENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePReqENotes(ByVal request As OnlineForms.MiviRa.updateAePReqENotesRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*")>  _
    Function updateAePReqENotesAsync(ByVal request As OnlineForms.MiviRa.updateAePReqENotesRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Its action is updateAePReqE, which differs from the notes contract above only by the missing
''' suffix. That string alone decides which remote operation runs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAePReqEPortType")>  _
Public Interface updateAePReqEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePReqE(ByVal request As OnlineForms.MiviRa.updateAePReqERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    ''' <summary>
    ''' The asynchronous counterpart of updateAePReqE, paired through the identical Action value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*")>  _
    Function updateAePReqEAsync(ByVal request As OnlineForms.MiviRa.updateAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the same contract pattern: a namespace for the service description, a ConfigurationName
''' for endpoint lookup, and one operation with two call forms.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAePWkaEPortType")>  _
Public Interface updateAePWkaEPortType
    
    ''' <summary>
    ''' Faults come back under the exception element and are deserialized through XmlSerializer
    ''' because SupportFaults is true. Plain transport failures are not covered by this contract and
    ''' surface as ordinary communication exceptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePWkaE(ByVal request As OnlineForms.MiviRa.updateAePWkaERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*")>  _
    Function updateAePWkaEAsync(ByVal request As OnlineForms.MiviRa.updateAePWkaERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' The name differs from updateAePProEPortType only by the inner word. Endpoint entries in config
''' must use the full ConfigurationName to keep the two apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAePlanProEPortType")>  _
Public Interface updateAePlanProEPortType
    
    ''' <summary>
    ''' A request of type updateAePlanProERequest is sent with action updateAePlanProE. The reply
    ''' type stays the shared updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAePlanProE(ByVal request As OnlineForms.MiviRa.updateAePlanProERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*")>  _
    Function updateAePlanProEAsync(ByVal request As OnlineForms.MiviRa.updateAePlanProERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Like the rest, this contract declares only the operation. Binding, address and timeouts all come
''' from the endpoint selected by ConfigurationName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeSAdjEPortType")>  _
Public Interface updateAeSAdjEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSAdjE(ByVal request As OnlineForms.MiviRa.updateAeSAdjERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task-returning form of updateAeSAdjE shares that method's Action and fault declaration.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*")>  _
    Function updateAeSAdjEAsync(ByVal request As OnlineForms.MiviRa.updateAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' The operation name contains a mixed-case abbreviation. Action strings are compared exactly, so
''' its casing must be kept as written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeSBldCUdfPortType")>  _
Public Interface updateAeSBldCUdfPortType
    
    ''' <summary>
    ''' The request class updateAeSBldCUdfRequest carries the data. Its XML shape is fixed by that
    ''' class and by XmlSerializer, not by this interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeSBldCUdf", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSBldCUdf(ByVal request As OnlineForms.MiviRa.updateAeSBldCUdfRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*")>  _
    Function updateAeSBldCUdfAsync(ByVal request As OnlineForms.MiviRa.updateAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Another single-operation contract. Adding an operation here would also require a matching
''' operation on the service side under the new action.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeSCtrEPortType")>  _
Public Interface updateAeSCtrEPortType
    
    ''' <summary>
    ''' Example: an updateAeSCtrERequest sent under action updateAeSCtrE returns an
    ''' updateAePPhsPredResponse, or raises FaultException(Of exception) when the service reports a
    ''' fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSCtrE(ByVal request As OnlineForms.MiviRa.updateAeSCtrERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*")>  _
    Function updateAeSCtrEAsync(ByVal request As OnlineForms.MiviRa.updateAeSCtrERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract and updateAeSFndCPortType below share a prefix but differ in action and
''' ConfigurationName, so each must be wired to its own endpoint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeSFndApiPortType")>  _
Public Interface updateAeSFndApiPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeSFndApi", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSFndApi(ByVal request As OnlineForms.MiviRa.updateAeSFndApiRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting this from a UI thread resumes on that thread by default, the usual Task behaviour.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*")>  _
    Function updateAeSFndApiAsync(ByVal request As OnlineForms.MiviRa.updateAeSFndApiRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Uses the same namespace and fault arrangement as the other contracts. Only the updateAeSFndC
''' names are specific to it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeSFndCPortType")>  _
Public Interface updateAeSFndCPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeSFndC", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSFndC(ByVal request As OnlineForms.MiviRa.updateAeSFndCRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*")>  _
    Function updateAeSFndCAsync(ByVal request As OnlineForms.MiviRa.updateAeSFndCRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Declares a single remote operation and holds no state. Thread safety and lifetime belong to the
''' channel built on it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeSOciEPortType")>  _
Public Interface updateAeSOciEPortType
    
    ''' <summary>
    ''' Sent with action updateAeSOciE. As elsewhere, the reply is read as updateAePPhsPredResponse
    ''' whatever the operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeSOciE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSOciE(ByVal request As OnlineForms.MiviRa.updateAeSOciERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*")>  _
    Function updateAeSOciEAsync(ByVal request As OnlineForms.MiviRa.updateAeSOciERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Its operation takes updateAeSUsrDRequest. Switching to another request type would change the
''' message body the service receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeSUsrDPortType")>  _
Public Interface updateAeSUsrDPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeSUsrD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeSUsrD(ByVal request As OnlineForms.MiviRa.updateAeSUsrDRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous twin of updateAeSUsrD, sharing its Action and therefore its remote operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*")>  _
    Function updateAeSUsrDAsync(ByVal request As OnlineForms.MiviRa.updateAeSUsrDRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Unlike the others, this operation name has no trailing single letter. Its action string must
''' still match the service exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeUtlCommMeterInvPortType")>  _
Public Interface updateAeUtlCommMeterInvPortType
    
    ''' <summary>
    ''' Example: an updateAeUtlCommMeterInvRequest is sent under action updateAeUtlCommMeterInv. A
    ''' service fault with an exception detail surfaces as FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeUtlCommMeterInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeUtlCommMeterInv(ByVal request As OnlineForms.MiviRa.updateAeUtlCommMeterInvRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*")>  _
    Function updateAeUtlCommMeterInvAsync(ByVal request As OnlineForms.MiviRa.updateAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

''' <summary>
''' The last contract in the set, built on the same pattern of namespace, ConfigurationName and one
''' dual-form operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.updateAeXSubEPortType")>  _
Public Interface updateAeXSubEPortType
    
    ''' <summary>
    ''' The request type updateAeXSubERequest goes out under action updateAeXSubE, with faults read
    ''' through XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeXSubE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="updateAeXSubE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function updateAeXSubE(ByVal request As OnlineForms.MiviRa.updateAeXSubERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task form completes with the shared updateAePPhsPredResponse, matching every other
    ''' asynchronous method here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeXSubE", ReplyAction:="*")>  _
    Function updateAeXSubEAsync(ByVal request As OnlineForms.MiviRa.updateAeXSubERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface
