
''' <summary>
''' The client endpoint in the configuration file finds this contract by its ConfigurationName,
''' including the QUADALIN prefix. Renaming the interface or its namespace leaves the lookup
''' working only while this string is unchanged. Editing the string needs the same edit in the
''' endpoint's contract attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSCtrEPortType")>  _
Public Interface insertAeSCtrEPortType
    
    ''' <summary>
    ''' SupportFaults:=True makes fault details use XmlSerializer, the same serializer as the
    ''' messages. Without it, the detail is read with the data contract serializer, and a caller
    ''' catching FaultException(Of exception) may not get the typed detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSCtrE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function insertAeSCtrE(ByVal request As insertAeSCtrERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This Task-returning method has the same Action as insertAeSCtrE. WCF strips the Async
    ''' suffix and pairs the two as one operation. If the Action strings stop matching, the pair
    ''' fails contract validation when the channel is built, so change both together. Every
    ''' Async method below relies on the same pairing.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSCtrE", ReplyAction:="*")>  _
    Function insertAeSCtrEAsync(ByVal request As insertAeSCtrERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Each port type is its own contract with its own configuration name. Each one needs a
''' matching endpoint entry before a client for it can be created.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSFndApiPortType")>  _
Public Interface insertAeSFndApiPortType
    
    ''' <summary>
    ''' The fault detail must be an element named exception in the fmax-web-services namespace,
    ''' which differs from the contract's fmax-wsdl namespace. If either side changes that name or
    ''' namespace, callers get an untyped FaultException instead of FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSFndApi", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function insertAeSFndApi(ByVal request As insertAeSFndApiRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This carries only the Action and ReplyAction. The fault contract and the XmlSerializer
    ''' format are declared on insertAeSFndApi, so edits to either belong on that member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndApi", ReplyAction:="*")>  _
    Function insertAeSFndApiAsync(ByVal request As insertAeSFndApiRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the contract for insertAeSFndC. Its configuration name, QUADALIN.insertAeSFndCPortType,
''' must appear in an endpoint's contract attribute before a client can be built from configuration.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSFndCPortType")>  _
Public Interface insertAeSFndCPortType
    
    ''' <summary>
    ''' With ReplyAction "*" the reply's action header is not checked. A reply carrying any action
    ''' is still read into updateAePPhsPredResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSFndC", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function insertAeSFndC(ByVal request As insertAeSFndCRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' Awaiting this task gives the same updateAePPhsPredResponse that the blocking call returns.
    ''' The request goes out with the same Action, insertAeSFndC.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*")>  _
    Function insertAeSFndCAsync(ByVal request As insertAeSFndCRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the contract for insertAeSOciE, configured separately under
''' QUADALIN.insertAeSOciEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSOciEPortType")>  _
Public Interface insertAeSOciEPortType
    
    ''' <summary>
    ''' The reply type updateAePPhsPredResponse is shared by every insert operation here. Changing
    ''' that type changes what each of them deserializes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSOciE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function insertAeSOciE(ByVal request As insertAeSOciERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' The request parameter must stay the same type as on insertAeSOciE. Otherwise WCF cannot
    ''' treat the two methods as one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*")>  _
    Function insertAeSOciEAsync(ByVal request As insertAeSOciERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the contract for insertAeSUsrD. Renaming its ConfigurationName leaves any endpoint entry
''' that names the old string unmatched.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeSUsrDPortType")>  _
Public Interface insertAeSUsrDPortType
    
    ''' <summary>
    ''' The fault Action equals the operation Action, insertAeSUsrD. A fault reply with that detail
    ''' is read by XmlSerializer into the exception type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeSUsrD", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function insertAeSUsrD(ByVal request As insertAeSUsrDRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the task form of insertAeSUsrD. Its result must stay Task of the synchronous return
    ''' type, or the pairing with the blocking method fails.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*")>  _
    Function insertAeSUsrDAsync(ByVal request As insertAeSUsrDRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the contract for insertAeUtlCommMeterInv. Like the other insert contracts, it declares
''' one operation in a blocking form and a task form.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeUtlCommMeterInvPortType")>  _
Public Interface insertAeUtlCommMeterInvPortType
    
    ''' <summary>
    ''' This sends insertAeUtlCommMeterInvRequest with Action insertAeUtlCommMeterInv. It reads the
    ''' reply as updateAePPhsPredResponse whatever action the reply carries.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeUtlCommMeterInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function insertAeUtlCommMeterInv(ByVal request As insertAeUtlCommMeterInvRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This shares the Action string insertAeUtlCommMeterInv with the blocking method, so both send
    ''' the same message on the wire.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*")>  _
    Function insertAeUtlCommMeterInvAsync(ByVal request As insertAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the contract for insertAeXSubE, under its own configuration name
''' QUADALIN.insertAeXSubEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertAeXSubEPortType")>  _
Public Interface insertAeXSubEPortType
    
    ''' <summary>
    ''' This blocks the calling thread until a reply or a fault arrives. A declared fault surfaces
    ''' as FaultException(Of exception) rather than as a returned response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertAeXSubE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function insertAeXSubE(ByVal request As insertAeXSubERequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the non-blocking form of insertAeXSubE. When the server returns a fault, the task
    ''' completes faulted instead of yielding a response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*")>  _
    Function insertAeXSubEAsync(ByVal request As insertAeXSubERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the contract for insertPMMeterReading. It and insertUMMeterReading are separate
''' contracts, each needing its own endpoint entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertPMMeterReadingPortType")>  _
Public Interface insertPMMeterReadingPortType
    
    ''' <summary>
    ''' The reply type is named for a different operation. When tracing what this call returns, look
    ''' at updateAePPhsPredResponse rather than for a type named after insertPMMeterReading.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertPMMeterReading", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function insertPMMeterReading(ByVal request As insertPMMeterReadingRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the task form of insertPMMeterReading. It keeps the same Action and request type so
    ''' the two stay one operation.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*")>  _
    Function insertPMMeterReadingAsync(ByVal request As insertPMMeterReadingRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the contract for insertUMMeterReading, configured under
''' QUADALIN.insertUMMeterReadingPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.insertUMMeterReadingPortType")>  _
Public Interface insertUMMeterReadingPortType
    
    ''' <summary>
    ''' The server's detail element must use the fmax-web-services namespace for this typed fault to
    ''' be recognised. Any other namespace arrives as a plain FaultException.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="insertUMMeterReading", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function insertUMMeterReading(ByVal request As insertUMMeterReadingRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the task form of insertUMMeterReading. Either form reaches the same server
    ''' operation, because both send Action insertUMMeterReading.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*")>  _
    Function insertUMMeterReadingAsync(ByVal request As insertUMMeterReadingRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the contract for isPhaseOpen. Its reply is read into the same updateAePPhsPredResponse
''' type that the insert and save operations use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.isPhaseOpenPortType")>  _
Public Interface isPhaseOpenPortType
    
    ''' <summary>
    ''' The ConfigurationName isPhaseOpenPortType still needs its own endpoint entry, even
    ''' though its reply type is shared.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="isPhaseOpen", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function isPhaseOpen(ByVal request As isPhaseOpenRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the task form of isPhaseOpen. The fault contract and serializer format are declared
    ''' only on the blocking member above.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*")>  _
    Function isPhaseOpenAsync(ByVal request As isPhaseOpenRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Export and import are separate contracts, so one can be configured and called without the
''' other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.msProjectExportPortType")>  _
Public Interface msProjectExportPortType
    
    ''' <summary>
    ''' The reply here is its own type, msProjectExportResponse. The matching import operation
    ''' returns the shared updateAePPhsPredResponse instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="msProjectExport", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function msProjectExport(ByVal request As msProjectExportRequest) As msProjectExportResponse
    
    ''' <summary>
    ''' The task's type argument must stay msProjectExportResponse to match the blocking method's
    ''' return type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*")>  _
    Function msProjectExportAsync(ByVal request As msProjectExportRequest) As System.Threading.Tasks.Task(Of msProjectExportResponse)
End Interface

''' <summary>
''' This is the contract for msProjectImport, configured under QUADALIN.msProjectImportPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.msProjectImportPortType")>  _
Public Interface msProjectImportPortType
    
    ''' <summary>
    ''' Unlike msProjectExport, the reply is the shared updateAePPhsPredResponse, so import and
    ''' export results arrive as different types.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="msProjectImport", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function msProjectImport(ByVal request As msProjectImportRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the task form of msProjectImport. Its Action and request type mirror the blocking
    ''' member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*")>  _
    Function msProjectImportAsync(ByVal request As msProjectImportRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' Adjustment and reversal are separate port types with separate configuration names. Each
''' needs its own endpoint entry even when both point at the same address.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.saveAdjustmentPortType")>  _
Public Interface saveAdjustmentPortType
    
    ''' <summary>
    ''' This sends saveAdjustmentRequest and receives the shared updateAePPhsPredResponse. A
    ''' declared fault arrives as the exception detail type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="saveAdjustment", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function saveAdjustment(ByVal request As saveAdjustmentRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the task form of saveAdjustment. It must keep the Action saveAdjustment to stay
    ''' paired with the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*")>  _
    Function saveAdjustmentAsync(ByVal request As saveAdjustmentRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' This is the contract for saveReverse, with its own configuration name
''' QUADALIN.saveReversePortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.saveReversePortType")>  _
Public Interface saveReversePortType
    
    ''' <summary>
    ''' The fault and serializer settings are the same as saveAdjustment. The two operations differ
    ''' only in Action, request type and contract.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="saveReverse", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function saveReverse(ByVal request As saveReverseRequest) As updateAePPhsPredResponse
    
    ''' <summary>
    ''' This is the task form of saveReverse. It returns Task of updateAePPhsPredResponse to match
    ''' the blocking form.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*")>  _
    Function saveReverseAsync(ByVal request As saveReverseRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
End Interface

''' <summary>
''' The Action of every template operation is its bare operation name with no namespace. Any
''' rename must keep the Action, the method name and the Async method name aligned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeAAssetEPortType")>  _
Public Interface templateAeAAssetEPortType
    
    ''' <summary>
    ''' The reply type templateAeAAssetEResponse belongs to this template operation alone, unlike
    ''' the template operations that return a find-by-key type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeAAssetE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeAAssetE(ByVal request As templateAeAAssetERequest) As templateAeAAssetEResponse
    
    ''' <summary>
    ''' This task form returns templateAeAAssetEResponse. The shared Action templateAeAAssetE pairs
    ''' it with the blocking member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*")>  _
    Function templateAeAAssetEAsync(ByVal request As templateAeAAssetERequest) As System.Threading.Tasks.Task(Of templateAeAAssetEResponse)
End Interface

''' <summary>
''' This is the contract for templateAeCApiConE, configured under
''' QUADALIN.templateAeCApiConEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCApiConEPortType")>  _
Public Interface templateAeCApiConEPortType
    
    ''' <summary>
    ''' The reply type is named for a find-by-key operation rather than this template. A change to
    ''' findAeCApiConEByKeyResponse also changes what this call deserializes.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeCApiConE(ByVal request As templateAeCApiConERequest) As findAeCApiConEByKeyResponse
    
    ''' <summary>
    ''' The task's type argument must stay findAeCApiConEByKeyResponse to match the blocking return
    ''' type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*")>  _
    Function templateAeCApiConEAsync(ByVal request As templateAeCApiConERequest) As System.Threading.Tasks.Task(Of findAeCApiConEByKeyResponse)
End Interface

''' <summary>
''' This is the contract for templateAeCApiE. It is distinct from the templateAeCApiConE and
''' templateAeCApiPrjE contracts despite the similar names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCApiEPortType")>  _
Public Interface templateAeCApiEPortType
    
    ''' <summary>
    ''' The reply is templateAeCApiEResponse, whereas templateAeCApiConE returns a find-by-key type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeCApiE(ByVal request As templateAeCApiERequest) As templateAeCApiEResponse
    
    ''' <summary>
    ''' This is the task form of templateAeCApiE, sharing its Action and request type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*")>  _
    Function templateAeCApiEAsync(ByVal request As templateAeCApiERequest) As System.Threading.Tasks.Task(Of templateAeCApiEResponse)
End Interface

''' <summary>
''' This is the contract for templateAeCApiPrjE, under its own configuration name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCApiPrjEPortType")>  _
Public Interface templateAeCApiPrjEPortType
    
    ''' <summary>
    ''' This sends templateAeCApiPrjERequest with the bare Action templateAeCApiPrjE and reads
    ''' templateAeCApiPrjEResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCApiPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeCApiPrjE(ByVal request As templateAeCApiPrjERequest) As templateAeCApiPrjEResponse
    
    ''' <summary>
    ''' This is the task form of templateAeCApiPrjE. A server fault completes the task faulted.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*")>  _
    Function templateAeCApiPrjEAsync(ByVal request As templateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of templateAeCApiPrjEResponse)
End Interface

''' <summary>
''' This is the contract for templateAeCPrjConE. It is separate from templateAeCApiConE, although
''' the names differ by only a few letters.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCPrjConEPortType")>  _
Public Interface templateAeCPrjConEPortType
    
    ''' <summary>
    ''' The reply is templateAeCPrjConEResponse. The fault detail is still the exception type shared
    ''' by every operation here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCPrjConE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeCPrjConE(ByVal request As templateAeCPrjConERequest) As templateAeCPrjConEResponse
    
    ''' <summary>
    ''' This is the task form of templateAeCPrjConE, paired through the Action templateAeCPrjConE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*")>  _
    Function templateAeCPrjConEAsync(ByVal request As templateAeCPrjConERequest) As System.Threading.Tasks.Task(Of templateAeCPrjConEResponse)
End Interface

''' <summary>
''' This is the contract for templateAeCpConsultInv. Its names use a lower-case p in Cp, and the
''' Action strings must keep that exact spelling.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCpConsultInvPortType")>  _
Public Interface templateAeCpConsultInvPortType
    
    ''' <summary>
    ''' This sends templateAeCpConsultInvRequest and reads templateAeCpConsultInvResponse. With
    ''' ReplyAction "*" the reply's action header is left unchecked.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpConsultInv", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeCpConsultInv(ByVal request As templateAeCpConsultInvRequest) As templateAeCpConsultInvResponse
    
    ''' <summary>
    ''' This is the task form of templateAeCpConsultInv, sending the same message as the blocking
    ''' call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*")>  _
    Function templateAeCpConsultInvAsync(ByVal request As templateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of templateAeCpConsultInvResponse)
End Interface

''' <summary>
''' This is the contract for templateAeCpExtE. It differs from templateAeIExtE, which has its own
''' request and response types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCpExtEPortType")>  _
Public Interface templateAeCpExtEPortType
    
    ''' <summary>
    ''' The reply is templateAeCpExtEResponse. A fault sent with Action templateAeCpExtE maps to the
    ''' exception detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeCpExtE(ByVal request As templateAeCpExtERequest) As templateAeCpExtEResponse
    
    ''' <summary>
    ''' This is the task form of templateAeCpExtE. It returns Task of templateAeCpExtEResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*")>  _
    Function templateAeCpExtEAsync(ByVal request As templateAeCpExtERequest) As System.Threading.Tasks.Task(Of templateAeCpExtEResponse)
End Interface

''' <summary>
''' This is the contract for templateAeCpPayApp, configured under
''' QUADALIN.templateAeCpPayAppPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeCpPayAppPortType")>  _
Public Interface templateAeCpPayAppPortType
    
    ''' <summary>
    ''' This returns templateAeCpPayAppResponse. When the server reports the declared fault, it
    ''' throws FaultException(Of exception) instead.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeCpPayApp", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeCpPayApp(ByVal request As templateAeCpPayAppRequest) As templateAeCpPayAppResponse
    
    ''' <summary>
    ''' This is the task form of templateAeCpPayApp. It does not hold the calling thread while the
    ''' reply is pending.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*")>  _
    Function templateAeCpPayAppAsync(ByVal request As templateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of templateAeCpPayAppResponse)
End Interface

''' <summary>
''' This is the contract for templateAeIAqrR, under its own configuration name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIAqrRPortType")>  _
Public Interface templateAeIAqrRPortType
    
    ''' <summary>
    ''' The reply type templateAeIAqrRResponse is specific to this operation. Its serializer and
    ''' fault settings match each other synchronous operation here.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIAqrR", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeIAqrR(ByVal request As templateAeIAqrRRequest) As templateAeIAqrRResponse
    
    ''' <summary>
    ''' This is the task form of templateAeIAqrR, paired by the shared Action string.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*")>  _
    Function templateAeIAqrRAsync(ByVal request As templateAeIAqrRRequest) As System.Threading.Tasks.Task(Of templateAeIAqrRResponse)
End Interface

''' <summary>
''' This is the contract for templateAeIDisbE, configured under QUADALIN.templateAeIDisbEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIDisbEPortType")>  _
Public Interface templateAeIDisbEPortType
    
    ''' <summary>
    ''' This sends templateAeIDisbERequest and returns templateAeIDisbEResponse, read by
    ''' XmlSerializer.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIDisbE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeIDisbE(ByVal request As templateAeIDisbERequest) As templateAeIDisbEResponse
    
    ''' <summary>
    ''' This is the task form of templateAeIDisbE. Its request and result types must mirror the
    ''' blocking member.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*")>  _
    Function templateAeIDisbEAsync(ByVal request As templateAeIDisbERequest) As System.Threading.Tasks.Task(Of templateAeIDisbEResponse)
End Interface

''' <summary>
''' This is the contract for templateAeIExtE. It is not the same contract as templateAeCpExtE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIExtEPortType")>  _
Public Interface templateAeIExtEPortType
    
    ''' <summary>
    ''' The reply is templateAeIExtEResponse. Faults with Action templateAeIExtE map to the
    ''' exception detail type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIExtE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeIExtE(ByVal request As templateAeIExtERequest) As templateAeIExtEResponse
    
    ''' <summary>
    ''' This is the task form of templateAeIExtE, returning Task of templateAeIExtEResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*")>  _
    Function templateAeIExtEAsync(ByVal request As templateAeIExtERequest) As System.Threading.Tasks.Task(Of templateAeIExtEResponse)
End Interface

''' <summary>
''' This is the contract for templateAeIPoeE, configured under QUADALIN.templateAeIPoeEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIPoeEPortType")>  _
Public Interface templateAeIPoeEPortType
    
    ''' <summary>
    ''' The reply type is named for a find-by-key operation. Any edit to findAeIPoeEByKeyResponse
    ''' also alters this template call's result.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIPoeE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeIPoeE(ByVal request As templateAeIPoeERequest) As findAeIPoeEByKeyResponse
    
    ''' <summary>
    ''' This is the task form of templateAeIPoeE. Its type argument must stay
    ''' findAeIPoeEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*")>  _
    Function templateAeIPoeEAsync(ByVal request As templateAeIPoeERequest) As System.Threading.Tasks.Task(Of findAeIPoeEByKeyResponse)
End Interface

''' <summary>
''' This is the contract for templateAeIRecE, under its own configuration name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIRecEPortType")>  _
Public Interface templateAeIRecEPortType
    
    ''' <summary>
    ''' This reads the reply into findAeIRecEByKeyResponse, a type named after a find-by-key
    ''' operation, so changes there reach this call too.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIRecE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeIRecE(ByVal request As templateAeIRecERequest) As findAeIRecEByKeyResponse
    
    ''' <summary>
    ''' This is the task form of templateAeIRecE, sharing its Action and request type.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*")>  _
    Function templateAeIRecEAsync(ByVal request As templateAeIRecERequest) As System.Threading.Tasks.Task(Of findAeIRecEByKeyResponse)
End Interface

''' <summary>
''' This is the contract for templateAeIReleaseE, configured under
''' QUADALIN.templateAeIReleaseEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeIReleaseEPortType")>  _
Public Interface templateAeIReleaseEPortType
    
    ''' <summary>
    ''' This sends templateAeIReleaseERequest and returns templateAeIReleaseEResponse, or throws the
    ''' typed fault.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeIReleaseE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeIReleaseE(ByVal request As templateAeIReleaseERequest) As templateAeIReleaseEResponse
    
    ''' <summary>
    ''' This is the task form of templateAeIReleaseE. A fault completes the task faulted rather than
    ''' returning a response.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*")>  _
    Function templateAeIReleaseEAsync(ByVal request As templateAeIReleaseERequest) As System.Threading.Tasks.Task(Of templateAeIReleaseEResponse)
End Interface

''' <summary>
''' This is the contract for templateAeJPrjE, under its own configuration name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeJPrjEPortType")>  _
Public Interface templateAeJPrjEPortType
    
    ''' <summary>
    ''' The reply type findAeJPrjEByKeyResponse carries a find-by-key name. Changing it changes what
    ''' this template operation returns.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeJPrjE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeJPrjE(ByVal request As templateAeJPrjERequest) As findAeJPrjEByKeyResponse
    
    ''' <summary>
    ''' This is the task form of templateAeJPrjE, returning Task of findAeJPrjEByKeyResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*")>  _
    Function templateAeJPrjEAsync(ByVal request As templateAeJPrjERequest) As System.Threading.Tasks.Task(Of findAeJPrjEByKeyResponse)
End Interface

''' <summary>
''' This is the contract for templateAeKacRequestE. Its request type is named
''' templateAeKacRequestERequest, with Request appearing twice.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeKacRequestEPortType")>  _
Public Interface templateAeKacRequestEPortType
    
    ''' <summary>
    ''' This returns templateAeKacRequestEResponse. The Action is the bare name
    ''' templateAeKacRequestE.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeKacRequestE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeKacRequestE(ByVal request As templateAeKacRequestERequest) As templateAeKacRequestEResponse
    
    ''' <summary>
    ''' This is the task form of templateAeKacRequestE. Its Action must match the blocking member's
    ''' exactly.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*")>  _
    Function templateAeKacRequestEAsync(ByVal request As templateAeKacRequestERequest) As System.Threading.Tasks.Task(Of templateAeKacRequestEResponse)
End Interface

''' <summary>
''' This is the contract for templateAeMoE, configured under QUADALIN.templateAeMoEPortType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.templateAeMoEPortType")>  _
Public Interface templateAeMoEPortType
    
    ''' <summary>
    ''' The reply is read into findAeMoEByKeyResponse, named for a find-by-key operation, so changes
    ''' to that type affect this call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="templateAeMoE", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=True)>  _
    Function templateAeMoE(ByVal request As templateAeMoERequest) As findAeMoEByKeyResponse
    
    ''' <summary>
    ''' This is the task form of templateAeMoE. Its result stays Task of findAeMoEByKeyResponse to
    ''' pair with the blocking method.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*")>  _
    Function templateAeMoEAsync(ByVal request As templateAeMoERequest) As System.Threading.Tasks.Task(Of findAeMoEByKeyResponse)
End Interface
