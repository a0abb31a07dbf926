' Declares the client-side WCF contracts for a SOAP lookup service: one interface per port type,
' each holding a single lookup operation in a blocking form and a task-based form. A caller builds
' a channel or client for one interface, fills that operation's request object and calls either
' method. The channel writes the request with XmlSerializer under the operation's action, then
' reads the reply into the response type, or a declared fault into FaultException(Of exception).
' Several entities have both a by-document and a by-key lookup, each as its own contract. Option
' Strict and Option Explicit forbid implicit narrowing conversions, late binding and undeclared
' variables, so code reading the responses must convert types explicitly.
Option Strict On
Option Explicit On



''' <summary>
''' Each port type in this file is a separate WCF contract holding one operation, so a client or
''' channel factory is created per contract, not once for the whole service. ConfigurationName
''' must equal the contract attribute of a client endpoint in the configuration file. If either
''' side is renamed, the endpoint cannot be resolved and creating the client fails. The contract
''' Namespace must stay as the service publishes it, because WCF uses it to qualify the
''' operation's messages. Changes made in this file are lost when the service reference is
''' updated, so adjustments belong in configuration or in the calling code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoeEByDocumentPortType")>  _
Public Interface findAeIPoeEByDocumentPortType
    
    ''' <summary>
    ''' Action is sent as the SOAP action header and must match the value the service dispatches
    ''' on. ReplyAction "*" lets the client accept the reply whatever action it carries.
    ''' XmlSerializerFormat means the request and response types are written and read with
    ''' XmlSerializer rather than DataContractSerializer. SupportFaults lets the fault detail be
    ''' read the same way. The FaultContract maps a fault whose detail element is named
    ''' exception, in the web-services namespace, to FaultException(Of exception). A fault whose
    ''' detail does not match that name and namespace reaches the caller as a plain
    ''' FaultException instead. Transport errors and timeouts are not faults and still surface
    ''' as CommunicationException or TimeoutException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoeEByDocument(ByVal request As findAeIPoeEByDocumentRequest) As findAeIPoeEByDocumentResponse
    
    ''' <summary>
    ''' This Async method carries the same Action as the synchronous one, so WCF treats the pair
    ''' as one operation with a task-based form rather than as two operations. The two Actions
    ''' must stay identical, or contract validation fails when the channel is built. The
    ''' returned Task ends with the same exceptions the synchronous call would throw, including
    ''' FaultException(Of exception) for a declared fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*")>  _
    Function findAeIPoeEByDocumentAsync(ByVal request As findAeIPoeEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoeEByDocumentResponse)
End Interface

''' <summary>
''' Contract for the by-key form of the lookup declared just above. A client for
''' findAeIPoeEByDocumentPortType cannot call this operation, so code that needs both lookups holds
''' two channels.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoeEByKeyPortType")>  _
Public Interface findAeIPoeEByKeyPortType
    
    ''' <summary>
    ''' The by-key lookup has its own request and response types, distinct from those of the
    ''' by-document lookup for the same entity, so results from the two calls are not
    ''' interchangeable.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoeEByKey(ByVal request As findAeIPoeEByKeyRequest) As findAeIPoeEByKeyResponse
    
    ''' <summary>
    ''' Task-based form of findAeIPoeEByKey. Awaiting it frees the calling thread while the reply is
    ''' pending, and the Task's result is the same findAeIPoeEByKeyResponse that the blocking method
    ''' returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*")>  _
    Function findAeIPoeEByKeyAsync(ByVal request As findAeIPoeEByKeyRequest) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse)
End Interface

''' <summary>
''' Separate contract for the notes lookup by document. Its ConfigurationName needs its own endpoint
''' entry, because an endpoint configured for another port type does not serve this contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoeENotesByDocumentPortType")>  _
Public Interface findAeIPoeENotesByDocumentPortType
    
    ''' <summary>
    ''' Blocking call that returns only after the reply is read or the binding's timeout expires.
    ''' Calling it on a UI thread stalls that thread for the whole round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeENotesByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeENotesByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoeENotesByDocument(ByVal request As findAeIPoeENotesByDocumentRequest) As findAeIPoeENotesByDocumentResponse
    
    ''' <summary>
    ''' Awaitable counterpart of findAeIPoeENotesByDocument. Both methods send the same action text,
    ''' so the service cannot tell which form the client used.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeENotesByDocument", ReplyAction:="*")>  _
    Function findAeIPoeENotesByDocumentAsync(ByVal request As findAeIPoeENotesByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoeENotesByDocumentResponse)
End Interface

''' <summary>
''' Contract for the PAcct lookup by document. ConfigurationName and both Action strings name the
''' same operation, so when one of them is edited the others must be kept in step.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoePAcctByDocumentPortType")>  _
Public Interface findAeIPoePAcctByDocumentPortType
    
    ''' <summary>
    ''' The fault detail is qualified by a different namespace from the one on the contract
    ''' attribute. The two values are not interchangeable when either is edited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoePAcctByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoePAcctByDocument(ByVal request As findAeIPoePAcctByDocumentRequest) As findAeIPoePAcctByDocumentResponse
    
    ''' <summary>
    ''' A service fault on this form is seen when the returned Task is awaited or its Result is
    ''' read, not necessarily at the moment the method is called.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*")>  _
    Function findAeIPoePAcctByDocumentAsync(ByVal request As findAeIPoePAcctByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoePAcctByDocumentResponse)
End Interface

''' <summary>
''' Contract for the PFund lookup by document. Because it is its own port type, its endpoint address
''' and binding are configured apart from the PAcct contract above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIPoePFundByDocumentPortType")>  _
Public Interface findAeIPoePFundByDocumentPortType
    
    ''' <summary>
    ''' With XmlSerializer in use, element names on the wire follow the public members of the
    ''' request and response types and any XML attributes on them. Renaming such a member can change
    ''' what is sent or read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoePFundByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoePFundByDocument(ByVal request As findAeIPoePFundByDocumentRequest) As findAeIPoePFundByDocumentResponse
    
    ''' <summary>
    ''' Task-based PFund lookup. A caller that must not block awaits it and reads
    ''' findAePFundByDocumentResponse from the completed Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*")>  _
    Function findAeIPoePFundByDocumentAsync(ByVal request As findAeIPoePFundByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoePFundByDocumentResponse)
End Interface

''' <summary>
''' Contract for the IRecE lookup by key. This file declares no by-document IRecE contract, so this
''' is the only IRecE lookup offered here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIRecEByKeyPortType")>  _
Public Interface findAeIRecEByKeyPortType
    
    ''' <summary>
    ''' The reply type is templateAeIRecEResponse, not a type named after this operation. Code
    ''' that consumes the result must bind to that name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIRecEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIRecEByKey(ByVal request As findAeIRecEByKeyRequest) As templateAeIRecEResponse
    
    ''' <summary>
    ''' Its Task also yields templateAeIRecEResponse, so the blocking and awaitable forms return the
    ''' same type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*")>  _
    Function findAeIRecEByKeyAsync(ByVal request As findAeIRecEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeIRecEResponse)
End Interface

''' <summary>
''' Contract for the IWhsE lookup by document. No by-key IWhsE contract is declared in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeIWhsEByDocumentPortType")>  _
Public Interface findAeIWhsEByDocumentPortType
    
    ''' <summary>
    ''' Blocking IWhsE lookup. A declared fault arrives as FaultException(Of exception), and its
    ''' Detail property holds the deserialized exception object for the caller to inspect.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIWhsEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIWhsEByDocument(ByVal request As findAeIWhsEByDocumentRequest) As findAeIWhsEByDocumentResponse
    
    ''' <summary>
    ''' Awaitable IWhsE lookup that returns findAeIWhsEByDocumentResponse through its Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*")>  _
    Function findAeIWhsEByDocumentAsync(ByVal request As findAeIWhsEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIWhsEByDocumentResponse)
End Interface

''' <summary>
''' First of two contracts for the JPrjE entity. This one searches by document and the next one by
''' key, and each has its own request and response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeJPrjEByDocumentPortType")>  _
Public Interface findAeJPrjEByDocumentPortType
    
    ''' <summary>
    ''' FaultException(Of exception) derives from FaultException. A Catch for the generic type must
    ''' therefore come before one for the plain type, or the declared fault is swallowed by the
    ''' broader handler.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeJPrjEByDocument(ByVal request As findAeJPrjEByDocumentRequest) As findAeJPrjEByDocumentResponse
    
    ''' <summary>
    ''' Task form of the JPrjE document lookup. The signature takes no CancellationToken, so only
    ''' the binding's timeouts limit how long the Task can run.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*")>  _
    Function findAeJPrjEByDocumentAsync(ByVal request As findAeJPrjEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByDocumentResponse)
End Interface

''' <summary>
''' By-key JPrjE contract. Unlike three other by-key contracts here, it replies with a type named
''' after its own operation, findAeJPrjEByKeyResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeJPrjEByKeyPortType")>  _
Public Interface findAeJPrjEByKeyPortType
    
    ''' <summary>
    ''' After a transport failure the WCF channel enters the Faulted state. A client that hits such
    ''' a failure on this contract must be aborted and rebuilt rather than reused.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeJPrjEByKey(ByVal request As findAeJPrjEByKeyRequest) As findAeJPrjEByKeyResponse
    
    ''' <summary>
    ''' Awaitable JPrjE by-key lookup. Its Task result type matches the blocking method's return
    ''' type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*")>  _
    Function findAeJPrjEByKeyAsync(ByVal request As findAeJPrjEByKeyRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse)
End Interface

''' <summary>
''' Contract for the JPrjG lookup by document. Its operation name differs from findAeJPrjEByDocument
''' by one letter, so check the Action strings when copying code between the two contracts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeJPrjGByDocumentPortType")>  _
Public Interface findAeJPrjGByDocumentPortType
    
    ''' <summary>
    ''' Blocking JPrjG lookup. The calling thread waits through the whole round trip, so a caller
    ''' issuing many lookups in a row pays each latency in turn.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjGByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeJPrjGByDocument(ByVal request As findAeJPrjGByDocumentRequest) As findAeJPrjGByDocumentResponse
    
    ''' <summary>
    ''' Awaitable JPrjG lookup that yields findAeJPrjGByDocumentResponse when the Task completes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*")>  _
    Function findAeJPrjGByDocumentAsync(ByVal request As findAeJPrjGByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjGByDocumentResponse)
End Interface

''' <summary>
''' Contract for the LShpE lookup by document. Only the by-document form of LShpE exists in this
''' file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeLShpEByDocumentPortType")>  _
Public Interface findAeLShpEByDocumentPortType
    
    ''' <summary>
    ''' Blocking LShpE lookup. The request object is read while the outgoing message is written, so
    ''' changes made to it after the call returns do not affect what was sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeLShpEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeLShpEByDocument(ByVal request As findAeLShpEByDocumentRequest) As findAeLShpEByDocumentResponse
    
    ''' <summary>
    ''' Task-based LShpE lookup that yields findAeLShpEByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*")>  _
    Function findAeLShpEByDocumentAsync(ByVal request As findAeLShpEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeLShpEByDocumentResponse)
End Interface

''' <summary>
''' Contract for the MoE lookup by key. No by-document MoE contract appears in this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeMoEByKeyPortType")>  _
Public Interface findAeMoEByKeyPortType
    
    ''' <summary>
    ''' Blocking MoE key lookup. Its declared fault has the same name and namespace as the fault of
    ''' every other operation here, so the fault detail alone does not show which lookup raised it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeMoEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeMoEByKey(ByVal request As findAeMoEByKeyRequest) As findAeMoEByKeyResponse
    
    ''' <summary>
    ''' Awaitable MoE key lookup. The caller reads findAeMoEByKeyResponse from the completed Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*")>  _
    Function findAeMoEByKeyAsync(ByVal request As findAeMoEByKeyRequest) As System.Threading.Tasks.Task(Of findAeMoEByKeyResponse)
End Interface

''' <summary>
''' Contract for the PPhsE lookup by document. The PPhsPred contract that follows is a separate port
''' type with its own endpoint entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPhsEByDocumentPortType")>  _
Public Interface findAePPhsEByDocumentPortType
    
    ''' <summary>
    ''' Blocking PPhsE lookup that returns findAePPhsEByDocumentResponse. Nothing in this contract
    ''' caches results, so each call is a fresh round trip.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPhsEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPhsEByDocument(ByVal request As findAePPhsEByDocumentRequest) As findAePPhsEByDocumentResponse
    
    ''' <summary>
    ''' Task-based PPhsE lookup. Both forms send the action findAePPhsEByDocument.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*")>  _
    Function findAePPhsEByDocumentAsync(ByVal request As findAePPhsEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPhsEByDocumentResponse)
End Interface

''' <summary>
''' Contract for the PPhsPred lookup by document. It shares no request or response types with the
''' PPhsE contract above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPhsPredByDocumentPortType")>  _
Public Interface findAePPhsPredByDocumentPortType
    
    ''' <summary>
    ''' Blocking PPhsPred lookup. Its Action and its fault Action both read
    ''' findAePPhsPredByDocument, and both must stay equal to the text the service dispatches on.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPhsPredByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPhsPredByDocument(ByVal request As findAePPhsPredByDocumentRequest) As findAePPhsPredByDocumentResponse
    
    ''' <summary>
    ''' Awaitable PPhsPred lookup that yields findAePPhsPredByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*")>  _
    Function findAePPhsPredByDocumentAsync(ByVal request As findAePPhsPredByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPhsPredByDocumentResponse)
End Interface

''' <summary>
''' Contract for the PPrbE lookup by document, holding one operation like the other contracts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPrbEByDocumentPortType")>  _
Public Interface findAePPrbEByDocumentPortType
    
    ''' <summary>
    ''' Blocking PPrbE lookup that returns findAePPrbEByDocumentResponse. If the request type's
    ''' serialized shape is changed, the service may no longer recognise the message, because
    ''' XmlSerializer writes exactly what that type declares.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPrbEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPrbEByDocument(ByVal request As findAePPrbEByDocumentRequest) As findAePPrbEByDocumentResponse
    
    ''' <summary>
    ''' Task-based PPrbE lookup that yields findAePPrbEByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*")>  _
    Function findAePPrbEByDocumentAsync(ByVal request As findAePPrbEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPrbEByDocumentResponse)
End Interface

''' <summary>
''' Contract for the PProE lookup by document. It pairs with the by-key PProE contract that follows,
''' yet their reply types have unrelated names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePProEByDocumentPortType")>  _
Public Interface findAePProEByDocumentPortType
    
    ''' <summary>
    ''' The reply type is findWorkOrderDocumentDTOByDocumentResponse, not a type named after
    ''' findAePProEByDocument. Code that consumes the result must bind to that name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePProEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePProEByDocument(ByVal request As findAePProEByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' The Task form also yields findWorkOrderDocumentDTOByDocumentResponse, keeping both forms on
    ''' one reply type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*")>  _
    Function findAePProEByDocumentAsync(ByVal request As findAePProEByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
End Interface

''' <summary>
''' By-key PProE contract. Its reply is findAePProEByKeyResponse, so the document lookup and the key
''' lookup for PProE return different result types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePProEByKeyPortType")>  _
Public Interface findAePProEByKeyPortType
    
    ''' <summary>
    ''' Blocking PProE key lookup. findAePProEByKeyRequest is a different type from the by-document
    ''' request, so a key lookup cannot be sent through the document contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePProEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePProEByKey(ByVal request As findAePProEByKeyRequest) As findAePProEByKeyResponse
    
    ''' <summary>
    ''' Awaitable PProE key lookup. The response is available as the Task's Result once the Task
    ''' completes successfully.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*")>  _
    Function findAePProEByKeyAsync(ByVal request As findAePProEByKeyRequest) As System.Threading.Tasks.Task(Of findAePProEByKeyResponse)
End Interface

''' <summary>
''' Contract for the PPstC lookup by document. The next contract, PPstE, differs from it by one
''' letter in each of its names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPstCByDocumentPortType")>  _
Public Interface findAePPstCByDocumentPortType
    
    ''' <summary>
    ''' Blocking PPstC lookup that returns findAePPstCByDocumentResponse. Because its names sit one
    ''' letter away from those of PPstE, check ConfigurationName, both Actions and the message types
    ''' together when editing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPstCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPstCByDocument(ByVal request As findAePPstCByDocumentRequest) As findAePPstCByDocumentResponse
    
    ''' <summary>
    ''' Task-based PPstC lookup that yields findAePPstCByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*")>  _
    Function findAePPstCByDocumentAsync(ByVal request As findAePPstCByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPstCByDocumentResponse)
End Interface

''' <summary>
''' Contract for the PPstE lookup by document, configured separately from the PPstC contract above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePPstEByDocumentPortType")>  _
Public Interface findAePPstEByDocumentPortType
    
    ''' <summary>
    ''' Blocking PPstE lookup. A fault raised here is caught as FaultException(Of exception), with
    ''' the same detail type as each other lookup in this file.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPstEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPstEByDocument(ByVal request As findAePPstEByDocumentRequest) As findAePPstEByDocumentResponse
    
    ''' <summary>
    ''' Awaitable PPstE lookup that yields findAePPstEByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*")>  _
    Function findAePPstEByDocumentAsync(ByVal request As findAePPstEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPstEByDocumentResponse)
End Interface

''' <summary>
''' Contract for the PReqE lookup by document. The by-key PReqE contract follows, and it replies
''' with a template type instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePReqEByDocumentPortType")>  _
Public Interface findAePReqEByDocumentPortType
    
    ''' <summary>
    ''' Blocking PReqE document lookup that returns findAePReqEByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePReqEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePReqEByDocument(ByVal request As findAePReqEByDocumentRequest) As findAePReqEByDocumentResponse
    
    ''' <summary>
    ''' Task-based PReqE document lookup. Its result type matches the blocking method above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*")>  _
    Function findAePReqEByDocumentAsync(ByVal request As findAePReqEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePReqEByDocumentResponse)
End Interface

''' <summary>
''' By-key PReqE contract. Unlike the by-document contract above, its reply type is not named after
''' its own operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePReqEByKeyPortType")>  _
Public Interface findAePReqEByKeyPortType
    
    ''' <summary>
    ''' The reply type is templateAePReqEResponse, not a type named after this operation. Code
    ''' that consumes the result must bind to that name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePReqEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePReqEByKey(ByVal request As findAePReqEByKeyRequest) As templateAePReqEResponse
    
    ''' <summary>
    ''' Its Task also carries templateAePReqEResponse, so both forms return one type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*")>  _
    Function findAePReqEByKeyAsync(ByVal request As findAePReqEByKeyRequest) As System.Threading.Tasks.Task(Of templateAePReqEResponse)
End Interface

''' <summary>
''' Contract for the PStaC lookup by document.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePStaCByDocumentPortType")>  _
Public Interface findAePStaCByDocumentPortType
    
    ''' <summary>
    ''' Blocking PStaC lookup. The request is passed ByVal, but it is an object reference, so the
    ''' channel serializes whatever state the caller set on that object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePStaCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePStaCByDocument(ByVal request As findAePStaCByDocumentRequest) As findAePStaCByDocumentResponse
    
    ''' <summary>
    ''' Awaitable PStaC lookup that yields findAePStaCByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*")>  _
    Function findAePStaCByDocumentAsync(ByVal request As findAePStaCByDocumentRequest) As System.Threading.Tasks.Task(Of findAePStaCByDocumentResponse)
End Interface

''' <summary>
''' Contract for the PWkaE lookup by document. A by-key PWkaE contract follows it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePWkaEByDocumentPortType")>  _
Public Interface findAePWkaEByDocumentPortType
    
    ''' <summary>
    ''' Blocking PWkaE document lookup that returns findAePWkaEByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePWkaEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePWkaEByDocument(ByVal request As findAePWkaEByDocumentRequest) As findAePWkaEByDocumentResponse
    
    ''' <summary>
    ''' Task-based PWkaE document lookup with the same reply type as its blocking partner.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*")>  _
    Function findAePWkaEByDocumentAsync(ByVal request As findAePWkaEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePWkaEByDocumentResponse)
End Interface

''' <summary>
''' By-key PWkaE contract, one of the three by-key contracts here whose reply is a template type;
''' the other two are for IRecE and PReqE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAePWkaEByKeyPortType")>  _
Public Interface findAePWkaEByKeyPortType
    
    ''' <summary>
    ''' The reply type is templateAePWkaEResponse, not a type named after this operation. Code
    ''' that consumes the result must bind to that name.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePWkaEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePWkaEByKey(ByVal request As findAePWkaEByKeyRequest) As templateAePWkaEResponse
    
    ''' <summary>
    ''' Its Task form also yields templateAePWkaEResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*")>  _
    Function findAePWkaEByKeyAsync(ByVal request As findAePWkaEByKeyRequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
End Interface

''' <summary>
''' Contract for the Report lookup by key. Its operation name carries no entity suffix, unlike the
''' other lookups.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeReportByKeyPortType")>  _
Public Interface findAeReportByKeyPortType
    
    ''' <summary>
    ''' Blocking Report key lookup that returns findAeReportByKeyResponse. A reply larger than the
    ''' binding's maximum received message size fails the call instead of being read.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeReportByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeReportByKey(ByVal request As findAeReportByKeyRequest) As findAeReportByKeyResponse
    
    ''' <summary>
    ''' Awaitable Report key lookup that yields findAeReportByKeyResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*")>  _
    Function findAeReportByKeyAsync(ByVal request As findAeReportByKeyRequest) As System.Threading.Tasks.Task(Of findAeReportByKeyResponse)
End Interface

''' <summary>
''' Contract for the SBldC lookup by document. The two contracts after it extend the same SBldC name
''' with Udf and ZoneCode.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSBldCByDocumentPortType")>  _
Public Interface findAeSBldCByDocumentPortType
    
    ''' <summary>
    ''' Blocking SBldC lookup that returns findAeSBldCByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSBldCByDocument(ByVal request As findAeSBldCByDocumentRequest) As findAeSBldCByDocumentResponse
    
    ''' <summary>
    ''' Task-based SBldC lookup that yields findAeSBldCByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*")>  _
    Function findAeSBldCByDocumentAsync(ByVal request As findAeSBldCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
End Interface

''' <summary>
''' Contract for the SBldCUdf lookup by document. It is separate from the plain SBldC contract and
''' needs its own client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSBldCUdfByDocumentPortType")>  _
Public Interface findAeSBldCUdfByDocumentPortType
    
    ''' <summary>
    ''' Blocking SBldCUdf lookup. Its request and response types are not the SBldC ones, so results
    ''' from the two lookups are read separately.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCUdfByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSBldCUdfByDocument(ByVal request As findAeSBldCUdfByDocumentRequest) As findAeSBldCUdfByDocumentResponse
    
    ''' <summary>
    ''' Awaitable SBldCUdf lookup that yields findAeSBldCUdfByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*")>  _
    Function findAeSBldCUdfByDocumentAsync(ByVal request As findAeSBldCUdfByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCUdfByDocumentResponse)
End Interface

''' <summary>
''' Contract for the SBldCZoneCode lookup by document, which is the last port type declared in this
''' file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="FServicesPROD.findAeSBldCZoneCodeByDocumentPortType")>  _
Public Interface findAeSBldCZoneCodeByDocumentPortType
    
    ''' <summary>
    ''' Blocking SBldCZoneCode lookup that returns findAeSBldCZoneCodeByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCZoneCodeByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSBldCZoneCodeByDocument(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As findAeSBldCZoneCodeByDocumentResponse
    
    ''' <summary>
    ''' Task-based SBldCZoneCode lookup. Like the other async methods here, it carries only an
    ''' OperationContract attribute, with the same Action as its synchronous partner.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*")>  _
    Function findAeSBldCZoneCodeByDocumentAsync(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCZoneCodeByDocumentResponse)
End Interface
