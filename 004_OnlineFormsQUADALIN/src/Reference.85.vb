''' <summary>
''' Declares the service contracts for a group of SOAP lookup operations, one interface per port
''' type, each with one operation offered as a blocking call and as a Task-returning call. A caller
''' builds the operation's request message object, invokes the method on a channel or proxy that
''' implements the interface, and receives the response message object or a typed fault. All
''' contracts share one service namespace, and endpoint configuration binds to each through its
''' QUADALIN-prefixed ConfigurationName. Three operations return another operation's response type,
''' so their replies are read with that type's members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePWkaEByDocumentPortType")>  _
Public Interface findAePWkaEByDocumentPortType
    
    ''' <summary>
    ''' Blocking call. XmlSerializerFormat makes the request and response travel as
    ''' XmlSerializer-shaped XML, and SupportFaults extends that to fault details. A fault whose
    ''' detail is the exception type therefore arrives as a FaultException of exception, which
    ''' callers can catch specifically.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePWkaEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePWkaEByDocument(ByVal request As findAePWkaEByDocumentRequest) As findAePWkaEByDocumentResponse
    
    ''' <summary>
    ''' Task-returning counterpart. It carries the same Action string as the blocking method, so
    ''' both send the same request message. The asterisk ReplyAction means the reply is accepted
    ''' without checking its action header.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByDocument", ReplyAction:="*")>  _
    Function findAePWkaEByDocumentAsync(ByVal request As findAePWkaEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePWkaEByDocumentResponse)
    
End Interface

''' <summary>
''' Second contract sharing the AePWkaE name. Its endpoint is configured separately through its own
''' ConfigurationName, so a channel built for the by-document contract cannot call this operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePWkaEByKeyPortType")>  _
Public Interface findAePWkaEByKeyPortType
    
    ''' <summary>
    ''' Unlike the by-document operation, this one replies with templateAePWkaEResponse, so code
    ''' handling both results works with two distinct response types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePWkaEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAePWkaEByKey(ByVal request As findAePWkaEByKeyRequest) As templateAePWkaEResponse
    
    ''' <summary>
    ''' A service fault reaches an awaiting caller through the returned Task rather than as an
    ''' exception from this call itself.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePWkaEByKey", ReplyAction:="*")>  _
    Function findAePWkaEByKeyAsync(ByVal request As findAePWkaEByKeyRequest) As System.Threading.Tasks.Task(Of templateAePWkaEResponse)
    
End Interface

''' <summary>
''' Report lookup by key. Unlike the AePWkaE and AeSCtrE by-key contracts, its reply type follows
''' the find-prefixed naming of its request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeReportByKeyPortType")>  _
Public Interface findAeReportByKeyPortType

    ''' <summary>
    ''' These attribute lines continue without trailing underscores, relying on implicit line
    ''' continuation. The resulting contract is the same as with the underscore style used
    ''' elsewhere.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*"),
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeReportByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>
    Function findAeReportByKey(ByVal request As findAeReportByKeyRequest) As findAeReportByKeyResponse

    ''' <summary>
    ''' Awaitable form of the report lookup. Both forms share one Action, so switching between them
    ''' needs no configuration change.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeReportByKey", ReplyAction:="*")>
    Function findAeReportByKeyAsync(ByVal request As findAeReportByKeyRequest) As System.Threading.Tasks.Task(Of findAeReportByKeyResponse)

End Interface

''' <summary>
''' Its response type, findAeSBldCByDocumentResponse, is also what the
''' findPropertyProfileDocumentByDocument contract returns, so a change to that type reaches both
''' operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSBldCByDocumentPortType")>  _
Public Interface findAeSBldCByDocumentPortType
    
    ''' <summary>
    ''' The Action string, not the method name, labels the outgoing message. Renaming the method
    ''' leaves the wire format alone, while editing the Action changes the header sent with every
    ''' request.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSBldCByDocument(ByVal request As findAeSBldCByDocumentRequest) As findAeSBldCByDocumentResponse
    
    ''' <summary>
    ''' The signature takes no CancellationToken, so an in-flight call cannot be cancelled through
    ''' it; how long it may run is left to the binding's timeouts.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCByDocument", ReplyAction:="*")>  _
    Function findAeSBldCByDocumentAsync(ByVal request As findAeSBldCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
    
End Interface

''' <summary>
''' Udf lookup on AeSBldC documents. It is a separate port type from the plain AeSBldC contract, and
''' each is bound through its own configuration entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSBldCUdfByDocumentPortType")>  _
Public Interface findAeSBldCUdfByDocumentPortType
    
    ''' <summary>
    ''' SupportFaults set to true sends fault details through XmlSerializer as well, so the
    ''' exception detail is read back with the same serializer as ordinary replies.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCUdfByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSBldCUdfByDocument(ByVal request As findAeSBldCUdfByDocumentRequest) As findAeSBldCUdfByDocumentResponse
    
    ''' <summary>
    ''' Returns a Task of findAeSBldCUdfByDocumentResponse for the same Action as the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCUdfByDocument", ReplyAction:="*")>  _
    Function findAeSBldCUdfByDocumentAsync(ByVal request As findAeSBldCUdfByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCUdfByDocumentResponse)
    
End Interface

''' <summary>
''' ZoneCode lookup for AeSBldC documents. It is a third port type beside the plain and Udf ones,
''' with its own request and response pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSBldCZoneCodeByDocumentPortType")>  _
Public Interface findAeSBldCZoneCodeByDocumentPortType
    
    ''' <summary>
    ''' The fault detail is named exception, in a namespace distinct from the contract namespace.
    ''' Both that name and that namespace must match what the service sends, or the fault arrives as
    ''' an untyped FaultException instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSBldCZoneCodeByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSBldCZoneCodeByDocument(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As findAeSBldCZoneCodeByDocumentResponse
    
    ''' <summary>
    ''' Awaitable form returning findAeSBldCZoneCodeByDocumentResponse. It has the same fault
    ''' handling as the blocking call, surfaced through the Task.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSBldCZoneCodeByDocument", ReplyAction:="*")>  _
    Function findAeSBldCZoneCodeByDocumentAsync(ByVal request As findAeSBldCZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCZoneCodeByDocumentResponse)
    
End Interface

''' <summary>
''' Each port type is its own contract. The AeSComE operation therefore needs a channel created for
''' this interface, even when one endpoint address serves several of these contracts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSComEByDocumentPortType")>  _
Public Interface findAeSComEByDocumentPortType
    
    ''' <summary>
    ''' XmlSerializer shapes the request from the public members of findAeSComEByDocumentRequest. A
    ''' member added or renamed there changes the XML that is sent.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSComEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSComEByDocument(ByVal request As findAeSComEByDocumentRequest) As findAeSComEByDocumentResponse
    
    ''' <summary>
    ''' Task form of the AeSComE lookup, carrying the identical Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSComEByDocument", ReplyAction:="*")>  _
    Function findAeSComEByDocumentAsync(ByVal request As findAeSComEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSComEByDocumentResponse)
    
End Interface

''' <summary>
''' AeSCtrE lookup by document. The by-key form follows as a separate contract with a template-named
''' reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSCtrEByDocumentPortType")>  _
Public Interface findAeSCtrEByDocumentPortType
    
    ''' <summary>
    ''' Faults declared here use the same exception detail type as every blocking operation in this
    ''' group, so one handler for FaultException of exception serves all of them.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSCtrEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSCtrEByDocument(ByVal request As findAeSCtrEByDocumentRequest) As findAeSCtrEByDocumentResponse
    
    ''' <summary>
    ''' Awaitable variant that returns findAeSCtrEByDocumentResponse once the reply has been
    ''' deserialized.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByDocument", ReplyAction:="*")>  _
    Function findAeSCtrEByDocumentAsync(ByVal request As findAeSCtrEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSCtrEByDocumentResponse)
    
End Interface

''' <summary>
''' Second AeSCtrE contract, looked up by key. Like the AePWkaE by-key contract, it returns a
''' template-prefixed response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSCtrEByKeyPortType")>  _
Public Interface findAeSCtrEByKeyPortType
    
    ''' <summary>
    ''' Returns templateAeSCtrEResponse rather than a findAeSCtrEByKeyResponse, so code that reads
    ''' the by-document result cannot handle this reply without also handling that type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSCtrEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSCtrEByKey(ByVal request As findAeSCtrEByKeyRequest) As templateAeSCtrEResponse
    
    ''' <summary>
    ''' The Task form shares the template reply type with the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSCtrEByKey", ReplyAction:="*")>  _
    Function findAeSCtrEByKeyAsync(ByVal request As findAeSCtrEByKeyRequest) As System.Threading.Tasks.Task(Of templateAeSCtrEResponse)
    
End Interface

''' <summary>
''' AeSDepE lookup by document, with its own request and response message pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSDepEByDocumentPortType")>  _
Public Interface findAeSDepEByDocumentPortType
    
    ''' <summary>
    ''' With ReplyAction as an asterisk, the proxy accepts whatever action header the reply carries,
    ''' so only the Action on the request is fixed.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSDepEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSDepEByDocument(ByVal request As findAeSDepEByDocumentRequest) As findAeSDepEByDocumentResponse
    
    ''' <summary>
    ''' Awaitable AeSDepE lookup sending the same message as the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSDepEByDocument", ReplyAction:="*")>  _
    Function findAeSDepEByDocumentAsync(ByVal request As findAeSDepEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSDepEByDocumentResponse)
    
End Interface

''' <summary>
''' AeSFlrD lookup by document. Configuration finds it by its QUADALIN-prefixed ConfigurationName,
''' not by the interface's .NET name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSFlrDByDocumentPortType")>  _
Public Interface findAeSFlrDByDocumentPortType
    
    ''' <summary>
    ''' Blocks the calling thread for the whole round trip. The Task form below sends the identical
    ''' message without blocking.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFlrDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSFlrDByDocument(ByVal request As findAeSFlrDByDocumentRequest) As findAeSFlrDByDocumentResponse
    
    ''' <summary>
    ''' Task-returning AeSFlrD lookup.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFlrDByDocument", ReplyAction:="*")>  _
    Function findAeSFlrDByDocumentAsync(ByVal request As findAeSFlrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFlrDByDocumentResponse)
    
End Interface

''' <summary>
''' AeSFndApi lookup by document. A by-key contract for the same name follows, and each has separate
''' request and response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSFndApiByDocumentPortType")>  _
Public Interface findAeSFndApiByDocumentPortType
    
    ''' <summary>
    ''' The request object is the only argument, so every input for this operation travels inside
    ''' findAeSFndApiByDocumentRequest.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndApiByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSFndApiByDocument(ByVal request As findAeSFndApiByDocumentRequest) As findAeSFndApiByDocumentResponse
    
    ''' <summary>
    ''' Awaitable form, with the same request object and Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByDocument", ReplyAction:="*")>  _
    Function findAeSFndApiByDocumentAsync(ByVal request As findAeSFndApiByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByDocumentResponse)
    
End Interface

''' <summary>
''' AeSFndApi lookup by key. Unlike the AePWkaE and AeSCtrE by-key contracts, it keeps a find-named
''' response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSFndApiByKeyPortType")>  _
Public Interface findAeSFndApiByKeyPortType
    
    ''' <summary>
    ''' Blocking by-key call that declares the shared exception fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndApiByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSFndApiByKey(ByVal request As findAeSFndApiByKeyRequest) As findAeSFndApiByKeyResponse
    
    ''' <summary>
    ''' Task form of the AeSFndApi by-key lookup.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndApiByKey", ReplyAction:="*")>  _
    Function findAeSFndApiByKeyAsync(ByVal request As findAeSFndApiByKeyRequest) As System.Threading.Tasks.Task(Of findAeSFndApiByKeyResponse)
    
End Interface

''' <summary>
''' AeSFndC lookup by document. It is a contract distinct from the AeSFndApi ones despite the shared
''' prefix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSFndCByDocumentPortType")>  _
Public Interface findAeSFndCByDocumentPortType
    
    ''' <summary>
    ''' Blocking AeSFndC call returning findAeSFndCByDocumentResponse, or raising the typed fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSFndCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSFndCByDocument(ByVal request As findAeSFndCByDocumentRequest) As findAeSFndCByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSFndCByDocument", ReplyAction:="*")>  _
    Function findAeSFndCByDocumentAsync(ByVal request As findAeSFndCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse)
    
End Interface

''' <summary>
''' AeSOciAccounts lookup by document. It is separate from the AeSOciE contracts and has its own
''' response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSOciAccountsByDocumentPortType")>  _
Public Interface findAeSOciAccountsByDocumentPortType
    
    ''' <summary>
    ''' Blocking call; XmlSerializer handles both its reply and any fault detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciAccountsByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSOciAccountsByDocument(ByVal request As findAeSOciAccountsByDocumentRequest) As findAeSOciAccountsByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciAccountsByDocument", ReplyAction:="*")>  _
    Function findAeSOciAccountsByDocumentAsync(ByVal request As findAeSOciAccountsByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciAccountsByDocumentResponse)
    
End Interface

''' <summary>
''' AeSOciE lookup by document. Its response type is also returned by the
''' findOrganizationDocumentByDocument contract, so edits to findAeSOciEByDocumentResponse affect
''' both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSOciEByDocumentPortType")>  _
Public Interface findAeSOciEByDocumentPortType
    
    ''' <summary>
    ''' The Action findAeSOciEByDocument differs from the organization contract's Action even though
    ''' the replies share a type, so the two requests carry different action headers.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSOciEByDocument(ByVal request As findAeSOciEByDocumentRequest) As findAeSOciEByDocumentResponse
    
    ''' <summary>
    ''' Task form of the AeSOciE by-document lookup.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByDocument", ReplyAction:="*")>  _
    Function findAeSOciEByDocumentAsync(ByVal request As findAeSOciEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
    
End Interface

''' <summary>
''' AeSOciE lookup by key, the by-key partner of the contract above, with its own find-named
''' response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSOciEByKeyPortType")>  _
Public Interface findAeSOciEByKeyPortType
    
    ''' <summary>
    ''' Blocking by-key call replying with findAeSOciEByKeyResponse, a different type from the
    ''' by-document reply.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSOciEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSOciEByKey(ByVal request As findAeSOciEByKeyRequest) As findAeSOciEByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSOciEByKey", ReplyAction:="*")>  _
    Function findAeSOciEByKeyAsync(ByVal request As findAeSOciEByKeyRequest) As System.Threading.Tasks.Task(Of findAeSOciEByKeyResponse)
    
End Interface

''' <summary>
''' AeSPriC lookup by document, with its own request and response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSPriCByDocumentPortType")>  _
Public Interface findAeSPriCByDocumentPortType
    
    ''' <summary>
    ''' Blocking AeSPriC call; a declared fault surfaces as FaultException of exception.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSPriCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSPriCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSPriCByDocument(ByVal request As findAeSPriCByDocumentRequest) As findAeSPriCByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSPriCByDocument", ReplyAction:="*")>  _
    Function findAeSPriCByDocumentAsync(ByVal request As findAeSPriCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSPriCByDocumentResponse)
    
End Interface

''' <summary>
''' AeSSecC lookup by key. The AeSSecCNotes contract that follows is keyed by document instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSSecCByKeyPortType")>  _
Public Interface findAeSSecCByKeyPortType
    
    ''' <summary>
    ''' Blocking by-key AeSSecC call, using XmlSerializer for the request, the reply and fault
    ''' details.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSSecCByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSSecCByKey(ByVal request As findAeSSecCByKeyRequest) As findAeSSecCByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCByKey", ReplyAction:="*")>  _
    Function findAeSSecCByKeyAsync(ByVal request As findAeSSecCByKeyRequest) As System.Threading.Tasks.Task(Of findAeSSecCByKeyResponse)
    
End Interface

''' <summary>
''' AeSSecCNotes lookup by document, with a separate port type and configuration entry from the
''' AeSSecC by-key contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSSecCNotesByDocumentPortType")>  _
Public Interface findAeSSecCNotesByDocumentPortType
    
    ''' <summary>
    ''' Blocking call sending the findAeSSecCNotesByDocument action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSSecCNotesByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSSecCNotesByDocument(ByVal request As findAeSSecCNotesByDocumentRequest) As findAeSSecCNotesByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSSecCNotesByDocument", ReplyAction:="*")>  _
    Function findAeSSecCNotesByDocumentAsync(ByVal request As findAeSSecCNotesByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSSecCNotesByDocumentResponse)
    
End Interface

''' <summary>
''' AeSUsrD lookup by document, with its own request and response pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeSUsrDByDocumentPortType")>  _
Public Interface findAeSUsrDByDocumentPortType
    
    ''' <summary>
    ''' Blocking AeSUsrD call that declares the shared exception fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSUsrDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeSUsrDByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeSUsrDByDocument(ByVal request As findAeSUsrDByDocumentRequest) As findAeSUsrDByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeSUsrDByDocument", ReplyAction:="*")>  _
    Function findAeSUsrDByDocumentAsync(ByVal request As findAeSUsrDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSUsrDByDocumentResponse)
    
End Interface

''' <summary>
''' AeXSubE lookup by document, with its own request and response pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeXSubEByDocumentPortType")>  _
Public Interface findAeXSubEByDocumentPortType
    
    ''' <summary>
    ''' Blocking AeXSubE call; only the request Action is fixed, while any reply action is accepted.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeXSubEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeXSubEByDocument(ByVal request As findAeXSubEByDocumentRequest) As findAeXSubEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeXSubEByDocument", ReplyAction:="*")>  _
    Function findAeXSubEByDocumentAsync(ByVal request As findAeXSubEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeXSubEByDocumentResponse)
    
End Interface

''' <summary>
''' Organization document lookup whose reply is findAeSOciEByDocumentResponse rather than a type of
''' its own, so callers read the result through the AeSOciE response members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findOrganizationDocumentByDocumentPortType")>  _
Public Interface findOrganizationDocumentByDocumentPortType
    
    ''' <summary>
    ''' The request type is specific to this operation, but the reply reuses the AeSOciE response
    ''' type, so the returned XML is deserialized into that shared type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findOrganizationDocumentByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findOrganizationDocumentByDocument(ByVal request As findOrganizationDocumentByDocumentRequest) As findAeSOciEByDocumentResponse
    
    ''' <summary>
    ''' The Task form also returns the shared AeSOciE response type, so both forms yield the same
    ''' kind of object.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findOrganizationDocumentByDocument", ReplyAction:="*")>  _
    Function findOrganizationDocumentByDocumentAsync(ByVal request As findOrganizationDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSOciEByDocumentResponse)
    
End Interface

''' <summary>
''' Property profile lookup whose reply reuses findAeSBldCByDocumentResponse, the same type returned
''' by the AeSBldC by-document contract.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findPropertyProfileDocumentByDocumentPortType")>  _
Public Interface findPropertyProfileDocumentByDocumentPortType
    
    ''' <summary>
    ''' Any change to the shared AeSBldC response type changes how this operation's reply is read,
    ''' even though its Action and request type are its own.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findPropertyProfileDocumentByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findPropertyProfileDocumentByDocument(ByVal request As findPropertyProfileDocumentByDocumentRequest) As findAeSBldCByDocumentResponse
    
    ''' <summary>
    ''' Awaitable form that also yields findAeSBldCByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findPropertyProfileDocumentByDocument", ReplyAction:="*")>  _
    Function findPropertyProfileDocumentByDocumentAsync(ByVal request As findPropertyProfileDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSBldCByDocumentResponse)
    
End Interface

''' <summary>
''' Region document lookup with its own request and response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findRegionDocumentByDocumentPortType")>  _
Public Interface findRegionDocumentByDocumentPortType
    
    ''' <summary>
    ''' Blocking region lookup; a fault detail of the exception type is raised as a typed
    ''' FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findRegionDocumentByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findRegionDocumentByDocument(ByVal request As findRegionDocumentByDocumentRequest) As findRegionDocumentByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findRegionDocumentByDocument", ReplyAction:="*")>  _
    Function findRegionDocumentByDocumentAsync(ByVal request As findRegionDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findRegionDocumentByDocumentResponse)
    
End Interface

''' <summary>
''' TimeCardDocumentDTO lookup by document, with its own response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findTimeCardDocumentDTOByDocumentPortType")>  _
Public Interface findTimeCardDocumentDTOByDocumentPortType
    
    ''' <summary>
    ''' Blocking TimeCardDocumentDTO call sent with its own Action header.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findTimeCardDocumentDTOByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findTimeCardDocumentDTOByDocument(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As findTimeCardDocumentDTOByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findTimeCardDocumentDTOByDocument", ReplyAction:="*")>  _
    Function findTimeCardDocumentDTOByDocumentAsync(ByVal request As findTimeCardDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findTimeCardDocumentDTOByDocumentResponse)
    
End Interface

''' <summary>
''' WoCostDocument lookup whose reply is findWorkOrderDocumentDTOByDocumentResponse, the type
''' returned by the WorkOrderDocumentDTO contract below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findWoCostDocumentByDocumentPortType")>  _
Public Interface findWoCostDocumentByDocumentPortType

    ''' <summary>
    ''' Its reply is parsed with the same type as the WorkOrderDocumentDTO operation's, so only the
    ''' request type and the Action set the two calls apart here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*"),
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findWoCostDocumentByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>
    Function findWoCostDocumentByDocument(ByVal request As findWoCostDocumentByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse

    ''' <summary>
    ''' The Task form also returns the shared WorkOrderDocumentDTO response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findWoCostDocumentByDocument", ReplyAction:="*")>
    Function findWoCostDocumentByDocumentAsync(ByVal request As findWoCostDocumentByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)

End Interface

''' <summary>
''' WorkOrderDocumentDTO lookup by document. The WoCostDocument contract above also returns its
''' response type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findWorkOrderDocumentDTOByDocumentPortType")>
Public Interface findWorkOrderDocumentDTOByDocumentPortType

    ''' <summary>
    ''' Uses implicit line continuation, like the report and WoCostDocument contracts. Its fault and
    ''' serializer settings match every other blocking operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*"),
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findWorkOrderDocumentDTOByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>
    Function findWorkOrderDocumentDTOByDocument(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As findWorkOrderDocumentDTOByDocumentResponse
    
    ''' <summary>
    ''' Awaiting it yields the same kind of response object the blocking call returns, with faults
    ''' surfacing at the await.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findWorkOrderDocumentDTOByDocument", ReplyAction:="*")>
    Function findWorkOrderDocumentDTOByDocumentAsync(ByVal request As findWorkOrderDocumentDTOByDocumentRequest) As System.Threading.Tasks.Task(Of findWorkOrderDocumentDTOByDocumentResponse)
    
End Interface
