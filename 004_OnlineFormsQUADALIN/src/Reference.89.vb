' Declares thirteen WCF client contracts, each exposing one SOAP operation twice: as a blocking
' method and as a Task-returning method with the same Action string. Each operation takes its own
' request message type, but all of them return the same shared response type, so callers can
' handle replies the same way across contracts. Only the blocking members declare the exception
' fault and XmlSerializer formatting; the Task members carry just the operation attribute. An
' endpoint's contract setting in the application configuration must match each contract's
' ConfigurationName for a client or channel factory to bind to it. Strict and explicit options
' make implicit narrowing conversions and undeclared variables compile errors.
Option Strict On
Option Explicit On



''' <summary>
''' The ServiceContract namespace qualifies this contract's messages on the wire, so it must stay
''' equal to the namespace the service publishes. Changing it breaks message matching even if the
''' method signatures stay the same.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePReqENotesPortType")>  _
Public Interface updateAePReqENotesPortType
    
    ''' <summary>
    ''' If the service returns a SOAP fault whose detail is an exception element, the caller sees a
    ''' FaultException(Of exception). SupportFaults tells WCF to read that detail with the
    ''' XmlSerializer rather than the data contract serializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePReqENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAePReqENotes(ByVal request As updateAePReqENotesRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This shares its Action with the blocking member, so WCF treats the two as one operation. A
    ''' fault reaches the caller when the returned Task is awaited, not when this method is called.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqENotes", ReplyAction:="*")>  _
    Function updateAePReqENotesAsync(ByVal request As updateAePReqENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Endpoint configuration finds this contract by its ConfigurationName, not by the interface name.
''' Renaming the interface alone therefore leaves existing endpoint entries working.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePReqEPortType")>  _
Public Interface updateAePReqEPortType
    
    ''' <summary>
    ''' A ReplyAction of star means the Action header on the reply is not checked. Any response
    ''' action the service sends is accepted and deserialized as the shared response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAePReqE(ByVal request As updateAePReqERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based twin of the blocking call. Its request object must not be reused while the Task
    ''' is still pending if the caller changes it between calls.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePReqE", ReplyAction:="*")>  _
    Function updateAePReqEAsync(ByVal request As updateAePReqERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract follows the same pattern: one request type in, the shared response type out, with
''' faults declared only on the blocking member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePWkaEPortType")>  _
Public Interface updateAePWkaEPortType
    
    ''' <summary>
    ''' The Action string is sent as the SOAP action of the request. It must match exactly what the
    ''' service expects, including case.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAePWkaE(ByVal request As updateAePWkaERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting this yields the shared response type, just like every other operation in this file.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePWkaE", ReplyAction:="*")>  _
    Function updateAePWkaEAsync(ByVal request As updateAePWkaERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract keyed in configuration by its own ConfigurationName. Each contract needs its own
''' endpoint entry, or a channel built for it cannot find one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAePlanProEPortType")>  _
Public Interface updateAePlanProEPortType
    
    ''' <summary>
    ''' Faults from this operation are typed by the exception detail declared here. A fault with any
    ''' other detail arrives as a plain FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAePlanProE(ByVal request As updateAePlanProERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task-based version uses the same request type as the blocking call, so code can switch
    ''' between the two without changing how it builds the request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAePlanProE", ReplyAction:="*")>  _
    Function updateAePlanProEAsync(ByVal request As updateAePlanProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' A separate contract, with its own request message, for this operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSAdjEPortType")>  _
Public Interface updateAeSAdjEPortType
    
    ''' <summary>
    ''' Because this member sets XmlSerializerFormat, its request and response types are serialized
    ''' by the XmlSerializer. Their public members and XML attributes decide the element layout.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeSAdjE(ByVal request As updateAeSAdjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Paired with the blocking member by the shared Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSAdjE", ReplyAction:="*")>  _
    Function updateAeSAdjEAsync(ByVal request As updateAeSAdjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The ConfigurationName here must appear unchanged as the contract value of a client endpoint in
''' configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSBldCUdfPortType")>  _
Public Interface updateAeSBldCUdfPortType
    
    ''' <summary>
    ''' The synchronous call blocks the calling thread until the reply or a fault arrives.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSBldCUdf", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeSBldCUdf(ByVal request As updateAeSBldCUdfRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-returning version; it frees the calling thread while the reply is pending.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSBldCUdf", ReplyAction:="*")>  _
    Function updateAeSBldCUdfAsync(ByVal request As updateAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract follows the same one-operation pattern as the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSCtrEPortType")>  _
Public Interface updateAeSCtrEPortType
    
    ''' <summary>
    ''' A declared fault arrives as the typed FaultException. Transport failures and timeouts
    ''' surface as other communication exceptions.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeSCtrE(ByVal request As updateAeSCtrERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Action equals the blocking member's, so both map to the same server operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSCtrE", ReplyAction:="*")>  _
    Function updateAeSCtrEAsync(ByVal request As updateAeSCtrERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract is bound through its own ConfigurationName entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSFndApiPortType")>  _
Public Interface updateAeSFndApiPortType
    
    ''' <summary>
    ''' The request type is specific to this operation; the response type is the same one shared
    ''' across the file.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSFndApi", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeSFndApi(ByVal request As updateAeSFndApiRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting this surfaces the same fault types as the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndApi", ReplyAction:="*")>  _
    Function updateAeSFndApiAsync(ByVal request As updateAeSFndApiRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' A further contract that follows the pattern above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSFndCPortType")>  _
Public Interface updateAeSFndCPortType
    
    ''' <summary>
    ''' The fault namespace differs from the contract namespace. Fault detail is matched under the
    ''' namespace given in the FaultContract, not the one on the contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSFndC", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeSFndC(ByVal request As updateAeSFndCRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async twin matched to the blocking member by Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSFndC", ReplyAction:="*")>  _
    Function updateAeSFndCAsync(ByVal request As updateAeSFndCRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract is bound through its own ConfigurationName in configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSOciEPortType")>  _
Public Interface updateAeSOciEPortType
    
    ''' <summary>
    ''' SupportFaults applies the XmlSerializer to this operation's declared fault detail as well as
    ''' to its messages.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSOciE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeSOciE(ByVal request As updateAeSOciERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Returns a Task of the shared response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSOciE", ReplyAction:="*")>  _
    Function updateAeSOciEAsync(ByVal request As updateAeSOciERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Another single-operation contract in the same namespace as the rest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeSUsrDPortType")>  _
Public Interface updateAeSUsrDPortType
    
    ''' <summary>
    ''' Blocks until the reply arrives; a declared fault is raised as FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeSUsrD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeSUsrD(ByVal request As updateAeSUsrDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based form that shares the Action string with the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeSUsrD", ReplyAction:="*")>  _
    Function updateAeSUsrDAsync(ByVal request As updateAeSUsrDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Keyed in configuration by its ConfigurationName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeUtlCommMeterInvPortType")>  _
Public Interface updateAeUtlCommMeterInvPortType
    
    ''' <summary>
    ''' The request goes out under this Action. Faults are typed by the exception detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeUtlCommMeterInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeUtlCommMeterInv(ByVal request As updateAeUtlCommMeterInvRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting this gives the same response type as the blocking form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeUtlCommMeterInv", ReplyAction:="*")>  _
    Function updateAeUtlCommMeterInvAsync(ByVal request As updateAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The last contract in the file, built the same way as the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.updateAeXSubEPortType")>  _
Public Interface updateAeXSubEPortType
    
    ''' <summary>
    ''' The blocking call declares the same exception fault and XmlSerializer formatting as every
    ''' other blocking member here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeXSubE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="updateAeXSubE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function updateAeXSubE(ByVal request As updateAeXSubERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Paired by Action with the blocking member above, so both reach the same server operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="updateAeXSubE", ReplyAction:="*")>  _
    Function updateAeXSubEAsync(ByVal request As updateAeXSubERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface
