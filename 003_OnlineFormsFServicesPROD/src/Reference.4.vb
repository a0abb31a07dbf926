' Declares client-side WCF service contracts for a SOAP service, one interface per remote
' operation. Each interface has a blocking method and a Task-returning method that share one SOAP
' Action. A caller creates a channel for a contract through the endpoint named by its
' ConfigurationName, builds the matching request object, and gets back updateAePPhsPredResponse,
' the reply type of every operation here. Faults declared on the blocking methods reach the caller
' as FaultException(Of exception), with the detail read by XmlSerializer. Option Strict and Option
' Explicit apply to the whole file, forbidding implicit narrowing conversions, late binding and
' undeclared variables.
Option Strict On
Option Explicit On



''' <summary>
''' Contract for the insertAeCApiPrjE operation. Its ConfigurationName is the value a client
''' endpoint in the application configuration must give as its contract for a channel of this
''' interface to be built from configuration; renaming either side breaks that lookup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCApiPrjEPortType")>  _
Public Interface insertAeCApiPrjEPortType
    
    ''' <summary>
    ''' A SOAP fault whose detail matches the exception type reaches the caller as FaultException(Of
    ''' exception); undeclared faults arrive as plain FaultException. SupportFaults:=true makes
    ''' XmlSerializer, not DataContractSerializer, deserialize that fault detail, matching the
    ''' serializer used for the message body.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCApiPrjE(ByVal request As insertAeCApiPrjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based counterpart of insertAeCApiPrjE. Because it has the same name stem and Action,
    ''' WCF pairs it with the blocking method as one operation, so both put the same message on the
    ''' wire and either can be called on the same channel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*")>  _
    Function insertAeCApiPrjEAsync(ByVal request As insertAeCApiPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Same shape as the previous contract, bound to the insertAeCConE action; only the interface name,
''' request type and Action string differ.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCConEPortType")>  _
Public Interface insertAeCConEPortType
    
    ''' <summary>
    ''' Returns updateAePPhsPredResponse, the reply type shared by every operation in this file, so
    ''' reply-handling code written for one operation can read the replies of the others.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCConE(ByVal request As insertAeCConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' ReplyAction "*" lets the client accept the reply whatever Action header the service puts on
    ''' it, so a reply is not rejected for carrying an unexpected action value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*")>  _
    Function insertAeCConEAsync(ByVal request As insertAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCInvD. The Action string on its methods is what the service dispatches on,
''' so it has to match the service's operation exactly; a change here sends requests the service
''' cannot route.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCInvDPortType")>  _
Public Interface insertAeCInvDPortType
    
    ''' <summary>
    ''' The blocking call holds the calling thread until the reply arrives, a fault is returned, or
    ''' the binding's send timeout elapses and a TimeoutException is thrown.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCInvD", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCInvD", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCInvD(ByVal request As insertAeCInvDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The returned Task completes with the reply or ends faulted; awaiting it rethrows the
    ''' FaultException or communication error instead of returning a response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCInvD", ReplyAction:="*")>  _
    Function insertAeCInvDAsync(ByVal request As insertAeCInvDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCPrjConE, built on the same pattern: one request type in, the shared
''' response type out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCPrjConEPortType")>  _
Public Interface insertAeCPrjConEPortType
    
    ''' <summary>
    ''' With XmlSerializerFormat the request and response classes are serialized by XmlSerializer,
    ''' so their public members and Xml attributes, not data-contract attributes, decide the element
    ''' names sent.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCPrjConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCPrjConE(ByVal request As insertAeCPrjConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting this method keeps the calling thread free while the request is in flight, which
    ''' matters when the caller is a UI or request-handling thread.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*")>  _
    Function insertAeCPrjConEAsync(ByVal request As insertAeCPrjConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCpConsultInv; the channel for it is configured separately from the other
''' contracts through its own ConfigurationName, even though all of them share one service
''' namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCpConsultInvPortType")>  _
Public Interface insertAeCpConsultInvPortType
    
    ''' <summary>
    ''' If the service replies with a fault whose detail is not the exception type, the caller
    ''' receives a FaultException without typed detail and has to inspect its message or code.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpConsultInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCpConsultInv(ByVal request As insertAeCpConsultInvRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous form of insertAeCpConsultInv; it sends the same insertAeCpConsultInvRequest
    ''' message as the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*")>  _
    Function insertAeCpConsultInvAsync(ByVal request As insertAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCpExtE, one more operation that takes its own request type and returns
''' updateAePPhsPredResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCpExtEPortType")>  _
Public Interface insertAeCpExtEPortType
    
    ''' <summary>
    ''' The fault detail name and namespace given here must match the fault element the service
    ''' emits, or the typed FaultException(Of exception) cannot be built from it.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCpExtE(ByVal request As insertAeCpExtERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-returning method for insertAeCpExtE; it and the blocking method resolve to the same
    ''' operation description on the channel.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*")>  _
    Function insertAeCpExtEAsync(ByVal request As insertAeCpExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCpPayApp. Callers pick this interface by its ConfigurationName when
''' creating a ChannelFactory from configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCpPayAppPortType")>  _
Public Interface insertAeCpPayAppPortType
    
    ''' <summary>
    ''' The blocking insertAeCpPayApp call returns only after the service replies; a fault here
    ''' surfaces as an exception, not as a response object.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpPayApp", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCpPayApp(ByVal request As insertAeCpPayAppRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous insertAeCpPayApp; the exception for a failed call is carried by the Task rather
    ''' than thrown at the call site.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*")>  _
    Function insertAeCpPayAppAsync(ByVal request As insertAeCpPayAppRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeCpPrjActivity, following the same one-operation-per-interface layout as the
''' rest of the file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeCpPrjActivityPortType")>  _
Public Interface insertAeCpPrjActivityPortType
    
    ''' <summary>
    ''' Action "insertAeCpPrjActivity" is sent as the SOAP action of the request message and must
    ''' stay identical on both methods of this interface for WCF to pair them.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpPrjActivity", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPrjActivity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeCpPrjActivity(ByVal request As insertAeCpPrjActivityRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeCpPrjActivity; its result type is the same shared response class as the
    ''' blocking method's.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPrjActivity", ReplyAction:="*")>  _
    Function insertAeCpPrjActivityAsync(ByVal request As insertAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeHEmpE, with the same attributes and pairing as the contracts above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeHEmpEPortType")>  _
Public Interface insertAeHEmpEPortType
    
    ''' <summary>
    ''' The fault contract and XmlSerializer settings on the blocking method apply to the paired
    ''' operation, so typed faults are also expected when the Async method is awaited.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeHEmpE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeHEmpE(ByVal request As insertAeHEmpERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async twin of insertAeHEmpE; it takes the same insertAeHEmpERequest as the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*")>  _
    Function insertAeHEmpEAsync(ByVal request As insertAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIAqrR; its ConfigurationName carries the same prefix as every other
''' contract here, so all of them are looked up by that prefix in client configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIAqrRPortType")>  _
Public Interface insertAeIAqrRPortType
    
    ''' <summary>
    ''' Blocking insertAeIAqrR; the reply is deserialized into updateAePPhsPredResponse whatever the
    ''' operation name suggests, so the response class must cover the elements this operation
    ''' returns.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIAqrR", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeIAqrR(ByVal request As insertAeIAqrRRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeIAqrR; awaiting it gives the same response instance shape as the blocking
    ''' call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*")>  _
    Function insertAeIAqrRAsync(ByVal request As insertAeIAqrRRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIDisbE, exposing one request/reply operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIDisbEPortType")>  _
Public Interface insertAeIDisbEPortType
    
    ''' <summary>
    ''' A declared fault from insertAeIDisbE can be caught as FaultException(Of exception) to read
    ''' its Detail object; the channel stays usable after such a fault, unlike after a communication
    ''' error.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIDisbE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeIDisbE(ByVal request As insertAeIDisbERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous insertAeIDisbE, sending the same request message as the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*")>  _
    Function insertAeIDisbEAsync(ByVal request As insertAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIExtE with the same Action on both members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIExtEPortType")>  _
Public Interface insertAeIExtEPortType
    
    ''' <summary>
    ''' The blocking insertAeIExtE call throws instead of returning when the channel is faulted or
    ''' closed.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeIExtE(ByVal request As insertAeIExtERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeIExtE; calling it on a closed or faulted channel fails in the same way as
    ''' the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*")>  _
    Function insertAeIExtEAsync(ByVal request As insertAeIExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIPoeENotes, a separate contract from insertAeIPoeE below even though their
''' names overlap.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIPoeENotesPortType")>  _
Public Interface insertAeIPoeENotesPortType
    
    ''' <summary>
    ''' The Action "insertAeIPoeENotes" has to be distinct from "insertAeIPoeE" so the service
    ''' routes the two requests to different operations.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIPoeENotes", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeENotes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeIPoeENotes(ByVal request As insertAeIPoeENotesRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeIPoeENotes, sharing the Action of its blocking counterpart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeENotes", ReplyAction:="*")>  _
    Function insertAeIPoeENotesAsync(ByVal request As insertAeIPoeENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIPoeE, the operation next to insertAeIPoeENotes; each has its own request
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIPoeEPortType")>  _
Public Interface insertAeIPoeEPortType
    
    ''' <summary>
    ''' Blocking insertAeIPoeE. The request is an insertAeIPoeERequest, not the Notes request, so
    ''' the two cannot be swapped at compile time under Option Strict.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIPoeE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeIPoeE(ByVal request As insertAeIPoeERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeIPoeE returning the shared response class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*")>  _
    Function insertAeIPoeEAsync(ByVal request As insertAeIPoeERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIRecE, declared like the others in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIRecEPortType")>  _
Public Interface insertAeIRecEPortType
    
    ''' <summary>
    ''' XmlSerializer with SupportFaults here means both reply and fault detail go through
    ''' XmlSerializer for insertAeIRecE.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIRecE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeIRecE(ByVal request As insertAeIRecERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous insertAeIRecE; awaiting it surfaces declared faults as FaultException(Of
    ''' exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*")>  _
    Function insertAeIRecEAsync(ByVal request As insertAeIRecERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIReleaseE, with one blocking and one Task-returning member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIReleaseEPortType")>  _
Public Interface insertAeIReleaseEPortType
    
    ''' <summary>
    ''' Blocking insertAeIReleaseE; a timeout leaves the outcome on the service unknown, so a retry
    ''' may send the same request twice.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIReleaseE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeIReleaseE(ByVal request As insertAeIReleaseERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeIReleaseE, mapped to the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*")>  _
    Function insertAeIReleaseEAsync(ByVal request As insertAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeIUomD; its ConfigurationName is the lookup key for its endpoint.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeIUomDPortType")>  _
Public Interface insertAeIUomDPortType
    
    ''' <summary>
    ''' The insertAeIUomD call returns updateAePPhsPredResponse; callers read operation-specific
    ''' results from that shared class.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIUomD", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeIUomD", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeIUomD(ByVal request As insertAeIUomDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeIUomD sending insertAeIUomDRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIUomD", ReplyAction:="*")>  _
    Function insertAeIUomDAsync(ByVal request As insertAeIUomDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeJPrjE, following the file's single-operation pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeJPrjEPortType")>  _
Public Interface insertAeJPrjEPortType
    
    ''' <summary>
    ''' Declared faults from insertAeJPrjE carry an exception detail read by XmlSerializer.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeJPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeJPrjE(ByVal request As insertAeJPrjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeJPrjE; its Task finishes once the reply or fault has been received.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*")>  _
    Function insertAeJPrjEAsync(ByVal request As insertAeJPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeKacRequestE. The interface name gains the PortType suffix and the request
''' class the Request suffix, which yields insertAeKacRequestERequest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeKacRequestEPortType")>  _
Public Interface insertAeKacRequestEPortType
    
    ''' <summary>
    ''' Blocking insertAeKacRequestE; Action and operation name are identical, as in every contract
    ''' here.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeKacRequestE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeKacRequestE(ByVal request As insertAeKacRequestERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeKacRequestE taking the same request class.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*")>  _
    Function insertAeKacRequestEAsync(ByVal request As insertAeKacRequestERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeLShpE, with the same attribute layout as its neighbours.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeLShpEPortType")>  _
Public Interface insertAeLShpEPortType
    
    ''' <summary>
    ''' The blocking insertAeLShpE call raises FaultException(Of exception) for declared service
    ''' faults.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeLShpE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeLShpE(ByVal request As insertAeLShpERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeLShpE, paired by Action with the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*")>  _
    Function insertAeLShpEAsync(ByVal request As insertAeLShpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeMoE; its endpoint is found in configuration by its ConfigurationName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeMoEPortType")>  _
Public Interface insertAeMoEPortType
    
    ''' <summary>
    ''' Blocking insertAeMoE sends insertAeMoERequest and waits for updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeMoE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeMoE(ByVal request As insertAeMoERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeMoE; its result has the same type as the blocking call's.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*")>  _
    Function insertAeMoEAsync(ByVal request As insertAeMoERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePPhsPred, the operation whose name the shared response type
''' updateAePPhsPredResponse resembles; the other contracts use that same type as their reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePPhsPredPortType")>  _
Public Interface insertAePPhsPredPortType
    
    ''' <summary>
    ''' The insertAePPhsPred Action is distinct from any update operation's action, so sharing a
    ''' response class does not merge the operations.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePPhsPred", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAePPhsPred(ByVal request As insertAePPhsPredRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAePPhsPred, sending the same insertAePPhsPredRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*")>  _
    Function insertAePPhsPredAsync(ByVal request As insertAePPhsPredRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePProE, declared on the same pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePProEPortType")>  _
Public Interface insertAePProEPortType
    
    ''' <summary>
    ''' Blocking insertAePProE; declared faults arrive typed, other failures as communication or
    ''' timeout exceptions.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePProE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAePProE(ByVal request As insertAePProERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAePProE returning the shared response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*")>  _
    Function insertAePProEAsync(ByVal request As insertAePProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePReqENotes, separate from insertAePReqE just below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePReqENotesPortType")>  _
Public Interface insertAePReqENotesPortType
    
    ''' <summary>
    ''' The Notes operation has its own Action and request type, so it reaches a different service
    ''' operation than insertAePReqE.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePReqENotes", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAePReqENotes(ByVal request As insertAePReqENotesRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAePReqENotes paired with the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*")>  _
    Function insertAePReqENotesAsync(ByVal request As insertAePReqENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePReqE, with one blocking and one Task-returning member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePReqEPortType")>  _
Public Interface insertAePReqEPortType
    
    ''' <summary>
    ''' Blocking insertAePReqE taking insertAePReqERequest.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePReqE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAePReqE(ByVal request As insertAePReqERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAePReqE; awaiting it rethrows any fault carried by the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*")>  _
    Function insertAePReqEAsync(ByVal request As insertAePReqERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePWkaE, declared like the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePWkaEPortType")>  _
Public Interface insertAePWkaEPortType
    
    ''' <summary>
    ''' XmlSerializer formats the insertAePWkaE request, so element names come from the request
    ''' class's Xml attributes.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePWkaE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAePWkaE(ByVal request As insertAePWkaERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAePWkaE with the same Action as the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*")>  _
    Function insertAePWkaEAsync(ByVal request As insertAePWkaERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAePlanProE, distinct from insertAePProE despite the similar name; each has
''' its own Action.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAePlanProEPortType")>  _
Public Interface insertAePlanProEPortType
    
    ''' <summary>
    ''' Blocking insertAePlanProE; its Action "insertAePlanProE" routes it apart from
    ''' "insertAePProE".
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePlanProE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAePlanProE(ByVal request As insertAePlanProERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAePlanProE sharing the request and response types of the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*")>  _
    Function insertAePlanProEAsync(ByVal request As insertAePlanProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeSAdjE, one of the operations whose names start with insertAeS.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSAdjEPortType")>  _
Public Interface insertAeSAdjEPortType
    
    ''' <summary>
    ''' Blocking insertAeSAdjE; declared faults carry the exception detail.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSAdjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeSAdjE(ByVal request As insertAeSAdjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeSAdjE, paired by Action and name with the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*")>  _
    Function insertAeSAdjEAsync(ByVal request As insertAeSAdjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeSBldCUdf, with the same ConfigurationName prefix as the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSBldCUdfPortType")>  _
Public Interface insertAeSBldCUdfPortType
    
    ''' <summary>
    ''' Blocking insertAeSBldCUdf returning updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSBldCUdf", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeSBldCUdf(ByVal request As insertAeSBldCUdfRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeSBldCUdf sending insertAeSBldCUdfRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*")>  _
    Function insertAeSBldCUdfAsync(ByVal request As insertAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeSCtrE, declared on the file's shared pattern.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSCtrEPortType")>  _
Public Interface insertAeSCtrEPortType
    
    ''' <summary>
    ''' Blocking insertAeSCtrE; a typed fault surfaces as FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSCtrE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeSCtrE(ByVal request As insertAeSCtrERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async insertAeSCtrE sharing the blocking method's Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*")>  _
    Function insertAeSCtrEAsync(ByVal request As insertAeSCtrERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeSFndApi, the last operation in this file, with the same shape as the rest.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.insertAeSFndApiPortType")>  _
Public Interface insertAeSFndApiPortType
    
    ''' <summary>
    ''' Blocking insertAeSFndApi; Action, fault contract and serializer settings match the pattern
    ''' used by every blocking method above.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSFndApi", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeSFndApi(ByVal request As insertAeSFndApiRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-based insertAeSFndApi returning the shared response class through its Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*")>  _
    Function insertAeSFndApiAsync(ByVal request As insertAeSFndApiRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface
