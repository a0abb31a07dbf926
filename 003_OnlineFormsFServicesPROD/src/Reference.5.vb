' Declares the WCF service contracts a client uses to call a set of remote SOAP operations, one
' interface per port type, each with a blocking method and a Task-returning Async method that
' carry the same Action string. A channel or proxy built over one of these interfaces serializes
' the request type with XmlSerializer, sends it under that Action, and turns the reply into the
' declared response type. A SOAP fault whose detail matches the declared exception type reaches
' the caller as a typed FaultException. Several port types share one response type, so one handler
' shape can read replies from different operations. Option Strict On makes implicit narrowing
' conversions and late binding compile errors in this file, and Option Explicit On requires
' variables to be declared before use.
Option Strict On
Option Explicit On



''' <summary>
''' ConfigurationName is the key that a configured client endpoint's contract attribute must match
''' exactly, prefix included. Renaming the interface leaves that key alone, but editing the string
''' detaches the interface from any endpoint configured under the old value. Namespace is the XML
''' namespace the contract's names are emitted in, and it has to agree with the service's
''' description or messages will not match its operations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.insertAeSFndCPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeSFndCPortType
    
    ''' <summary>
    ''' FaultContract lets the client read a SOAP fault whose detail element is named exception in
    ''' the second namespace, surfacing it as FaultException(Of exception) rather than an untyped
    ''' FaultException. That fault namespace differs from the contract namespace, so both strings
    ''' must stay as they are. ReplyAction "*" stops WCF from requiring a specific Action header on
    ''' the reply. SupportFaults:=true makes XmlSerializer, not the data contract serializer, read
    ''' the fault detail, which keeps it consistent with how the request and response bodies are
    ''' read.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSFndC", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeSFndC(ByVal request As insertAeSFndCRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable form of the call above. It sends the same Action, and the service dispatches on
    ''' that Action, so either method reaches the same remote operation. A successful reply
    ''' completes the task with the response object, while a fault or a transport error is raised
    ''' when the task is awaited instead of at the call site.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*")>  _
    Function insertAeSFndCAsync(ByVal request As insertAeSFndCRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Follows the same pattern as the previous port type, with one operation under its own
''' ConfigurationName and the shared contract namespace. The same matching rules apply: the
''' configured endpoint contract must equal this ConfigurationName string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.insertAeSOciEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeSOciEPortType
    
    ''' <summary>
    ''' Reuses the response type that insertAeSFndC returns, so a reply from this operation is read
    ''' through the same class. Any change to that class's serialized shape affects both operations
    ''' at once.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSOciE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeSOciE(ByVal request As insertAeSOciERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async twin of insertAeSOciE. Because the Action strings are equal, the two methods can be
    ''' switched without changing which remote operation runs.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*")>  _
    Function insertAeSOciEAsync(ByVal request As insertAeSOciERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for the insertAeSUsrD operation. Its request type is specific to this port type, but
''' the reply type is shared with the other insert operations declared above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.insertAeSUsrDPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeSUsrDPortType
    
    ''' <summary>
    ''' Same fault and serializer settings as the other port types. A fault sent under a detail name
    ''' or namespace other than the declared ones arrives as an untyped FaultException instead of
    ''' FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSUsrD", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeSUsrD(ByVal request As insertAeSUsrDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task-returning variant. It completes with the same shared response type as the blocking
    ''' call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*")>  _
    Function insertAeSUsrDAsync(ByVal request As insertAeSUsrDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeUtlCommMeterInv, which uses the same contract and fault namespaces as the
''' rest of this file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.insertAeUtlCommMeterInvPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeUtlCommMeterInvPortType
    
    ''' <summary>
    ''' Returns the same shared response type as the earlier insert operations. Code that inspects
    ''' the result cannot tell from the type alone which operation produced it, so callers that need
    ''' to know must track that themselves.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeUtlCommMeterInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeUtlCommMeterInv(ByVal request As insertAeUtlCommMeterInvRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Asynchronous form that uses the same Action string and request type as the blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*")>  _
    Function insertAeUtlCommMeterInvAsync(ByVal request As insertAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertAeXSubE. The ConfigurationName follows the file's convention of prefix, dot,
''' then interface name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.insertAeXSubEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertAeXSubEPortType
    
    ''' <summary>
    ''' The request travels as an insertAeXSubERequest, serialized by XmlSerializer because of
    ''' XmlSerializerFormat. The reply deserializes into the shared response type.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeXSubE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertAeXSubE(ByVal request As insertAeXSubERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable version. Its exceptions are rethrown when the returned Task is awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*")>  _
    Function insertAeXSubEAsync(ByVal request As insertAeXSubERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertPMMeterReading. Its structure is identical to the other insert port types, so
''' a change here follows the same rules as theirs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.insertPMMeterReadingPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertPMMeterReadingPortType
    
    ''' <summary>
    ''' Also returns the shared response type, which this operation has in common with
    ''' insertUMMeterReading below and the other insert operations.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertPMMeterReading", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertPMMeterReading(ByVal request As insertPMMeterReadingRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of insertPMMeterReading, bound to the same Action.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*")>  _
    Function insertPMMeterReadingAsync(ByVal request As insertPMMeterReadingRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for insertUMMeterReading. It has its own request class but shares the ConfigurationName
''' prefix and contract namespace with the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.insertUMMeterReadingPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface insertUMMeterReadingPortType
    
    ''' <summary>
    ''' Fault handling matches the rest of the file: a declared fault surfaces as FaultException(Of
    ''' exception), which carries the deserialized exception detail.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertUMMeterReading", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function insertUMMeterReading(ByVal request As insertUMMeterReadingRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable counterpart of insertUMMeterReading.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*")>  _
    Function insertUMMeterReadingAsync(ByVal request As insertUMMeterReadingRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for isPhaseOpen. Its reply type is the same one the insert operations use, not a type
''' of its own, so its result is read through that shared class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.isPhaseOpenPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface isPhaseOpenPortType
    
    ''' <summary>
    ''' The result arrives as updateAePPhsPredResponse. Eleven operations in this file return that
    ''' type, so it is the most widely shared response class here.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="isPhaseOpen", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function isPhaseOpen(ByVal request As isPhaseOpenRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async form that completes with the same shared response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*")>  _
    Function isPhaseOpenAsync(ByVal request As isPhaseOpenRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for msProjectExport, one of the few non-template operations here with a response class
''' of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.msProjectExportPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface msProjectExportPortType
    
    ''' <summary>
    ''' Unlike its import counterpart, this operation replies with msProjectExportResponse. Changing
    ''' that class affects only this port type.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="msProjectExport", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function msProjectExport(ByVal request As msProjectExportRequest) As msProjectExportResponse
    
    ''' <summary>
    ''' Task-returning version that carries the same Action and yields msProjectExportResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*")>  _
    Function msProjectExportAsync(ByVal request As msProjectExportRequest) As System.Threading.Tasks.Task(Of msProjectExportResponse)
End Interface

''' <summary>
''' Contract for msProjectImport, declared under its own ConfigurationName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.msProjectImportPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface msProjectImportPortType
    
    ''' <summary>
    ''' Returns the shared updateAePPhsPredResponse rather than a type paired with
    ''' msProjectExportResponse. The two directions therefore have unrelated reply shapes.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="msProjectImport", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function msProjectImport(ByVal request As msProjectImportRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaitable form of msProjectImport.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*")>  _
    Function msProjectImportAsync(ByVal request As msProjectImportRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for saveAdjustment, with the same attribute layout as the other port types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.saveAdjustmentPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface saveAdjustmentPortType
    
    ''' <summary>
    ''' Replies through the shared response type, as saveReverse below also does.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="saveAdjustment", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function saveAdjustment(ByVal request As saveAdjustmentRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Async variant of saveAdjustment with the same request and response types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*")>  _
    Function saveAdjustmentAsync(ByVal request As saveAdjustmentRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Contract for saveReverse, bound through its own ConfigurationName key.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.saveReversePortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface saveReversePortType
    
    ''' <summary>
    ''' Carries a saveReverseRequest and returns the shared response type. Faults follow the
    ''' file-wide exception detail contract.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="saveReverse", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function saveReverse(ByVal request As saveReverseRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Task form of saveReverse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*")>  _
    Function saveReverseAsync(ByVal request As saveReverseRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' First of the template port types, each with one request and response pair under the same
''' namespaces as the operations above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeAAssetEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeAAssetEPortType
    
    ''' <summary>
    ''' This template operation has its own response class, templateAeAAssetEResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeAAssetE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeAAssetE(ByVal request As templateAeAAssetERequest) As templateAeAAssetEResponse
    
    ''' <summary>
    ''' Awaitable counterpart that completes with templateAeAAssetEResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*")>  _
    Function templateAeAAssetEAsync(ByVal request As templateAeAAssetERequest) As System.Threading.Tasks.Task(Of templateAeAAssetEResponse)
End Interface

''' <summary>
''' Contract for templateAeAstLeaseInv. Its reply reuses a find-by-key response type instead of a
''' template-specific one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeAstLeaseInvPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeAstLeaseInvPortType
    
    ''' <summary>
    ''' Returns findAeAstLeaseInvByKeyResponse, so its reply has the same shape as a lookup by key
    ''' of that kind. Seven template operations in this file use this find-by-key pattern.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeAstLeaseInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeAstLeaseInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeAstLeaseInv(ByVal request As templateAeAstLeaseInvRequest) As findAeAstLeaseInvByKeyResponse
    
    ''' <summary>
    ''' Asynchronous form returning the same find-by-key response type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeAstLeaseInv", ReplyAction:="*")>  _
    Function templateAeAstLeaseInvAsync(ByVal request As templateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of findAeAstLeaseInvByKeyResponse)
End Interface

''' <summary>
''' Contract for templateAeCApiConE, another template port type whose reply reuses a find-by-key
''' class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeCApiConEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeCApiConEPortType
    
    ''' <summary>
    ''' Returns findAeCApiConEByKeyResponse, while the neighbouring templateAeCApiE and
    ''' templateAeCApiPrjE return their own template response types.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeCApiConE(ByVal request As templateAeCApiConERequest) As findAeCApiConEByKeyResponse
    
    ''' <summary>
    ''' Task-returning version of templateAeCApiConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*")>  _
    Function templateAeCApiConEAsync(ByVal request As templateAeCApiConERequest) As System.Threading.Tasks.Task(Of findAeCApiConEByKeyResponse)
End Interface

''' <summary>
''' Contract for templateAeCApiE, with its reply in a dedicated templateAeCApiEResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeCApiEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeCApiEPortType
    
    ''' <summary>
    ''' Same fault contract and XmlSerializer settings as every operation in this file.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeCApiE(ByVal request As templateAeCApiERequest) As templateAeCApiEResponse
    
    ''' <summary>
    ''' Awaitable form of templateAeCApiE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*")>  _
    Function templateAeCApiEAsync(ByVal request As templateAeCApiERequest) As System.Threading.Tasks.Task(Of templateAeCApiEResponse)
End Interface

''' <summary>
''' Contract for templateAeCApiPrjE, with a dedicated request and response pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeCApiPrjEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeCApiPrjEPortType
    
    ''' <summary>
    ''' Replies with templateAeCApiPrjEResponse. That class is used by no other operation here.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeCApiPrjE(ByVal request As templateAeCApiPrjERequest) As templateAeCApiPrjEResponse
    
    ''' <summary>
    ''' Async counterpart of templateAeCApiPrjE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*")>  _
    Function templateAeCApiPrjEAsync(ByVal request As templateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of templateAeCApiPrjEResponse)
End Interface

''' <summary>
''' Contract for templateAeCPrjConE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeCPrjConEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeCPrjConEPortType
    
    ''' <summary>
    ''' Has its own response type, unlike templateAeCApiConE, which returns a find-by-key type.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCPrjConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeCPrjConE(ByVal request As templateAeCPrjConERequest) As templateAeCPrjConEResponse
    
    ''' <summary>
    ''' Task form of templateAeCPrjConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*")>  _
    Function templateAeCPrjConEAsync(ByVal request As templateAeCPrjConERequest) As System.Threading.Tasks.Task(Of templateAeCPrjConEResponse)
End Interface

''' <summary>
''' Contract for templateAeCpConsultInv.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeCpConsultInvPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeCpConsultInvPortType
    
    ''' <summary>
    ''' Returns templateAeCpConsultInvResponse. Its fault surfaces as FaultException(Of exception)
    ''' as with the others.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpConsultInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeCpConsultInv(ByVal request As templateAeCpConsultInvRequest) As templateAeCpConsultInvResponse
    
    ''' <summary>
    ''' Awaitable variant of templateAeCpConsultInv.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*")>  _
    Function templateAeCpConsultInvAsync(ByVal request As templateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of templateAeCpConsultInvResponse)
End Interface

''' <summary>
''' Contract for templateAeCpExtE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeCpExtEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeCpExtEPortType
    
    ''' <summary>
    ''' Has a dedicated response class, templateAeCpExtEResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeCpExtE(ByVal request As templateAeCpExtERequest) As templateAeCpExtEResponse
    
    ''' <summary>
    ''' Async form of templateAeCpExtE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*")>  _
    Function templateAeCpExtEAsync(ByVal request As templateAeCpExtERequest) As System.Threading.Tasks.Task(Of templateAeCpExtEResponse)
End Interface

''' <summary>
''' Contract for templateAeCpPayApp.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeCpPayAppPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeCpPayAppPortType
    
    ''' <summary>
    ''' Returns templateAeCpPayAppResponse under the Action templateAeCpPayApp.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpPayApp", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeCpPayApp(ByVal request As templateAeCpPayAppRequest) As templateAeCpPayAppResponse
    
    ''' <summary>
    ''' Task-returning counterpart of templateAeCpPayApp.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*")>  _
    Function templateAeCpPayAppAsync(ByVal request As templateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of templateAeCpPayAppResponse)
End Interface

''' <summary>
''' Contract for templateAeIAqrR, whose reply reuses a find-by-key type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeIAqrRPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeIAqrRPortType
    
    ''' <summary>
    ''' Returns findAeIAqrRByKeyResponse instead of a template-specific class.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIAqrR", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeIAqrR(ByVal request As templateAeIAqrRRequest) As findAeIAqrRByKeyResponse
    
    ''' <summary>
    ''' Awaitable form that yields findAeIAqrRByKeyResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*")>  _
    Function templateAeIAqrRAsync(ByVal request As templateAeIAqrRRequest) As System.Threading.Tasks.Task(Of findAeIAqrRByKeyResponse)
End Interface

''' <summary>
''' Contract for templateAeIDisbE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeIDisbEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeIDisbEPortType
    
    ''' <summary>
    ''' Replies with its own templateAeIDisbEResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIDisbE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeIDisbE(ByVal request As templateAeIDisbERequest) As templateAeIDisbEResponse
    
    ''' <summary>
    ''' Async variant of templateAeIDisbE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*")>  _
    Function templateAeIDisbEAsync(ByVal request As templateAeIDisbERequest) As System.Threading.Tasks.Task(Of templateAeIDisbEResponse)
End Interface

''' <summary>
''' Contract for templateAeIExtE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeIExtEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeIExtEPortType
    
    ''' <summary>
    ''' Returns templateAeIExtEResponse, a class separate from templateAeCpExtEResponse even though
    ''' the two operation names are similar.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeIExtE(ByVal request As templateAeIExtERequest) As templateAeIExtEResponse
    
    ''' <summary>
    ''' Task form of templateAeIExtE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*")>  _
    Function templateAeIExtEAsync(ByVal request As templateAeIExtERequest) As System.Threading.Tasks.Task(Of templateAeIExtEResponse)
End Interface

''' <summary>
''' Contract for templateAeIPoeE, another template whose reply uses a find-by-key type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeIPoeEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeIPoeEPortType
    
    ''' <summary>
    ''' Returns findAeIPoeEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIPoeE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeIPoeE(ByVal request As templateAeIPoeERequest) As findAeIPoeEByKeyResponse
    
    ''' <summary>
    ''' Awaitable counterpart of templateAeIPoeE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*")>  _
    Function templateAeIPoeEAsync(ByVal request As templateAeIPoeERequest) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse)
End Interface

''' <summary>
''' Contract for templateAeIRecE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeIRecEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeIRecEPortType
    
    ''' <summary>
    ''' Has a dedicated response type, templateAeIRecEResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIRecE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeIRecE(ByVal request As templateAeIRecERequest) As templateAeIRecEResponse
    
    ''' <summary>
    ''' Async form of templateAeIRecE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*")>  _
    Function templateAeIRecEAsync(ByVal request As templateAeIRecERequest) As System.Threading.Tasks.Task(Of templateAeIRecEResponse)
End Interface

''' <summary>
''' Contract for templateAeIReleaseE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeIReleaseEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeIReleaseEPortType
    
    ''' <summary>
    ''' Returns templateAeIReleaseEResponse under its own Action.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIReleaseE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeIReleaseE(ByVal request As templateAeIReleaseERequest) As templateAeIReleaseEResponse
    
    ''' <summary>
    ''' Task-returning version of templateAeIReleaseE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*")>  _
    Function templateAeIReleaseEAsync(ByVal request As templateAeIReleaseERequest) As System.Threading.Tasks.Task(Of templateAeIReleaseEResponse)
End Interface

''' <summary>
''' Contract for templateAeJPrjE, whose reply reuses a find-by-key class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeJPrjEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeJPrjEPortType
    
    ''' <summary>
    ''' Returns findAeJPrjEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeJPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeJPrjE(ByVal request As templateAeJPrjERequest) As findAeJPrjEByKeyResponse
    
    ''' <summary>
    ''' Awaitable form of templateAeJPrjE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*")>  _
    Function templateAeJPrjEAsync(ByVal request As templateAeJPrjERequest) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse)
End Interface

''' <summary>
''' Contract for templateAeKacRequestE. Its request class name ends in ERequest because the
''' operation name already ends in RequestE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeKacRequestEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeKacRequestEPortType
    
    ''' <summary>
    ''' Replies with templateAeKacRequestEResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeKacRequestE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeKacRequestE(ByVal request As templateAeKacRequestERequest) As templateAeKacRequestEResponse
    
    ''' <summary>
    ''' Async counterpart of templateAeKacRequestE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*")>  _
    Function templateAeKacRequestEAsync(ByVal request As templateAeKacRequestERequest) As System.Threading.Tasks.Task(Of templateAeKacRequestEResponse)
End Interface

''' <summary>
''' Contract for templateAeMoE, with a find-by-key reply type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAeMoEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAeMoEPortType
    
    ''' <summary>
    ''' Returns findAeMoEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeMoE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAeMoE(ByVal request As templateAeMoERequest) As findAeMoEByKeyResponse
    
    ''' <summary>
    ''' Task form of templateAeMoE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*")>  _
    Function templateAeMoEAsync(ByVal request As templateAeMoERequest) As System.Threading.Tasks.Task(Of findAeMoEByKeyResponse)
End Interface

''' <summary>
''' Last port type in the file. It is a template operation whose reply reuses a find-by-key type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.ServiceModel.ServiceContractAttribute(ConfigurationName:="FServicesPROD.templateAePProEPortType", [Namespace]:="http://maximus.com/assetworks/fmax-wsdl")>  _
Public Interface templateAePProEPortType
    
    ''' <summary>
    ''' Returns findAePProEByKeyResponse. A fault detail that does not match exception in the fault
    ''' namespace surfaces as an untyped FaultException.
    ''' </summary>
    <System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAePProE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function templateAePProE(ByVal request As templateAePProERequest) As findAePProEByKeyResponse
    
    ''' <summary>
    ''' Awaitable version that completes with findAePProEByKeyResponse or rethrows the fault when
    ''' awaited.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*")>  _
    Function templateAePProEAsync(ByVal request As templateAePProERequest) As System.Threading.Tasks.Task(Of findAePProEByKeyResponse)
End Interface
