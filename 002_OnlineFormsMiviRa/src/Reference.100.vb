' Declares WCF service contracts for a set of SOAP insert operations, with one interface per port
' type. Each interface pairs a blocking call with a Task-returning call, and the two share one
' Action string. A caller builds the matching request object and passes it through a channel or
' client typed to one of these interfaces. The reply is always an updateAePPhsPredResponse,
' whichever insert is performed. Endpoint configuration binds to each interface through its
' ConfigurationName, and the XML serializer and declared fault settings sit on the blocking member
' of each pair. The interfaces share no state and the code imposes no call order, so each call
' stands alone.
Option Strict On
Option Explicit On



''' <summary>
''' WCF matches ConfigurationName against the contract attribute of an endpoint element in
''' configuration, so changing this string breaks the endpoint lookup even if the interface name
''' stays the same. Namespace sets the contract's target namespace in the service description and
''' must match what the service publishes. Contracts use the fmax-wsdl namespace, while the fault
''' details below use fmax-web-services, and both must stay as published.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeCApiPrjEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeCApiPrjEPortType
    
    ''' <summary>
    ''' Action is sent as the request's SOAP action and must equal the service operation's action
    ''' exactly, including case. ReplyAction of * means any action on the reply is accepted instead
    ''' of being checked. XmlSerializerFormat makes WCF use XmlSerializer rather than the data
    ''' contract serializer for insertAeCApiPrjERequest and the reply. SupportFaults makes it read
    ''' the fault detail with XmlSerializer too. The FaultContract turns a fault with an exception
    ''' detail in the fmax-web-services namespace into a typed FaultException(Of exception) instead
    ''' of an untyped fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCApiPrjE(ByVal request As insertAeCApiPrjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This Async member pairs with insertAeCApiPrjE by name and by the identical Action, so WCF
    ''' builds a single operation description from the two. The Task completes with the same
    ''' updateAePPhsPredResponse the blocking call returns. If the Action or the message types
    ''' change on only one member, the pair no longer describes the same operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiPrjE", ReplyAction:="*")>  _
    Function insertAeCApiPrjEAsync(ByVal request As insertAeCApiPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeCConEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeCConE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeCConEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeCConEPortType
    
    ''' <summary>
    ''' insertAeCConE sends insertAeCConERequest and returns updateAePPhsPredResponse, the reply
    ''' type shared by every operation here. A reply's type alone therefore does not tell which
    ''' insert produced it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCConE(ByVal request As insertAeCConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting this Task gives the same reply as insertAeCConE without blocking the calling
    ''' thread, and the shared Action maps both members to one service operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCConE", ReplyAction:="*")>  _
    Function insertAeCConEAsync(ByVal request As insertAeCConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeCInvDPortType must match an
''' endpoint contract, and both methods must keep Action insertAeCInvD.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeCInvDPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeCInvDPortType
    
    ''' <summary>
    ''' A service fault with the detail named exception in the fmax-web-services namespace surfaces
    ''' as FaultException(Of exception). Faults with any other detail arrive as a plain
    ''' FaultException. The request body is insertAeCInvDRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCInvD", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCInvD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCInvD(ByVal request As insertAeCInvDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task-returning partner of insertAeCInvD. It declares no serializer or fault
    ''' attributes of its own, so its description comes from the pairing with the synchronous member
    ''' by name and Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCInvD", ReplyAction:="*")>  _
    Function insertAeCInvDAsync(ByVal request As insertAeCInvDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeCPrjConEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeCPrjConE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeCPrjConEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeCPrjConEPortType
    
    ''' <summary>
    ''' With ReplyAction set to *, the client does not check the action header on the reply to
    ''' insertAeCPrjConE. A reply sent under any action is still accepted and handed to the
    ''' serializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCPrjConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCPrjConE(ByVal request As insertAeCPrjConERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Use this form on threads that must not block. It takes the same insertAeCPrjConERequest type
    ''' as the synchronous call, so callers can switch between the two without changing how they
    ''' build the request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCPrjConE", ReplyAction:="*")>  _
    Function insertAeCPrjConEAsync(ByVal request As insertAeCPrjConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeCpConsultInvPortType must match
''' an endpoint contract, and both methods must keep Action insertAeCpConsultInv.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeCpConsultInvPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeCpConsultInvPortType
    
    ''' <summary>
    ''' SupportFaults=True makes XmlSerializer read the exception fault detail declared here.
    ''' Without it, a fault contract under XmlSerializerFormat has its detail handled by the data
    ''' contract serializer instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpConsultInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCpConsultInv(ByVal request As insertAeCpConsultInvRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the asynchronous counterpart taking insertAeCpConsultInvRequest. Its Action and
    ''' reply type match insertAeCpConsultInv exactly, which is how WCF treats the two as one
    ''' operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpConsultInv", ReplyAction:="*")>  _
    Function insertAeCpConsultInvAsync(ByVal request As insertAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeCpExtEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeCpExtE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeCpExtEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeCpExtEPortType
    
    ''' <summary>
    ''' The call blocks until the reply to insertAeCpExtERequest arrives or the binding's send
    ''' timeout elapses. A declared service fault is thrown at the call as FaultException(Of
    ''' exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCpExtE(ByVal request As insertAeCpExtERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This returns a Task for the same exchange as insertAeCpExtE. Errors from the reply surface
    ''' when the Task is awaited rather than at the point of the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpExtE", ReplyAction:="*")>  _
    Function insertAeCpExtEAsync(ByVal request As insertAeCpExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeCpPayAppPortType must match an
''' endpoint contract, and both methods must keep Action insertAeCpPayApp.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeCpPayAppPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeCpPayAppPortType
    
    ''' <summary>
    ''' The Action insertAeCpPayApp is a bare name rather than a URI, so it must equal the service's
    ''' operation action character for character. The fault Action reuses the same string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpPayApp", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCpPayApp(ByVal request As insertAeCpPayAppRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This uses the same request and reply types as insertAeCpPayApp. Both members send the same
    ''' message to the same operation, so a call site picks one form, not both.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPayApp", ReplyAction:="*")>  _
    Function insertAeCpPayAppAsync(ByVal request As insertAeCpPayAppRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeCpPrjActivityPortType must match
''' an endpoint contract, and both methods must keep Action insertAeCpPrjActivity.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeCpPrjActivityPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeCpPrjActivityPortType
    
    ''' <summary>
    ''' insertAeCpPrjActivityRequest is serialized by XmlSerializer, so XmlSerializer attributes on
    ''' that type, if any, control the element names on the wire. Data contract attributes would not
    ''' be consulted.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPrjActivity", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCpPrjActivity", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCpPrjActivity(ByVal request As insertAeCpPrjActivityRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task form of insertAeCpPrjActivity, with the same Action and message types. The
    ''' two members must change together if the request or reply type changes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCpPrjActivity", ReplyAction:="*")>  _
    Function insertAeCpPrjActivityAsync(ByVal request As insertAeCpPrjActivityRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeHEmpEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeHEmpE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeHEmpEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeHEmpEPortType
    
    ''' <summary>
    ''' insertAeHEmpE differs from the other contracts only in its request type and Action. The
    ''' reply is still updateAePPhsPredResponse and the fault detail is still the shared exception
    ''' type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeHEmpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeHEmpE(ByVal request As insertAeHEmpERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the awaitable form of insertAeHEmpE. A caller that awaits it gets the reply object,
    ''' while one that reads Result blocks just as the synchronous member does.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeHEmpE", ReplyAction:="*")>  _
    Function insertAeHEmpEAsync(ByVal request As insertAeHEmpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeIAqrRPortType must match an
''' endpoint contract, and both methods must keep Action insertAeIAqrR.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeIAqrRPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeIAqrRPortType
    
    ''' <summary>
    ''' The fault Action equals the request Action insertAeIAqrR, so a fault message the service
    ''' sends under that action is matched to this declared fault and its exception detail is
    ''' deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIAqrR", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIAqrR(ByVal request As insertAeIAqrRRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This non-blocking partner of insertAeIAqrR sends insertAeIAqrRRequest and completes with
    ''' updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIAqrR", ReplyAction:="*")>  _
    Function insertAeIAqrRAsync(ByVal request As insertAeIAqrRRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeIDisbEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeIDisbE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeIDisbEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeIDisbEPortType
    
    ''' <summary>
    ''' This operation sends insertAeIDisbERequest. The fault detail lives in fmax-web-services
    ''' while the contract is in fmax-wsdl, and both namespace strings must stay exactly as the
    ''' service declares them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIDisbE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIDisbE(ByVal request As insertAeIDisbERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task form of insertAeIDisbE, and awaiting it yields the same reply object the
    ''' blocking call returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIDisbE", ReplyAction:="*")>  _
    Function insertAeIDisbEAsync(ByVal request As insertAeIDisbERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeIExtEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeIExtE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeIExtEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeIExtEPortType
    
    ''' <summary>
    ''' This is the blocking call for insertAeIExtERequest. Because ReplyAction is *, the reply's
    ''' action header is not checked, and only its body is read into updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIExtE(ByVal request As insertAeIExtERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This pairs with insertAeIExtE through the Async suffix and the shared Action, so the two
    ''' form one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIExtE", ReplyAction:="*")>  _
    Function insertAeIExtEAsync(ByVal request As insertAeIExtERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Separate contract from insertAeIPoeEPortType, with its own endpoint entry
''' MiviRa.insertAeIPoeENotesPortType and Action insertAeIPoeENotes. One endpoint does not
''' serve both contracts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeIPoeENotesPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeIPoeENotesPortType
    
    ''' <summary>
    ''' insertAeIPoeENotesRequest can only be sent through a channel typed to this interface.
    ''' insertAeIPoeEPortType has no member taking this request type, so the two calls need separate
    ''' channels.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeENotes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIPoeENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIPoeENotes(ByVal request As insertAeIPoeENotesRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the asynchronous form of insertAeIPoeENotes, with the same request, reply and
    ''' Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeENotes", ReplyAction:="*")>  _
    Function insertAeIPoeENotesAsync(ByVal request As insertAeIPoeENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeIPoeEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeIPoeE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeIPoeEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeIPoeEPortType
    
    ''' <summary>
    ''' insertAeIPoeE takes insertAeIPoeERequest, a type distinct from the notes request. Both
    ''' operations still reply with updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIPoeE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIPoeE(ByVal request As insertAeIPoeERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This Task-returning partner of insertAeIPoeE can be awaited from async code without holding
    ''' a thread for the round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIPoeE", ReplyAction:="*")>  _
    Function insertAeIPoeEAsync(ByVal request As insertAeIPoeERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeIRecEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeIRecE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeIRecEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeIRecEPortType
    
    ''' <summary>
    ''' The declared fault makes service-reported errors from insertAeIRecE arrive as
    ''' FaultException(Of exception), whose Detail property holds the deserialized fault body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIRecE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIRecE(ByVal request As insertAeIRecERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the awaitable insertAeIRecE. It shares the Action so that WCF builds one operation
    ''' description from the pair.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIRecE", ReplyAction:="*")>  _
    Function insertAeIRecEAsync(ByVal request As insertAeIRecERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeIReleaseEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeIReleaseE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeIReleaseEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeIReleaseEPortType
    
    ''' <summary>
    ''' insertAeIReleaseERequest is written by XmlSerializer, so any change to that class changes
    ''' the XML sent and must still fit the service's schema.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIReleaseE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIReleaseE(ByVal request As insertAeIReleaseERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task form of insertAeIReleaseE, with the identical Action and a ReplyAction of
    ''' *.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIReleaseE", ReplyAction:="*")>  _
    Function insertAeIReleaseEAsync(ByVal request As insertAeIReleaseERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeIUomDPortType must match an
''' endpoint contract, and both methods must keep Action insertAeIUomD.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeIUomDPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeIUomDPortType
    
    ''' <summary>
    ''' insertAeIUomD has the same shape as the rest: request insertAeIUomDRequest, reply
    ''' updateAePPhsPredResponse, and an exception fault under the insertAeIUomD action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIUomD", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeIUomD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeIUomD(ByVal request As insertAeIUomDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting this sends the same insertAeIUomDRequest as the blocking call and completes with
    ''' the same reply type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeIUomD", ReplyAction:="*")>  _
    Function insertAeIUomDAsync(ByVal request As insertAeIUomDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeJPrjEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeJPrjE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeJPrjEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeJPrjEPortType
    
    ''' <summary>
    ''' This is the blocking insert for insertAeJPrjERequest, and the calling thread waits for the
    ''' full round trip, including any fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeJPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeJPrjE(ByVal request As insertAeJPrjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the asynchronous insertAeJPrjE. The pair describes one operation whose serializer
    ''' and fault settings are declared on the synchronous member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeJPrjE", ReplyAction:="*")>  _
    Function insertAeJPrjEAsync(ByVal request As insertAeJPrjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeKacRequestEPortType must match
''' an endpoint contract, and both methods must keep Action insertAeKacRequestE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeKacRequestEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeKacRequestEPortType
    
    ''' <summary>
    ''' The request type is insertAeKacRequestERequest: the operation name followed by Request, the
    ''' same rule every request type in this set follows.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeKacRequestE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeKacRequestE(ByVal request As insertAeKacRequestERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task form of insertAeKacRequestE, with the same request type and Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeKacRequestE", ReplyAction:="*")>  _
    Function insertAeKacRequestEAsync(ByVal request As insertAeKacRequestERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeLShpEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeLShpE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeLShpEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeLShpEPortType
    
    ''' <summary>
    ''' insertAeLShpE takes a single request object, so all data for the call travels inside
    ''' insertAeLShpERequest. The reply is the shared response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeLShpE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeLShpE(ByVal request As insertAeLShpERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This non-blocking counterpart of insertAeLShpE shares its Action and message types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeLShpE", ReplyAction:="*")>  _
    Function insertAeLShpEAsync(ByVal request As insertAeLShpERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeMoEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeMoE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeMoEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeMoEPortType
    
    ''' <summary>
    ''' insertAeMoE faults with the same exception detail type as every operation here. One catch of
    ''' FaultException(Of exception) can therefore handle declared faults from any of these
    ''' contracts.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeMoE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeMoE(ByVal request As insertAeMoERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task form of insertAeMoE, and service errors surface at the await instead of at
    ''' the call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeMoE", ReplyAction:="*")>  _
    Function insertAeMoEAsync(ByVal request As insertAeMoERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAePPhsPredPortType must match an
''' endpoint contract, and both methods must keep Action insertAePPhsPred.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAePPhsPredPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAePPhsPredPortType
    
    ''' <summary>
    ''' insertAePPhsPred returns updateAePPhsPredResponse like every other operation in this set.
    ''' That reply type is shared across all of them, not specific to this insert.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePPhsPred", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePPhsPred(ByVal request As insertAePPhsPredRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the asynchronous insertAePPhsPred, taking insertAePPhsPredRequest under the same
    ''' Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePPhsPred", ReplyAction:="*")>  _
    Function insertAePPhsPredAsync(ByVal request As insertAePPhsPredRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAePProEPortType must match an
''' endpoint contract, and both methods must keep Action insertAePProE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAePProEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAePProEPortType
    
    ''' <summary>
    ''' This is the blocking insertAePProE. Its attributes follow the common pattern, so on the
    ''' client side only the request type, the Action and the ConfigurationName set it apart.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePProE(ByVal request As insertAePProERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task-based insertAePProE, sharing the Action and message types with the
    ''' synchronous member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePProE", ReplyAction:="*")>  _
    Function insertAePProEAsync(ByVal request As insertAePProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Separate contract from insertAePReqEPortType, with its own endpoint entry
''' MiviRa.insertAePReqENotesPortType and Action insertAePReqENotes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAePReqENotesPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAePReqENotesPortType
    
    ''' <summary>
    ''' A channel for this contract cannot call insertAePReqE, and a channel for that contract
    ''' cannot call this one. Code that sends both kinds of request needs a channel for each
    ''' contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePReqENotes", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePReqENotes(ByVal request As insertAePReqENotesRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the asynchronous insertAePReqENotes, with the same request type, reply type and
    ''' Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqENotes", ReplyAction:="*")>  _
    Function insertAePReqENotesAsync(ByVal request As insertAePReqENotesRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAePReqEPortType must match an
''' endpoint contract, and both methods must keep Action insertAePReqE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAePReqEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAePReqEPortType
    
    ''' <summary>
    ''' insertAePReqE takes insertAePReqERequest. The similarly named notes operation is declared on
    ''' insertAePReqENotesPortType, not on this interface.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePReqE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePReqE(ByVal request As insertAePReqERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the awaitable form of insertAePReqE, paired with it by name and Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePReqE", ReplyAction:="*")>  _
    Function insertAePReqEAsync(ByVal request As insertAePReqERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAePWkaEPortType must match an
''' endpoint contract, and both methods must keep Action insertAePWkaE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAePWkaEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAePWkaEPortType
    
    ''' <summary>
    ''' insertAePWkaE serializes insertAePWkaERequest with XmlSerializer and reports errors through
    ''' the shared exception fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePWkaE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePWkaE(ByVal request As insertAePWkaERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task form of insertAePWkaE, sharing its Action and reply type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePWkaE", ReplyAction:="*")>  _
    Function insertAePWkaEAsync(ByVal request As insertAePWkaERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAePlanProEPortType must match an
''' endpoint contract, and both methods must keep Action insertAePlanProE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAePlanProEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAePlanProEPortType
    
    ''' <summary>
    ''' This is the blocking call for insertAePlanProERequest, declared like the other operations,
    ''' so only its Action, request type and ConfigurationName distinguish it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAePlanProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAePlanProE(ByVal request As insertAePlanProERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the asynchronous insertAePlanProE, with the same request and reply types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAePlanProE", ReplyAction:="*")>  _
    Function insertAePlanProEAsync(ByVal request As insertAePlanProERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeSAdjEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeSAdjE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeSAdjEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeSAdjEPortType
    
    ''' <summary>
    ''' For insertAeSAdjE, a fault sent under Action insertAeSAdjE with an exception detail arrives
    ''' typed. On success, the reply is updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSAdjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeSAdjE(ByVal request As insertAeSAdjERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task form taking insertAeSAdjERequest, paired with insertAeSAdjE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSAdjE", ReplyAction:="*")>  _
    Function insertAeSAdjEAsync(ByVal request As insertAeSAdjERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeSBldCUdfPortType must match an
''' endpoint contract, and both methods must keep Action insertAeSBldCUdf.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeSBldCUdfPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeSBldCUdfPortType
    
    ''' <summary>
    ''' insertAeSBldCUdf sends insertAeSBldCUdfRequest. SupportFaults keeps the fault detail on
    ''' XmlSerializer, the same serializer used for the request and reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSBldCUdf", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeSBldCUdf(ByVal request As insertAeSBldCUdfRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the awaitable insertAeSBldCUdf, paired with the blocking member by name and Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSBldCUdf", ReplyAction:="*")>  _
    Function insertAeSBldCUdfAsync(ByVal request As insertAeSBldCUdfRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeSCtrEPortType must match an
''' endpoint contract, and both methods must keep Action insertAeSCtrE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeSCtrEPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeSCtrEPortType
    
    ''' <summary>
    ''' This is the blocking insertAeSCtrE, with the shared reply type and the shared exception
    ''' fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSCtrE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeSCtrE(ByVal request As insertAeSCtrERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the asynchronous insertAeSCtrE, taking insertAeSCtrERequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*")>  _
    Function insertAeSCtrEAsync(ByVal request As insertAeSCtrERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the insertAeCApiPrjEPortType rules. MiviRa.insertAeSFndApiPortType must match an
''' endpoint contract, and both methods must keep Action insertAeSFndApi.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(ConfigurationName:="MiviRa.insertAeSFndApiPortType", Namespace:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeSFndApiPortType
    
    ''' <summary>
    ''' insertAeSFndApi has the same single-operation shape as the other contracts: one request
    ''' type, the shared reply type and the shared fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSFndApi", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeSFndApi(ByVal request As insertAeSFndApiRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the Task form of insertAeSFndApi with the same Action, so both members reach one
    ''' service operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*")>  _
    Function insertAeSFndApiAsync(ByVal request As insertAeSFndApiRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface
