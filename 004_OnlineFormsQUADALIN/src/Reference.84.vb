' Declares the client-side WCF service contracts for a set of SOAP lookup operations, one
' interface per port type. Each interface is named in configuration with the QUADALIN prefix so an
' endpoint entry can bind to it. Every interface has the same shape: a blocking operation that
' takes a single request object and returns a single response object, plus a Task-returning twin
' with the same Action that WCF pairs with it as one operation. Messages are serialized with
' XmlSerializer, and a service fault whose detail is the exception type reaches the caller as a
' typed FaultException. The contracts hold no state and need no call order; a channel or client
' built from them does the actual sending.
Option Strict On
Option Explicit On



''' <summary>
''' ConfigurationName ties this contract to an endpoint configuration entry, so any endpoint that
''' names the contract must use exactly this string. Renaming it on one side only leaves the
''' endpoint unable to find its contract. The Namespace places the operation messages in the
''' service's WSDL namespace, while fault details use the separate namespace given on each
''' FaultContract. The interfaces below repeat this pattern with only the operation name and message
''' types changed. A few of them return a response type whose name differs from the operation, such
''' as findAeIAqrRByKey returning templateAeIAqrRResponse.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCpPrjCompFundByDocumentPortType")>  _
Public Interface findAeCpPrjCompFundByDocumentPortType
    
    ''' <summary>
    ''' The request is sent with the SOAP action findAeCpPrjCompFundByDocument, which is the bare
    ''' operation name rather than a URI. Because ReplyAction is "*", a reply carrying any action is
    ''' accepted. The call blocks until the reply has been read. If the service faults with a detail
    ''' that deserializes as the exception type in the fault namespace, the caller gets
    ''' FaultException(Of exception). Other faults arrive as a plain FaultException, and transport
    ''' failures as communication or timeout exceptions. SupportFaults makes XmlSerializer, not the
    ''' data contract serializer, read that fault detail.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeCpPrjCompFundByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeCpPrjCompFundByDocument(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentRequest) As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentResponse
    
    ''' <summary>
    ''' This method carries the same Action as the blocking method, so WCF treats the two as one
    ''' operation with a task-based calling form. The returned Task completes with the response, or
    ''' faults with the same exceptions the blocking call would throw. Because the two methods share
    ''' one operation, any change to the Action, request type or response type must be made to both
    ''' together so they stay paired.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompFundByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjCompFundByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompFundByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeHEmpEByDocumentPortType")>  _
Public Interface findAeHEmpEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeHEmpEByDocument(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest) As OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByDocument", ReplyAction:="*")>  _
    Function findAeHEmpEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeHEmpEByKeyPortType")>  _
Public Interface findAeHEmpEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeHEmpEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeHEmpEByKey(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByKeyRequest) As OnlineForms.QUADALIN.findAeHEmpEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeHEmpEByKey", ReplyAction:="*")>  _
    Function findAeHEmpEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeHEmpEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIAqrRByDocumentPortType")>  _
Public Interface findAeIAqrRByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIAqrRByDocument(ByVal request As OnlineForms.QUADALIN.findAeIAqrRByDocumentRequest) As OnlineForms.QUADALIN.findAeIAqrRByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByDocument", ReplyAction:="*")>  _
    Function findAeIAqrRByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIAqrRByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIAqrRByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIAqrRByKeyPortType")>  _
Public Interface findAeIAqrRByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIAqrRByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIAqrRByKey(ByVal request As OnlineForms.QUADALIN.findAeIAqrRByKeyRequest) As OnlineForms.QUADALIN.templateAeIAqrRResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIAqrRByKey", ReplyAction:="*")>  _
    Function findAeIAqrRByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeIAqrRByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIAqrRResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIDisbEByKeyPortType")>  _
Public Interface findAeIDisbEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIDisbEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIDisbEByKey(ByVal request As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest) As OnlineForms.QUADALIN.templateAeIDisbEResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIDisbEByKey", ReplyAction:="*")>  _
    Function findAeIDisbEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIDisbEResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIExtEByDocumentPortType")>  _
Public Interface findAeIExtEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIExtEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIExtEByDocument(ByVal request As OnlineForms.QUADALIN.findAeIExtEByDocumentRequest) As OnlineForms.QUADALIN.findAeIExtEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIExtEByDocument", ReplyAction:="*")>  _
    Function findAeIExtEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIExtEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIExtEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeILocEByDocumentPortType")>  _
Public Interface findAeILocEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeILocEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeILocEByDocument(ByVal request As OnlineForms.QUADALIN.findAeILocEByDocumentRequest) As OnlineForms.QUADALIN.findAeILocEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeILocEByDocument", ReplyAction:="*")>  _
    Function findAeILocEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeILocEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeILocEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIPoeEByDocumentPortType")>  _
Public Interface findAeIPoeEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIPoeEByDocument(ByVal request As OnlineForms.QUADALIN.findAeIPoeEByDocumentRequest) As OnlineForms.QUADALIN.findAeIPoeEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByDocument", ReplyAction:="*")>  _
    Function findAeIPoeEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIPoeEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoeEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIPoeEByKeyPortType")>  _
Public Interface findAeIPoeEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoeEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIPoeEByKey(ByVal request As OnlineForms.QUADALIN.findAeIPoeEByKeyRequest) As OnlineForms.QUADALIN.findAeIPoeEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoeEByKey", ReplyAction:="*")>  _
    Function findAeIPoeEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeIPoeEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoeEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIPoePAcctByDocumentPortType")>  _
Public Interface findAeIPoePAcctByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoePAcctByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIPoePAcctByDocument(ByVal request As OnlineForms.QUADALIN.findAeIPoePAcctByDocumentRequest) As OnlineForms.QUADALIN.findAeIPoePAcctByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePAcctByDocument", ReplyAction:="*")>  _
    Function findAeIPoePAcctByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIPoePAcctByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoePAcctByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIPoePFundByDocumentPortType")>  _
Public Interface findAeIPoePFundByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIPoePFundByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIPoePFundByDocument(ByVal request As OnlineForms.QUADALIN.findAeIPoePFundByDocumentRequest) As OnlineForms.QUADALIN.findAeIPoePFundByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIPoePFundByDocument", ReplyAction:="*")>  _
    Function findAeIPoePFundByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIPoePFundByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIPoePFundByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIRecEByKeyPortType")>  _
Public Interface findAeIRecEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIRecEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIRecEByKey(ByVal request As OnlineForms.QUADALIN.findAeIRecEByKeyRequest) As OnlineForms.QUADALIN.findAeIRecEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIRecEByKey", ReplyAction:="*")>  _
    Function findAeIRecEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeIRecEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIRecEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeIWhsEByDocumentPortType")>  _
Public Interface findAeIWhsEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeIWhsEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeIWhsEByDocument(ByVal request As OnlineForms.QUADALIN.findAeIWhsEByDocumentRequest) As OnlineForms.QUADALIN.findAeIWhsEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeIWhsEByDocument", ReplyAction:="*")>  _
    Function findAeIWhsEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIWhsEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIWhsEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeJPrjEByDocumentPortType")>  _
Public Interface findAeJPrjEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeJPrjEByDocument(ByVal request As OnlineForms.QUADALIN.findAeJPrjEByDocumentRequest) As OnlineForms.QUADALIN.findAeJPrjEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByDocument", ReplyAction:="*")>  _
    Function findAeJPrjEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeJPrjEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeJPrjEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeJPrjEByKeyPortType")>  _
Public Interface findAeJPrjEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeJPrjEByKey(ByVal request As OnlineForms.QUADALIN.findAeJPrjEByKeyRequest) As OnlineForms.QUADALIN.findAeJPrjEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjEByKey", ReplyAction:="*")>  _
    Function findAeJPrjEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeJPrjEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeJPrjEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeJPrjGByDocumentPortType")>  _
Public Interface findAeJPrjGByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeJPrjGByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeJPrjGByDocument(ByVal request As OnlineForms.QUADALIN.findAeJPrjGByDocumentRequest) As OnlineForms.QUADALIN.findAeJPrjGByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeJPrjGByDocument", ReplyAction:="*")>  _
    Function findAeJPrjGByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeJPrjGByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeJPrjGByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeLShpEByDocumentPortType")>  _
Public Interface findAeLShpEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeLShpEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeLShpEByDocument(ByVal request As OnlineForms.QUADALIN.findAeLShpEByDocumentRequest) As OnlineForms.QUADALIN.findAeLShpEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeLShpEByDocument", ReplyAction:="*")>  _
    Function findAeLShpEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeLShpEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeLShpEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeMoEByKeyPortType")>  _
Public Interface findAeMoEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAeMoEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAeMoEByKey(ByVal request As OnlineForms.QUADALIN.findAeMoEByKeyRequest) As OnlineForms.QUADALIN.findAeMoEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeMoEByKey", ReplyAction:="*")>  _
    Function findAeMoEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeMoEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeMoEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPhsEByDocumentPortType")>  _
Public Interface findAePPhsEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPhsEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPhsEByDocument(ByVal request As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest) As OnlineForms.QUADALIN.findAePPhsEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsEByDocument", ReplyAction:="*")>  _
    Function findAePPhsEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPhsEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPhsPredByDocumentPortType")>  _
Public Interface findAePPhsPredByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPhsPredByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPhsPredByDocument(ByVal request As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest) As OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPhsPredByDocument", ReplyAction:="*")>  _
    Function findAePPhsPredByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPhsPredByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPhsPredByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPrbEByDocumentPortType")>  _
Public Interface findAePPrbEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPrbEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPrbEByDocument(ByVal request As OnlineForms.QUADALIN.findAePPrbEByDocumentRequest) As OnlineForms.QUADALIN.findAePPrbEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPrbEByDocument", ReplyAction:="*")>  _
    Function findAePPrbEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPrbEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPrbEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePProEByDocumentPortType")>  _
Public Interface findAePProEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePProEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePProEByDocument(ByVal request As OnlineForms.QUADALIN.findAePProEByDocumentRequest) As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByDocument", ReplyAction:="*")>  _
    Function findAePProEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePProEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePProEByKeyPortType")>  _
Public Interface findAePProEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePProEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePProEByKey(ByVal request As OnlineForms.QUADALIN.findAePProEByKeyRequest) As OnlineForms.QUADALIN.findAePProEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePProEByKey", ReplyAction:="*")>  _
    Function findAePProEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAePProEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePProEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPstCByDocumentPortType")>  _
Public Interface findAePPstCByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPstCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPstCByDocument(ByVal request As OnlineForms.QUADALIN.findAePPstCByDocumentRequest) As OnlineForms.QUADALIN.findAePPstCByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstCByDocument", ReplyAction:="*")>  _
    Function findAePPstCByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPstCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPstCByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePPstEByDocumentPortType")>  _
Public Interface findAePPstEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePPstEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePPstEByDocument(ByVal request As OnlineForms.QUADALIN.findAePPstEByDocumentRequest) As OnlineForms.QUADALIN.findAePPstEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePPstEByDocument", ReplyAction:="*")>  _
    Function findAePPstEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePPstEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePPstEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePReqEByDocumentPortType")>  _
Public Interface findAePReqEByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePReqEByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePReqEByDocument(ByVal request As OnlineForms.QUADALIN.findAePReqEByDocumentRequest) As OnlineForms.QUADALIN.findAePReqEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByDocument", ReplyAction:="*")>  _
    Function findAePReqEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePReqEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByDocumentResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePReqEByKeyPortType")>  _
Public Interface findAePReqEByKeyPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePReqEByKey", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePReqEByKey(ByVal request As OnlineForms.QUADALIN.findAePReqEByKeyRequest) As OnlineForms.QUADALIN.findAePReqEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePReqEByKey", ReplyAction:="*")>  _
    Function findAePReqEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAePReqEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePReqEByKeyResponse)
End Interface

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute(Namespace:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAePStaCByDocumentPortType")>  _
Public Interface findAePStaCByDocumentPortType
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.FaultContractAttribute(GetType(exception), Action:="findAePStaCByDocument", Name:="exception", Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function findAePStaCByDocument(ByVal request As OnlineForms.QUADALIN.findAePStaCByDocumentRequest) As OnlineForms.QUADALIN.findAePStaCByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.OperationContractAttribute(Action:="findAePStaCByDocument", ReplyAction:="*")>  _
    Function findAePStaCByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePStaCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePStaCByDocumentResponse)
End Interface
