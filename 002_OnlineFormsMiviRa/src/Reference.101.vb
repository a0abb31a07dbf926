' Defines client-side WCF service contracts, one interface per remote SOAP operation. Each
' interface pairs a blocking method with a Task-returning twin that uses the same Action string,
' so callers can choose sync or async without a second contract. A caller builds a channel or
' proxy from an interface, sends a typed request message object, and gets back a typed response
' message. Many operations share the updateAePPhsPredResponse reply type. Template operations
' return either their own response type or a findXxxByKeyResponse type. Option Strict and Option
' Explicit make every conversion and declaration explicit when these signatures are edited.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel


''' <summary>
''' ConfigurationName must match the contract name on a client endpoint in configuration, or no
''' endpoint can be resolved for this interface. The Namespace must match the service's WSDL, or
''' messages will not line up with the service. On each blocking method, XmlSerializerFormat with
''' SupportFaults means messages go through XmlSerializer, and the FaultContract means a service
''' fault arrives as FaultException(Of exception). ReplyAction "*" accepts a reply with any action
''' header, so replies are not matched on that header. When adding an operation, copy this whole
''' attribute set and keep the Action identical on both methods.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeSFndCPortType")>  _
Public Interface insertAeSFndCPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="insertAeSFndC", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeSFndC(ByVal request As OnlineForms.MiviRa.insertAeSFndCRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSFndC", ReplyAction:="*")>  _
    Function insertAeSFndCAsync(ByVal request As OnlineForms.MiviRa.insertAeSFndCRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeSOciEPortType")>  _
Public Interface insertAeSOciEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="insertAeSOciE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeSOciE(ByVal request As OnlineForms.MiviRa.insertAeSOciERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSOciE", ReplyAction:="*")>  _
    Function insertAeSOciEAsync(ByVal request As OnlineForms.MiviRa.insertAeSOciERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeSUsrDPortType")>  _
Public Interface insertAeSUsrDPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="insertAeSUsrD", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeSUsrD(ByVal request As OnlineForms.MiviRa.insertAeSUsrDRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeSUsrD", ReplyAction:="*")>  _
    Function insertAeSUsrDAsync(ByVal request As OnlineForms.MiviRa.insertAeSUsrDRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeUtlCommMeterInvPortType")>  _
Public Interface insertAeUtlCommMeterInvPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="insertAeUtlCommMeterInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeUtlCommMeterInv(ByVal request As OnlineForms.MiviRa.insertAeUtlCommMeterInvRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeUtlCommMeterInv", ReplyAction:="*")>  _
    Function insertAeUtlCommMeterInvAsync(ByVal request As OnlineForms.MiviRa.insertAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertAeXSubEPortType")>  _
Public Interface insertAeXSubEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="insertAeXSubE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertAeXSubE(ByVal request As OnlineForms.MiviRa.insertAeXSubERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="insertAeXSubE", ReplyAction:="*")>  _
    Function insertAeXSubEAsync(ByVal request As OnlineForms.MiviRa.insertAeXSubERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertPMMeterReadingPortType")>  _
Public Interface insertPMMeterReadingPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="insertPMMeterReading", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertPMMeterReading(ByVal request As OnlineForms.MiviRa.insertPMMeterReadingRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="insertPMMeterReading", ReplyAction:="*")>  _
    Function insertPMMeterReadingAsync(ByVal request As OnlineForms.MiviRa.insertPMMeterReadingRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.insertUMMeterReadingPortType")>  _
Public Interface insertUMMeterReadingPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="insertUMMeterReading", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function insertUMMeterReading(ByVal request As OnlineForms.MiviRa.insertUMMeterReadingRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="insertUMMeterReading", ReplyAction:="*")>  _
    Function insertUMMeterReadingAsync(ByVal request As OnlineForms.MiviRa.insertUMMeterReadingRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.isPhaseOpenPortType")>  _
Public Interface isPhaseOpenPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="isPhaseOpen", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function isPhaseOpen(ByVal request As OnlineForms.MiviRa.isPhaseOpenRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="isPhaseOpen", ReplyAction:="*")>  _
    Function isPhaseOpenAsync(ByVal request As OnlineForms.MiviRa.isPhaseOpenRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.msProjectExportPortType")>  _
Public Interface msProjectExportPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="msProjectExport", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function msProjectExport(ByVal request As OnlineForms.MiviRa.msProjectExportRequest) As OnlineForms.MiviRa.msProjectExportResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="msProjectExport", ReplyAction:="*")>  _
    Function msProjectExportAsync(ByVal request As OnlineForms.MiviRa.msProjectExportRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.msProjectExportResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.msProjectImportPortType")>  _
Public Interface msProjectImportPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="msProjectImport", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function msProjectImport(ByVal request As OnlineForms.MiviRa.msProjectImportRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="msProjectImport", ReplyAction:="*")>  _
    Function msProjectImportAsync(ByVal request As OnlineForms.MiviRa.msProjectImportRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.saveAdjustmentPortType")>  _
Public Interface saveAdjustmentPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="saveAdjustment", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function saveAdjustment(ByVal request As OnlineForms.MiviRa.saveAdjustmentRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="saveAdjustment", ReplyAction:="*")>  _
    Function saveAdjustmentAsync(ByVal request As OnlineForms.MiviRa.saveAdjustmentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.saveReversePortType")>  _
Public Interface saveReversePortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="saveReverse", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function saveReverse(ByVal request As OnlineForms.MiviRa.saveReverseRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="saveReverse", ReplyAction:="*")>  _
    Function saveReverseAsync(ByVal request As OnlineForms.MiviRa.saveReverseRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeAAssetEPortType")>  _
Public Interface templateAeAAssetEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeAAssetE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeAAssetE(ByVal request As OnlineForms.MiviRa.templateAeAAssetERequest) As OnlineForms.MiviRa.templateAeAAssetEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeAAssetE", ReplyAction:="*")>  _
    Function templateAeAAssetEAsync(ByVal request As OnlineForms.MiviRa.templateAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeAAssetEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeAstLeaseInvPortType")>  _
Public Interface templateAeAstLeaseInvPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeAstLeaseInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeAstLeaseInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeAstLeaseInv(ByVal request As OnlineForms.MiviRa.templateAeAstLeaseInvRequest) As OnlineForms.MiviRa.findAeAstLeaseInvByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeAstLeaseInv", ReplyAction:="*")>  _
    Function templateAeAstLeaseInvAsync(ByVal request As OnlineForms.MiviRa.templateAeAstLeaseInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeAstLeaseInvByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeCApiConEPortType")>  _
Public Interface templateAeCApiConEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeCApiConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCApiConE(ByVal request As OnlineForms.MiviRa.templateAeCApiConERequest) As OnlineForms.MiviRa.findAeCApiConEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiConE", ReplyAction:="*")>  _
    Function templateAeCApiConEAsync(ByVal request As OnlineForms.MiviRa.templateAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCApiConEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeCApiEPortType")>  _
Public Interface templateAeCApiEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeCApiE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCApiE(ByVal request As OnlineForms.MiviRa.templateAeCApiERequest) As OnlineForms.MiviRa.templateAeCApiEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiE", ReplyAction:="*")>  _
    Function templateAeCApiEAsync(ByVal request As OnlineForms.MiviRa.templateAeCApiERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCApiEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeCApiPrjEPortType")>  _
Public Interface templateAeCApiPrjEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeCApiPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCApiPrjE(ByVal request As OnlineForms.MiviRa.templateAeCApiPrjERequest) As OnlineForms.MiviRa.templateAeCApiPrjEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCApiPrjE", ReplyAction:="*")>  _
    Function templateAeCApiPrjEAsync(ByVal request As OnlineForms.MiviRa.templateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCApiPrjEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeCPrjConEPortType")>  _
Public Interface templateAeCPrjConEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeCPrjConE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCPrjConE(ByVal request As OnlineForms.MiviRa.templateAeCPrjConERequest) As OnlineForms.MiviRa.templateAeCPrjConEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCPrjConE", ReplyAction:="*")>  _
    Function templateAeCPrjConEAsync(ByVal request As OnlineForms.MiviRa.templateAeCPrjConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCPrjConEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeCpConsultInvPortType")>  _
Public Interface templateAeCpConsultInvPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeCpConsultInv", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCpConsultInv(ByVal request As OnlineForms.MiviRa.templateAeCpConsultInvRequest) As OnlineForms.MiviRa.templateAeCpConsultInvResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpConsultInv", ReplyAction:="*")>  _
    Function templateAeCpConsultInvAsync(ByVal request As OnlineForms.MiviRa.templateAeCpConsultInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCpConsultInvResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeCpExtEPortType")>  _
Public Interface templateAeCpExtEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeCpExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCpExtE(ByVal request As OnlineForms.MiviRa.templateAeCpExtERequest) As OnlineForms.MiviRa.templateAeCpExtEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpExtE", ReplyAction:="*")>  _
    Function templateAeCpExtEAsync(ByVal request As OnlineForms.MiviRa.templateAeCpExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCpExtEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeCpPayAppPortType")>  _
Public Interface templateAeCpPayAppPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeCpPayApp", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeCpPayApp(ByVal request As OnlineForms.MiviRa.templateAeCpPayAppRequest) As OnlineForms.MiviRa.templateAeCpPayAppResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeCpPayApp", ReplyAction:="*")>  _
    Function templateAeCpPayAppAsync(ByVal request As OnlineForms.MiviRa.templateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCpPayAppResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeIAqrRPortType")>  _
Public Interface templateAeIAqrRPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeIAqrR", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIAqrR(ByVal request As OnlineForms.MiviRa.templateAeIAqrRRequest) As OnlineForms.MiviRa.findAeIAqrRByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIAqrR", ReplyAction:="*")>  _
    Function templateAeIAqrRAsync(ByVal request As OnlineForms.MiviRa.templateAeIAqrRRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIAqrRByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeIDisbEPortType")>  _
Public Interface templateAeIDisbEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeIDisbE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIDisbE(ByVal request As OnlineForms.MiviRa.templateAeIDisbERequest) As OnlineForms.MiviRa.templateAeIDisbEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIDisbE", ReplyAction:="*")>  _
    Function templateAeIDisbEAsync(ByVal request As OnlineForms.MiviRa.templateAeIDisbERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIDisbEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeIExtEPortType")>  _
Public Interface templateAeIExtEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeIExtE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIExtE(ByVal request As OnlineForms.MiviRa.templateAeIExtERequest) As OnlineForms.MiviRa.templateAeIExtEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIExtE", ReplyAction:="*")>  _
    Function templateAeIExtEAsync(ByVal request As OnlineForms.MiviRa.templateAeIExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIExtEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeIPoeEPortType")>  _
Public Interface templateAeIPoeEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeIPoeE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIPoeE(ByVal request As OnlineForms.MiviRa.templateAeIPoeERequest) As OnlineForms.MiviRa.findAeIPoeEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIPoeE", ReplyAction:="*")>  _
    Function templateAeIPoeEAsync(ByVal request As OnlineForms.MiviRa.templateAeIPoeERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoeEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeIRecEPortType")>  _
Public Interface templateAeIRecEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeIRecE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIRecE(ByVal request As OnlineForms.MiviRa.templateAeIRecERequest) As OnlineForms.MiviRa.templateAeIRecEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIRecE", ReplyAction:="*")>  _
    Function templateAeIRecEAsync(ByVal request As OnlineForms.MiviRa.templateAeIRecERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIRecEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeIReleaseEPortType")>  _
Public Interface templateAeIReleaseEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeIReleaseE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeIReleaseE(ByVal request As OnlineForms.MiviRa.templateAeIReleaseERequest) As OnlineForms.MiviRa.templateAeIReleaseEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeIReleaseE", ReplyAction:="*")>  _
    Function templateAeIReleaseEAsync(ByVal request As OnlineForms.MiviRa.templateAeIReleaseERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeIReleaseEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeJPrjEPortType")>  _
Public Interface templateAeJPrjEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeJPrjE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeJPrjE(ByVal request As OnlineForms.MiviRa.templateAeJPrjERequest) As OnlineForms.MiviRa.findAeJPrjEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeJPrjE", ReplyAction:="*")>  _
    Function templateAeJPrjEAsync(ByVal request As OnlineForms.MiviRa.templateAeJPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeJPrjEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeKacRequestEPortType")>  _
Public Interface templateAeKacRequestEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeKacRequestE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeKacRequestE(ByVal request As OnlineForms.MiviRa.templateAeKacRequestERequest) As OnlineForms.MiviRa.templateAeKacRequestEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeKacRequestE", ReplyAction:="*")>  _
    Function templateAeKacRequestEAsync(ByVal request As OnlineForms.MiviRa.templateAeKacRequestERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeKacRequestEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAeMoEPortType")>  _
Public Interface templateAeMoEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAeMoE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAeMoE(ByVal request As OnlineForms.MiviRa.templateAeMoERequest) As OnlineForms.MiviRa.findAeMoEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAeMoE", ReplyAction:="*")>  _
    Function templateAeMoEAsync(ByVal request As OnlineForms.MiviRa.templateAeMoERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeMoEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="MiviRa.templateAePProEPortType")>  _
Public Interface templateAePProEPortType
    
    '''<remarks/>
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.MiviRa.exception), Action:="templateAePProE", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function templateAePProE(ByVal request As OnlineForms.MiviRa.templateAePProERequest) As OnlineForms.MiviRa.findAePProEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="templateAePProE", ReplyAction:="*")>  _
    Function templateAePProEAsync(ByVal request As OnlineForms.MiviRa.templateAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAePProEByKeyResponse)
End Interface
