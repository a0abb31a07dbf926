' Declares the client-side WCF service contracts for a set of SOAP lookups. Each interface holds
' one operation, written as a blocking method and a Task-returning twin that share one SOAP
' action. When a ChannelFactory or ClientBase is built on one of these interfaces, it finds its
' endpoint through the interface's ConfigurationName and serializes the request object with
' XmlSerializer. It sends the request with the bare Action as its SOAP action and reads the reply
' into the named response type. A fault whose detail is the declared exception element surfaces as
' FaultException(Of exception). The contracts share no runtime state, only the WSDL namespace, the
' fault namespace and the MiviRa. configuration prefix.
Option Strict On
Option Explicit On



''' <summary>
''' Each lookup is its own service contract, so each needs its own client endpoint in
''' configuration. That endpoint's contract attribute must equal ConfigurationName exactly
''' ("MiviRa.findAeIPoeEByDocumentPortType"). Otherwise, creating a client without an
''' endpoint name fails with "could not find default endpoint element". Namespace is the WSDL
''' namespace (fmax-wsdl). It differs from the fault namespace (fmax-web-services) used below,
''' so the two must not be made the same.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIPoeEByDocumentPortType")>  _
Public Interface findAeIPoeEByDocumentPortType
    
    ''' <summary>
    ''' Action is a bare operation name, not a URI, and goes on the wire as the SOAP action
    ''' verbatim. Because it is set explicitly, WCF does not build its default
    ''' namespace/contract/operation action, so renaming the interface or method does not change
    ''' what the service receives. ReplyAction "*" means the reply's action header is not
    ''' checked against an expected value.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoeEByDocument(ByVal request As findAeIPoeEByDocumentRequest) As findAeIPoeEByDocumentResponse
    
    ''' <summary>
    ''' WCF matches this Task-returning method to the synchronous one by name minus "Async" and
    ''' treats the two as a single operation. Their Action values must stay identical, or
    ''' loading the contract throws InvalidOperationException. Faults and transport errors are
    ''' raised when the returned task is awaited, not when the method is called.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*")>  _
    Function findAeIPoeEByDocumentAsync(ByVal request As findAeIPoeEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoeEByDocumentResponse)
End Interface

''' <summary>
''' This is a separate contract from findAeIPoeEByDocumentPortType, so it needs its own endpoint
''' entry even if both point at the same address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIPoeEByKeyPortType")>  _
Public Interface findAeIPoeEByKeyPortType
    
    ''' <summary>
    ''' Blocks the calling thread until the reply is read or the binding's send timeout passes,
    ''' which raises TimeoutException. Transport failures raise CommunicationException, and a
    ''' declared service fault raises FaultException(Of exception) instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoeEByKey(ByVal request As findAeIPoeEByKeyRequest) As findAeIPoeEByKeyResponse
    
    ''' <summary>
    ''' The Action must stay equal to the synchronous findAeIPoeEByKey for the pair to load.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*")>  _
    Function findAeIPoeEByKeyAsync(ByVal request As findAeIPoeEByKeyRequest) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse)
End Interface

''' <summary>
''' Notes lookup by document, declared as its own contract. Its Action findAeIPoeENotesByDocument
''' differs from findAeIPoeEByDocument, so a client built on this interface can send only the notes
''' request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIPoeENotesByDocumentPortType")>  _
Public Interface findAeIPoeENotesByDocumentPortType
    
    ''' <summary>
    ''' WCF matches the fault contract by the detail element's name and namespace. Only a detail
    ''' named exception in the fault namespace becomes FaultException(Of exception); any other
    ''' detail reaches the caller as a plain, untyped FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeENotesByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeENotesByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoeENotesByDocument(ByVal request As findAeIPoeENotesByDocumentRequest) As findAeIPoeENotesByDocumentResponse
    
    ''' <summary>
    ''' The signature takes no CancellationToken, so a caller that stops waiting does not stop the
    ''' call. It still runs until the reply arrives or the binding's timeout ends it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeENotesByDocument", ReplyAction:="*")>  _
    Function findAeIPoeENotesByDocumentAsync(ByVal request As findAeIPoeENotesByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoeENotesByDocumentResponse)
End Interface

''' <summary>
''' PAcct by-document lookup. The endpoint's contract attribute must carry the full
''' MiviRa.findAeIPoePAcctByDocumentPortType, prefix included; the bare interface name does not
''' match it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIPoePAcctByDocumentPortType")>  _
Public Interface findAeIPoePAcctByDocumentPortType
    
    ''' <summary>
    ''' Because of XmlSerializerFormat, XmlSerializer reads the reply body. It skips reply elements
    ''' it does not know instead of failing, and leaves members whose elements are absent at their
    ''' default values.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoePAcctByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoePAcctByDocument(ByVal request As findAeIPoePAcctByDocumentRequest) As findAeIPoePAcctByDocumentResponse
    
    ''' <summary>
    ''' Same operation as findAeIPoePAcctByDocument. The returned task completes with the response,
    ''' or ends faulted with the exceptions the blocking call would have thrown.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*")>  _
    Function findAeIPoePAcctByDocumentAsync(ByVal request As findAeIPoePAcctByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoePAcctByDocumentResponse)
End Interface

''' <summary>
''' PFund by-document lookup. Every contract here shares the one WSDL namespace, so the namespace
''' does not tell them apart; the ConfigurationName and the Action do.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIPoePFundByDocumentPortType")>  _
Public Interface findAeIPoePFundByDocumentPortType
    
    ''' <summary>
    ''' The literal findAeIPoePFundByDocument is sent as the SOAP action exactly as written, and the
    ''' fault contract repeats it. Both literals have to change together if the service's action
    ''' changes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoePFundByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIPoePFundByDocument(ByVal request As findAeIPoePFundByDocumentRequest) As findAeIPoePFundByDocumentResponse
    
    ''' <summary>
    ''' Awaiting the task gives the same findAeIPoePFundByDocumentResponse the blocking form
    ''' returns; only how the calling thread waits differs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*")>  _
    Function findAeIPoePFundByDocumentAsync(ByVal request As findAeIPoePFundByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIPoePFundByDocumentResponse)
End Interface

''' <summary>
''' The reply type here is templateAeIRecEResponse, not a type named after this operation. Code
''' calling either method must expect that type, and its shape decides how the reply body is
''' read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIRecEByKeyPortType")>  _
Public Interface findAeIRecEByKeyPortType
    
    ''' <summary>
    ''' The synchronous and async methods must name the same response type, or the pair no
    ''' longer describes one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIRecEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIRecEByKey(ByVal request As findAeIRecEByKeyRequest) As templateAeIRecEResponse
    
    ''' <summary>
    ''' Awaiting yields templateAeIRecEResponse, so code that moves from the blocking call to this
    ''' one keeps the same result handling.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*")>  _
    Function findAeIRecEByKeyAsync(ByVal request As findAeIRecEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeIRecEResponse)
End Interface

''' <summary>
''' WhsE by-document lookup with a single operation. Its response type findAeIWhsEByDocumentResponse
''' is returned by no other interface here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeIWhsEByDocumentPortType")>  _
Public Interface findAeIWhsEByDocumentPortType
    
    ''' <summary>
    ''' SupportFaults:=true makes WCF read the exception fault detail with XmlSerializer, the same
    ''' serializer used for the message bodies. Without it, that detail would be read with the
    ''' default DataContractSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIWhsEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeIWhsEByDocument(ByVal request As findAeIWhsEByDocumentRequest) As findAeIWhsEByDocumentResponse
    
    ''' <summary>
    ''' Task-based form of findAeIWhsEByDocument. It carries no serializer or fault attributes of
    ''' its own and relies on being merged with the blocking method into one operation that has
    ''' them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*")>  _
    Function findAeIWhsEByDocumentAsync(ByVal request As findAeIWhsEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeIWhsEByDocumentResponse)
End Interface

''' <summary>
''' JPrjE lookup by document. The by-key JPrjE lookup below is a different interface with different
''' request and response types, so one cannot be used in place of the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeJPrjEByDocumentPortType")>  _
Public Interface findAeJPrjEByDocumentPortType
    
    ''' <summary>
    ''' GetType(exception) names the fault detail type. VB names ignore case, so exception is the
    ''' same spelling as System.Exception, and a type named exception in the enclosing namespace
    ''' takes precedence over the imported System.Exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeJPrjEByDocument(ByVal request As findAeJPrjEByDocumentRequest) As findAeJPrjEByDocumentResponse
    
    ''' <summary>
    ''' Exceptions surface only through the returned task, so a caller that neither awaits nor
    ''' inspects it never sees a failed JPrjE lookup.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*")>  _
    Function findAeJPrjEByDocumentAsync(ByVal request As findAeJPrjEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByDocumentResponse)
End Interface

''' <summary>
''' This is a separate contract from findAeJPrjEByDocumentPortType and needs its own endpoint
''' configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeJPrjEByKeyPortType")>  _
Public Interface findAeJPrjEByKeyPortType
    
    ''' <summary>
    ''' A FaultException(Of exception) is a normal reply and leaves the channel usable. Other
    ''' CommunicationException failures can leave it faulted, so callers should check its state
    ''' before reusing it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeJPrjEByKey(ByVal request As findAeJPrjEByKeyRequest) As findAeJPrjEByKeyResponse
    
    ''' <summary>
    ''' Key-based JPrjE lookup as a task. Awaiting it gives findAeJPrjEByKeyResponse, a different
    ''' type from the by-document result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*")>  _
    Function findAeJPrjEByKeyAsync(ByVal request As findAeJPrjEByKeyRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse)
End Interface

''' <summary>
''' JPrjG and JPrjE are distinct operations with distinct Actions. Sending one Action to the
''' other's port is not interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeJPrjGByDocumentPortType")>  _
Public Interface findAeJPrjGByDocumentPortType
    
    ''' <summary>
    ''' The fault contract's own Action repeats findAeJPrjGByDocument, so the fault is declared
    ''' under the same action string as the request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjGByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeJPrjGByDocument(ByVal request As findAeJPrjGByDocumentRequest) As findAeJPrjGByDocumentResponse
    
    ''' <summary>
    ''' Awaiting yields findAeJPrjGByDocumentResponse, not a JPrjE type, even though the two
    ''' operations' names differ by one letter.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*")>  _
    Function findAeJPrjGByDocumentAsync(ByVal request As findAeJPrjGByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjGByDocumentResponse)
End Interface

''' <summary>
''' LShp by-document lookup with one operation. Its endpoint needs the contract
''' MiviRa.findAeLShpEByDocumentPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeLShpEByDocumentPortType")>  _
Public Interface findAeLShpEByDocumentPortType
    
    ''' <summary>
    ''' XmlSerializer writes the findAeLShpEByDocumentRequest object into the message body. It is
    ''' the only input the operation declares; no extra parameters or headers are listed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeLShpEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeLShpEByDocument(ByVal request As findAeLShpEByDocumentRequest) As findAeLShpEByDocumentResponse
    
    ''' <summary>
    ''' Task form of the LShp lookup. The blocking and task forms can both be used on one client
    ''' instance because they map to the same operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*")>  _
    Function findAeLShpEByDocumentAsync(ByVal request As findAeLShpEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeLShpEByDocumentResponse)
End Interface

''' <summary>
''' This contract has only a by-key lookup. No by-document form is declared here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeMoEByKeyPortType")>  _
Public Interface findAeMoEByKeyPortType
    
    ''' <summary>
    ''' A fault raised here arrives as FaultException(Of exception). Its Detail property holds the
    ''' deserialized exception object, which is separate from any .NET exception thrown locally.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeMoEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeMoEByKey(ByVal request As findAeMoEByKeyRequest) As findAeMoEByKeyResponse
    
    ''' <summary>
    ''' Awaiting returns findAeMoEByKeyResponse. No other MoE operation is declared, so this pair is
    ''' the only call this contract offers.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*")>  _
    Function findAeMoEByKeyAsync(ByVal request As findAeMoEByKeyRequest) As System.Threading.Tasks.Task(Of findAeMoEByKeyResponse)
End Interface

''' <summary>
''' PPhs by-document lookup. The Pred variant below has its own contract, and the two return
''' different response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePPhsEByDocumentPortType")>  _
Public Interface findAePPhsEByDocumentPortType
    
    ''' <summary>
    ''' The blocking call holds its thread for the whole round trip. In request-handling code, the
    ''' Async form below avoids tying up a thread while waiting.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPhsEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPhsEByDocument(ByVal request As findAePPhsEByDocumentRequest) As findAePPhsEByDocumentResponse
    
    ''' <summary>
    ''' Awaited result is findAePPhsEByDocumentResponse, the same object shape the blocking call
    ''' returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*")>  _
    Function findAePPhsEByDocumentAsync(ByVal request As findAePPhsEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPhsEByDocumentResponse)
End Interface

''' <summary>
''' The Action findAePPhsPredByDocument differs from findAePPhsEByDocument. Each needs its own
''' endpoint entry matching its own ConfigurationName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePPhsPredByDocumentPortType")>  _
Public Interface findAePPhsPredByDocumentPortType
    
    ''' <summary>
    ''' Sends findAePPhsPredByDocument as the action. Its request type
    ''' findAePPhsPredByDocumentRequest is a separate class, so a PPhsE request object cannot be
    ''' passed here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPhsPredByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPhsPredByDocument(ByVal request As findAePPhsPredByDocumentRequest) As findAePPhsPredByDocumentResponse
    
    ''' <summary>
    ''' Task form of the Pred lookup, completing with findAePPhsPredByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*")>  _
    Function findAePPhsPredByDocumentAsync(ByVal request As findAePPhsPredByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPhsPredByDocumentResponse)
End Interface

''' <summary>
''' PPrb by-document lookup: one operation with its own request and response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePPrbEByDocumentPortType")>  _
Public Interface findAePPrbEByDocumentPortType
    
    ''' <summary>
    ''' With ReplyAction "*", a reply carrying any action is accepted. Whether it is usable then
    ''' depends only on XmlSerializer being able to read the body as findAePPrbEByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPrbEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPrbEByDocument(ByVal request As findAePPrbEByDocumentRequest) As findAePPrbEByDocumentResponse
    
    ''' <summary>
    ''' Awaiting gives findAePPrbEByDocumentResponse or rethrows the call's failure.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*")>  _
    Function findAePPrbEByDocumentAsync(ByVal request As findAePPrbEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPrbEByDocumentResponse)
End Interface

''' <summary>
''' The reply type here is findWorkOrderDocumentDTOByDocumentResponse, whose name does not
''' follow this operation's name. Both the sync and async methods return it, and renaming it to
''' match would change what callers receive.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePProEByDocumentPortType")>  _
Public Interface findAePProEByDocumentPortType
    
    ''' <summary>
    ''' The fault detail type is the same exception type on every operation here. A single catch of
    ''' FaultException(Of exception) therefore covers faults from all these lookups.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePProEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePProEByDocument(ByVal request As findAePProEByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' The task completes with findWorkOrderDocumentDTOByDocumentResponse, the same type as the
    ''' blocking method, not a PProE-named type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*")>  _
    Function findAePProEByDocumentAsync(ByVal request As findAePProEByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
End Interface

''' <summary>
''' This is a separate contract from findAePProEByDocumentPortType. Unlike that one, it returns
''' findAePProEByKeyResponse, so results of the two lookups are different types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePProEByKeyPortType")>  _
Public Interface findAePProEByKeyPortType
    
    ''' <summary>
    ''' Key lookup for PProE. Its request type findAePProEByKeyRequest differs from the by-document
    ''' request, so the two lookups are called with different request classes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePProEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePProEByKey(ByVal request As findAePProEByKeyRequest) As findAePProEByKeyResponse
    
    ''' <summary>
    ''' Task form returning findAePProEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*")>  _
    Function findAePProEByKeyAsync(ByVal request As findAePProEByKeyRequest) As System.Threading.Tasks.Task(Of findAePProEByKeyResponse)
End Interface

''' <summary>
''' PPstC and PPstE below are separate contracts whose Actions differ only by one letter. Each
''' endpoint's contract attribute must name the matching ConfigurationName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePPstCByDocumentPortType")>  _
Public Interface findAePPstCByDocumentPortType
    
    ''' <summary>
    ''' The Action literal is findAePPstCByDocument, and its request and response types are the
    ''' PPstC ones. PPstE objects do not fit this method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPstCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPstCByDocument(ByVal request As findAePPstCByDocumentRequest) As findAePPstCByDocumentResponse
    
    ''' <summary>
    ''' Task form of the PPstC lookup, completing with findAePPstCByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*")>  _
    Function findAePPstCByDocumentAsync(ByVal request As findAePPstCByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPstCByDocumentResponse)
End Interface

''' <summary>
''' PPstE by-document lookup, the sibling of PPstC above, with its own request and response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePPstEByDocumentPortType")>  _
Public Interface findAePPstEByDocumentPortType
    
    ''' <summary>
    ''' Sends findAePPstEByDocument as the action and reads findAePPstEByDocumentResponse from the
    ''' reply body.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPstEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePPstEByDocument(ByVal request As findAePPstEByDocumentRequest) As findAePPstEByDocumentResponse
    
    ''' <summary>
    ''' Task form of the PPstE lookup; its failures come out of the task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*")>  _
    Function findAePPstEByDocumentAsync(ByVal request As findAePPstEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPstEByDocumentResponse)
End Interface

''' <summary>
''' PReq by-document lookup. The by-key PReq lookup below is a separate contract with another reply
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePReqEByDocumentPortType")>  _
Public Interface findAePReqEByDocumentPortType
    
    ''' <summary>
    ''' Returns findAePReqEByDocumentResponse. Fault handling follows the shared exception detail in
    ''' the fault namespace.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePReqEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePReqEByDocument(ByVal request As findAePReqEByDocumentRequest) As findAePReqEByDocumentResponse
    
    ''' <summary>
    ''' Task form of the PReq by-document lookup.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*")>  _
    Function findAePReqEByDocumentAsync(ByVal request As findAePReqEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePReqEByDocumentResponse)
End Interface

''' <summary>
''' This is a separate contract from findAePReqEByDocumentPortType. Its reply type is
''' templateAePReqEResponse, not a findAePReqEByKey-named type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePReqEByKeyPortType")>  _
Public Interface findAePReqEByKeyPortType
    
    ''' <summary>
    ''' Both the sync and async methods must keep returning templateAePReqEResponse for the pair
    ''' to stay matched.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePReqEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePReqEByKey(ByVal request As findAePReqEByKeyRequest) As templateAePReqEResponse
    
    ''' <summary>
    ''' Task form returning templateAePReqEResponse, the same type as the blocking findAePReqEByKey.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*")>  _
    Function findAePReqEByKeyAsync(ByVal request As findAePReqEByKeyRequest) As System.Threading.Tasks.Task(Of templateAePReqEResponse)
End Interface

''' <summary>
''' PStaC by-document lookup with a single operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePStaCByDocumentPortType")>  _
Public Interface findAePStaCByDocumentPortType
    
    ''' <summary>
    ''' Sends findAePStaCByDocument as the action; the reply is read into
    ''' findAePStaCByDocumentResponse by XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePStaCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePStaCByDocument(ByVal request As findAePStaCByDocumentRequest) As findAePStaCByDocumentResponse
    
    ''' <summary>
    ''' Task form of the PStaC lookup; it takes no cancellation token, so only the binding's timeout
    ''' bounds it.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*")>  _
    Function findAePStaCByDocumentAsync(ByVal request As findAePStaCByDocumentRequest) As System.Threading.Tasks.Task(Of findAePStaCByDocumentResponse)
End Interface

''' <summary>
''' PWka by-document lookup. Its result findAePWkaEByDocumentResponse is not the type the by-key
''' PWka lookup returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePWkaEByDocumentPortType")>  _
Public Interface findAePWkaEByDocumentPortType
    
    ''' <summary>
    ''' Blocking PWka lookup by document, sending findAePWkaEByDocument as its action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePWkaEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePWkaEByDocument(ByVal request As findAePWkaEByDocumentRequest) As findAePWkaEByDocumentResponse
    
    ''' <summary>
    ''' Task form of the PWka by-document lookup.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*")>  _
    Function findAePWkaEByDocumentAsync(ByVal request As findAePWkaEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePWkaEByDocumentResponse)
End Interface

''' <summary>
''' This is a separate contract from findAePWkaEByDocumentPortType. Its reply type is
''' templateAePWkaEResponse, which differs from the findAePWkaEByDocumentResponse returned by
''' the by-document lookup.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAePWkaEByKeyPortType")>  _
Public Interface findAePWkaEByKeyPortType
    
    ''' <summary>
    ''' The single request parameter is the whole input. The operation declares no other arguments,
    ''' headers or options.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePWkaEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePWkaEByKey(ByVal request As findAePWkaEByKeyRequest) As templateAePWkaEResponse
    
    ''' <summary>
    ''' Task form completing with templateAePWkaEResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*")>  _
    Function findAePWkaEByKeyAsync(ByVal request As findAePWkaEByKeyRequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
End Interface

''' <summary>
''' This is the only report lookup here, and it is by key.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeReportByKeyPortType")>  _
Public Interface findAeReportByKeyPortType
    
    ''' <summary>
    ''' Blocking report lookup by key. Its fault contract uses the same detail element name and
    ''' namespace as every other contract here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeReportByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeReportByKey(ByVal request As findAeReportByKeyRequest) As findAeReportByKeyResponse
    
    ''' <summary>
    ''' Task form of the report lookup, completing with findAeReportByKeyResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*")>  _
    Function findAeReportByKeyAsync(ByVal request As findAeReportByKeyRequest) As System.Threading.Tasks.Task(Of findAeReportByKeyResponse)
End Interface

''' <summary>
''' Plain SBldC by-document lookup. Its endpoint needs the contract
''' MiviRa.findAeSBldCByDocumentPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSBldCByDocumentPortType")>  _
Public Interface findAeSBldCByDocumentPortType
    
    ''' <summary>
    ''' Sends findAeSBldCByDocument as the action. The Udf and ZoneCode variants use longer action
    ''' strings and are not reached through this method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSBldCByDocument(ByVal request As findAeSBldCByDocumentRequest) As findAeSBldCByDocumentResponse
    
    ''' <summary>
    ''' Task form of the plain SBldC lookup.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*")>  _
    Function findAeSBldCByDocumentAsync(ByVal request As findAeSBldCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
End Interface

''' <summary>
''' The SBldC lookups (plain, Udf and ZoneCode) are three separate contracts with three Actions.
''' Each needs its own endpoint even when all target the same service address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSBldCUdfByDocumentPortType")>  _
Public Interface findAeSBldCUdfByDocumentPortType
    
    ''' <summary>
    ''' Sends findAeSBldCUdfByDocument as the action, with its own request class
    ''' findAeSBldCUdfByDocumentRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCUdfByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSBldCUdfByDocument(ByVal request As findAeSBldCUdfByDocumentRequest) As findAeSBldCUdfByDocumentResponse
    
    ''' <summary>
    ''' Task form of the SBldC Udf lookup, completing with findAeSBldCUdfByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*")>  _
    Function findAeSBldCUdfByDocumentAsync(ByVal request As findAeSBldCUdfByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCUdfByDocumentResponse)
End Interface

''' <summary>
''' The ConfigurationName must match the endpoint's contract attribute character for character,
''' including "ZoneCode".
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.findAeSBldCZoneCodeByDocumentPortType")>  _
Public Interface findAeSBldCZoneCodeByDocumentPortType
    
    ''' <summary>
    ''' Sends findAeSBldCZoneCodeByDocument verbatim as the action and repeats it on the fault
    ''' contract, so both literals change together.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCZoneCodeByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSBldCZoneCodeByDocument(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As findAeSBldCZoneCodeByDocumentResponse
    
    ''' <summary>
    ''' Task form of the ZoneCode lookup. Awaiting yields findAeSBldCZoneCodeByDocumentResponse or
    ''' throws what the blocking call would throw.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*")>  _
    Function findAeSBldCZoneCodeByDocumentAsync(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCZoneCodeByDocumentResponse)
End Interface
