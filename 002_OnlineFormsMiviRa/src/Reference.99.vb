' Declares the client-side WCF service contracts of a SOAP service, one interface per port type,
' each offering a single operation in a blocking form and a Task-returning form. A caller creates
' a channel or client for one interface, fills in that operation's request message object, and
' gets back either a response message object or a fault whose detail is the exception type. Only
' the attributes define the wire contract: the contract namespace, each Action string and the
' XmlSerializer format decide what is sent and how replies are read. No state is kept here.
' Several operations return a response type named after a different operation, so those types are
' shared.
Option Strict On
Option Explicit On



''' <summary>
''' The Namespace argument fixes the XML namespace of this contract's messages and must agree with
''' the service. ConfigurationName is the exact string a client endpoint's contract setting has to
''' name. Changing either one here without the matching change on the other side stops the endpoint
''' from being found or the messages from being recognised.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSComEByDocumentPortType")>  _
Public Interface findAeSComEByDocumentPortType
    
    ''' <summary>
    ''' Action is sent as the SOAP action of every request, and ReplyAction "*" means the client
    ''' does not check the action of the reply. XmlSerializerFormat makes the request and response
    ''' message types go through XmlSerializer, and SupportFaults extends that to fault details. A
    ''' fault named exception in the declared namespace therefore reaches the caller as a
    ''' FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSComEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSComEByDocument(ByVal request As findAeSComEByDocumentRequest) As findAeSComEByDocumentResponse
    
    ''' <summary>
    ''' The Task-returning method keeps the same Action, so WCF describes the pair as one operation.
    ''' That is why the serializer and fault attributes appear only on the blocking method. If the
    ''' two Action values ever differ, building the contract description fails when a channel or
    ''' client is created.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*")>  _
    Function findAeSComEByDocumentAsync(ByVal request As findAeSComEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSComEByDocumentResponse)
End Interface

''' <summary>
''' Copies the layout of the contract above. Only ConfigurationName, the Action strings and the
''' request and response types change. All of them must be renamed together, because the Action is
''' what identifies the operation on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSCtrEByDocumentPortType")>  _
Public Interface findAeSCtrEByDocumentPortType
    
    ''' <summary>
    ''' Returns only after the whole findAeSCtrEByDocumentResponse has been read. A slow reply
    ''' therefore holds the calling thread for up to the send timeout configured on the binding.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSCtrEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSCtrEByDocument(ByVal request As findAeSCtrEByDocumentRequest) As findAeSCtrEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*")>  _
    Function findAeSCtrEByDocumentAsync(ByVal request As findAeSCtrEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSCtrEByDocumentResponse)
End Interface

''' <summary>
''' In this file, the ByKey operations use request and response types separate from the ByDocument
''' operations. Code that switches a lookup from one route to the other has to switch message types
''' as well.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSCtrEByKeyPortType")>  _
Public Interface findAeSCtrEByKeyPortType
    
    ''' <summary>
    ''' findAeSCtrEByKeyRequest is the only input the operation receives. XmlSerializer writes it
    ''' according to that type's own XML attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSCtrEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSCtrEByKey(ByVal request As findAeSCtrEByKeyRequest) As findAeSCtrEByKeyResponse
    
    ''' <summary>
    ''' Awaiting the Task yields the same findAeSCtrEByKeyResponse type the blocking call returns,
    ''' and the request goes out with the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*")>  _
    Function findAeSCtrEByKeyAsync(ByVal request As findAeSCtrEByKeyRequest) As System.Threading.Tasks.Task(Of findAeSCtrEByKeyResponse)
End Interface

''' <summary>
''' ConfigurationName carries the MiviRa prefix, as every contract in this file does. Endpoint
''' entries in configuration must use that prefixed form, not the bare interface name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSDepEByDocumentPortType")>  _
Public Interface findAeSDepEByDocumentPortType
    
    ''' <summary>
    ''' The fault contract names a namespace different from the contract's own. The detail only
    ''' deserializes into the exception type when the service uses exactly that fault name and
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSDepEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSDepEByDocument(ByVal request As findAeSDepEByDocumentRequest) As findAeSDepEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*")>  _
    Function findAeSDepEByDocumentAsync(ByVal request As findAeSDepEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSDepEByDocumentResponse)
End Interface

''' <summary>
''' Each interface is its own port type. Calling findAeSFlrDByDocument needs a channel typed to this
''' interface, because a channel for any other contract here cannot reach it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSFlrDByDocumentPortType")>  _
Public Interface findAeSFlrDByDocumentPortType
    
    ''' <summary>
    ''' A fault from the service that is not declared as exception arrives as a plain
    ''' FaultException. Catch blocks written for FaultException(Of exception) will not see it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFlrDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSFlrDByDocument(ByVal request As findAeSFlrDByDocumentRequest) As findAeSFlrDByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*")>  _
    Function findAeSFlrDByDocumentAsync(ByVal request As findAeSFlrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFlrDByDocumentResponse)
End Interface

''' <summary>
''' findAeSFndApiByDocument and the findAeSFndApiByKey contract below are separate port types with
''' separate request and response types. Code that can look up by either route needs a channel for
''' each.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSFndApiByDocumentPortType")>  _
Public Interface findAeSFndApiByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndApiByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSFndApiByDocument(ByVal request As findAeSFndApiByDocumentRequest) As findAeSFndApiByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*")>  _
    Function findAeSFndApiByDocumentAsync(ByVal request As findAeSFndApiByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByDocumentResponse)
End Interface

''' <summary>
''' The ByKey counterpart of the contract above. Its findAeSFndApiByKeyRequest and
''' findAeSFndApiByKeyResponse cannot be passed to, or returned from, the ByDocument form.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSFndApiByKeyPortType")>  _
Public Interface findAeSFndApiByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndApiByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSFndApiByKey(ByVal request As findAeSFndApiByKeyRequest) As findAeSFndApiByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*")>  _
    Function findAeSFndApiByKeyAsync(ByVal request As findAeSFndApiByKeyRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByKeyResponse)
End Interface

''' <summary>
''' Follows the common pattern unchanged. In this file, findAeSFndCByDocumentRequest and
''' findAeSFndCByDocumentResponse belong to this operation alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSFndCByDocumentPortType")>  _
Public Interface findAeSFndCByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSFndCByDocument(ByVal request As findAeSFndCByDocumentRequest) As findAeSFndCByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*")>  _
    Function findAeSFndCByDocumentAsync(ByVal request As findAeSFndCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse)
End Interface

''' <summary>
''' findAeSOciAccountsByDocumentResponse is used by no other operation here.
''' findAeSOciEByDocumentResponse, used by the next contract, is shared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSOciAccountsByDocumentPortType")>  _
Public Interface findAeSOciAccountsByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciAccountsByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSOciAccountsByDocument(ByVal request As findAeSOciAccountsByDocumentRequest) As findAeSOciAccountsByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*")>  _
    Function findAeSOciAccountsByDocumentAsync(ByVal request As findAeSOciAccountsByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciAccountsByDocumentResponse)
End Interface

''' <summary>
''' findAeSOciEByDocumentResponse, returned here, is also the reply type of
''' findOrganizationDocumentByDocument below. A change to its members or XML names alters what both
''' operations can read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSOciEByDocumentPortType")>  _
Public Interface findAeSOciEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSOciEByDocument(ByVal request As findAeSOciEByDocumentRequest) As findAeSOciEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*")>  _
    Function findAeSOciEByDocumentAsync(ByVal request As findAeSOciEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
End Interface

''' <summary>
''' The ByKey lookup under the same OciE name returns findAeSOciEByKeyResponse rather than the
''' ByDocument reply type. Results from the two lookups cannot be handled as one type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSOciEByKeyPortType")>  _
Public Interface findAeSOciEByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSOciEByKey(ByVal request As findAeSOciEByKeyRequest) As findAeSOciEByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByKey", ReplyAction:="*")>  _
    Function findAeSOciEByKeyAsync(ByVal request As findAeSOciEByKeyRequest) As System.Threading.Tasks.Task(Of findAeSOciEByKeyResponse)
End Interface

''' <summary>
''' The only data the service receives for this call are the members of
''' findAeSPriCByDocumentRequest, as XmlSerializer writes them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSPriCByDocumentPortType")>  _
Public Interface findAeSPriCByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSPriCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSPriCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSPriCByDocument(ByVal request As findAeSPriCByDocumentRequest) As findAeSPriCByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSPriCByDocument", ReplyAction:="*")>  _
    Function findAeSPriCByDocumentAsync(ByVal request As findAeSPriCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSPriCByDocumentResponse)
End Interface

''' <summary>
''' findAeSSecCByKey and the findAeSSecCNotesByDocument contract that follows have unrelated request
''' and response types even though their names overlap. They are not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSSecCByKeyPortType")>  _
Public Interface findAeSSecCByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSSecCByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSSecCByKey(ByVal request As findAeSSecCByKeyRequest) As findAeSSecCByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*")>  _
    Function findAeSSecCByKeyAsync(ByVal request As findAeSSecCByKeyRequest) As System.Threading.Tasks.Task(Of findAeSSecCByKeyResponse)
End Interface

''' <summary>
''' Built the same way as the other ByDocument contracts. A client for findAeSSecCByKey cannot be
''' used to send this request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSSecCNotesByDocumentPortType")>  _
Public Interface findAeSSecCNotesByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSSecCNotesByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSSecCNotesByDocument(ByVal request As findAeSSecCNotesByDocumentRequest) As findAeSSecCNotesByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*")>  _
    Function findAeSSecCNotesByDocumentAsync(ByVal request As findAeSSecCNotesByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSSecCNotesByDocumentResponse)
End Interface

''' <summary>
''' The endpoint entry for this operation has to name MiviRa.findAeSUsrDByDocumentPortType as its
''' contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSUsrDByDocumentPortType")>  _
Public Interface findAeSUsrDByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSUsrDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSUsrDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSUsrDByDocument(ByVal request As findAeSUsrDByDocumentRequest) As findAeSUsrDByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSUsrDByDocument", ReplyAction:="*")>  _
    Function findAeSUsrDByDocumentAsync(ByVal request As findAeSUsrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSUsrDByDocumentResponse)
End Interface

''' <summary>
''' The Action string is copied literally into the SOAP action. Its spelling, including case, must
''' match the service exactly, or the request will not be dispatched to this operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeXSubEByDocumentPortType")>  _
Public Interface findAeXSubEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeXSubEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeXSubEByDocument(ByVal request As findAeXSubEByDocumentRequest) As findAeXSubEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*")>  _
    Function findAeXSubEByDocumentAsync(ByVal request As findAeXSubEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeXSubEByDocumentResponse)
End Interface

''' <summary>
''' Returns findAeSOciEByDocumentResponse rather than a type named after this operation. The reply
''' is read into the same class as the findAeSOciEByDocument contract above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findOrganizationDocumentByDocumentPortType")>  _
Public Interface findOrganizationDocumentByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findOrganizationDocumentByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findOrganizationDocumentByDocument(ByVal request As findOrganizationDocumentByDocumentRequest) As findAeSOciEByDocumentResponse
    
    ''' <summary>
    ''' The Task form must also return Task(Of findAeSOciEByDocumentResponse). WCF requires a
    ''' blocking method and its Task counterpart to agree on the result type before it treats them
    ''' as one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*")>  _
    Function findOrganizationDocumentByDocumentAsync(ByVal request As findOrganizationDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
End Interface

''' <summary>
''' Its reply type is findAeSBldCByDocumentResponse, whose name matches no operation declared in
''' this file. Callers of this operation must handle the result as that type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findPropertyProfileDocumentByDocumentPortType")>  _
Public Interface findPropertyProfileDocumentByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findPropertyProfileDocumentByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findPropertyProfileDocumentByDocument(ByVal request As findPropertyProfileDocumentByDocumentRequest) As findAeSBldCByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*")>  _
    Function findPropertyProfileDocumentByDocumentAsync(ByVal request As findPropertyProfileDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
End Interface

''' <summary>
''' Keeps the naming pattern intact: findRegionDocumentByDocumentRequest goes in and
''' findRegionDocumentByDocumentResponse comes out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findRegionDocumentByDocumentPortType")>  _
Public Interface findRegionDocumentByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findRegionDocumentByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findRegionDocumentByDocument(ByVal request As findRegionDocumentByDocumentRequest) As findRegionDocumentByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*")>  _
    Function findRegionDocumentByDocumentAsync(ByVal request As findRegionDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse)
End Interface

''' <summary>
''' Uses the standard layout for findTimeCardDocumentDTOByDocument, with its own request and
''' response message types and the shared exception fault.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findTimeCardDocumentDTOByDocumentPortType")>  _
Public Interface findTimeCardDocumentDTOByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findTimeCardDocumentDTOByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findTimeCardDocumentDTOByDocument(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As findTimeCardDocumentDTOByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*")>  _
    Function findTimeCardDocumentDTOByDocumentAsync(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findTimeCardDocumentDTOByDocumentResponse)
End Interface

''' <summary>
''' Replies with findWorkOrderDocumentDTOByDocumentResponse, the same type the next contract
''' returns. Changing that type changes the results of both operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findWoCostDocumentByDocumentPortType")>  _
Public Interface findWoCostDocumentByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findWoCostDocumentByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findWoCostDocumentByDocument(ByVal request As findWoCostDocumentByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' Awaiting this Task also yields findWorkOrderDocumentDTOByDocumentResponse, matching the
    ''' blocking form as the pairing requires.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*")>  _
    Function findWoCostDocumentByDocumentAsync(ByVal request As findWoCostDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
End Interface

''' <summary>
''' The response type it shares with findWoCostDocumentByDocument above is named after this
''' operation. The request types of the two stay separate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findWorkOrderDocumentDTOByDocumentPortType")>  _
Public Interface findWorkOrderDocumentDTOByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findWorkOrderDocumentDTOByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findWorkOrderDocumentDTOByDocument(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*")>  _
    Function findWorkOrderDocumentDTOByDocumentAsync(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
End Interface

''' <summary>
''' generatePM and each of the five insert contracts after it return updateAePPhsPredResponse, a
''' type named after none of them. All six read their replies through that one class, so any change
''' to it affects every one of these calls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.generatePMPortType")>  _
Public Interface generatePMPortType
    
    ''' <summary>
    ''' Takes a generatePMRequest but answers with updateAePPhsPredResponse. Code that inspects the
    ''' result must use that shared type's members.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="generatePM", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="generatePM", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function generatePM(ByVal request As generatePMRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="generatePM", ReplyAction:="*")>  _
    Function generatePMAsync(ByVal request As generatePMRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Has the same reply type as generatePM. Only insertAeAAssetERequest and the Action set this
''' operation apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeAAssetEPortType")>  _
Public Interface insertAeAAssetEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeAAssetE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeAAssetE(ByVal request As insertAeAAssetERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeAAssetE", ReplyAction:="*")>  _
    Function insertAeAAssetEAsync(ByVal request As insertAeAAssetERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Another operation answering with updateAePPhsPredResponse. The distinct Action,
''' insertAeArtifactLink, is what selects it at the service.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeArtifactLinkPortType")>  _
Public Interface insertAeArtifactLinkPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeArtifactLink", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeArtifactLink(ByVal request As insertAeArtifactLinkRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeArtifactLink", ReplyAction:="*")>  _
    Function insertAeArtifactLinkAsync(ByVal request As insertAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Sends insertAeAstLeaseInvRequest under the insertAeAstLeaseInv action. The reply is again the
''' shared updateAePPhsPredResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeAstLeaseInvPortType")>  _
Public Interface insertAeAstLeaseInvPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeAstLeaseInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeAstLeaseInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeAstLeaseInv(ByVal request As insertAeAstLeaseInvRequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeAstLeaseInv", ReplyAction:="*")>  _
    Function insertAeAstLeaseInvAsync(ByVal request As insertAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' insertAeCApiConE and the insertAeCApiE contract below differ only in their names and request
''' types. Their Action strings must stay distinct for each request to reach its intended operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeCApiConEPortType")>  _
Public Interface insertAeCApiConEPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCApiConE(ByVal request As insertAeCApiConERequest) As updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiConE", ReplyAction:="*")>  _
    Function insertAeCApiConEAsync(ByVal request As insertAeCApiConERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeCApiEPortType")>  _
Public Interface insertAeCApiEPortType
    
    ''' <summary>
    ''' As with the other insert operations here, a fault declared as exception is the only typed
    ''' error a caller can catch from this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeCApiE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeCApiE(ByVal request As insertAeCApiERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This Task form follows the same rule as every pair in this file: the same Action, the result
    ''' type wrapped in Task, and no separate fault or serializer attributes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeCApiE", ReplyAction:="*")>  _
    Function insertAeCApiEAsync(ByVal request As insertAeCApiERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface
