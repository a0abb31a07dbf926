' Defines a SOAP service contract for three operations and a client class that calls them through
' a WCF channel. The interface declares each operation twice: once as a blocking call and once as
' a call that returns a Task. Both forms of a pair share one Action, so they map to the same
' message on the wire. The client inherits ClientBase, which builds the channel from a configured
' or supplied endpoint. Each client method passes its four string arguments straight to that
' channel and returns the service's string reply unchanged.
Imports System.ServiceModel


''' <summary>
''' Namespace sets the XML namespace of the SOAP messages. ConfigurationName is the contract name
''' that an endpoint entry in the application's configuration must give for the client to find it.
''' </summary>
<System.ServiceModel.ServiceContractAttribute(Namespace:="http://www.t2systems.com/", ConfigurationName:="LiveVehiclesWebService.T2_Flex_VehiclesSoap"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Interface T2_Flex_VehiclesSoap
    
    ''' <summary>
    ''' ReplyAction "*" lets the client accept a reply carrying any action. XmlSerializerFormat with
    ''' SupportFaults makes WCF use XmlSerializer for the message body and for SOAP fault details.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.t2systems.com/InsertUpdateVehicle", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function InsertUpdateVehicle(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
    
    ''' <summary>
    ''' This shares its Action with InsertUpdateVehicle, so WCF treats it as the asynchronous form
    ''' of the same operation. The Task completes with the string the blocking call would return.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.t2systems.com/InsertUpdateVehicle", ReplyAction:="*")>  _
    Function InsertUpdateVehicleAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
    
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.t2systems.com/InsertUpdateCustomFlds", ReplyAction:="*")>  _
    Function InsertUpdateCustomFlds(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.t2systems.com/InsertUpdateCustomFlds", ReplyAction:="*")>  _
    Function InsertUpdateCustomFldsAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
    
    <System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.t2systems.com/InsertUpdateVehicleAssociation", ReplyAction:="*")>  _
    Function InsertUpdateVehicleAssociation(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String
    
    <System.ServiceModel.OperationContractAttribute(Action:="http://www.t2systems.com/InsertUpdateVehicleAssociation", ReplyAction:="*")>  _
    Function InsertUpdateVehicleAssociationAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String)
End Interface

''' <summary>
''' DebuggerStepThrough makes the debugger step over these members. Each instance owns one channel,
''' which ClientBase opens on first use; closing or aborting the client releases it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class T2_Flex_VehiclesSoapClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap)
    Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap
    
    ''' <summary>
    ''' Uses the endpoint in configuration whose contract matches the ConfigurationName above.
    ''' Construction throws if no endpoint or more than one endpoint matches.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Reads the named configuration entry but replaces its address with remoteAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the endpoint entirely from the given binding and address, so no configuration entry
    ''' is read.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Channel is the proxy ClientBase creates for the contract. The call blocks until the reply
    ''' arrives or the binding's send timeout passes, and service faults surface as exceptions.
    ''' </summary>
    Public Function InsertUpdateVehicle(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateVehicle
        Return MyBase.Channel.InsertUpdateVehicle(xmldata, version, username, password)
    End Function
    
    Public Function InsertUpdateVehicleAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateVehicleAsync
        Return MyBase.Channel.InsertUpdateVehicleAsync(xmldata, version, username, password)
    End Function
    
    Public Function InsertUpdateCustomFlds(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateCustomFlds
        Return MyBase.Channel.InsertUpdateCustomFlds(xmldata, version, username, password)
    End Function
    
    Public Function InsertUpdateCustomFldsAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateCustomFldsAsync
        Return MyBase.Channel.InsertUpdateCustomFldsAsync(xmldata, version, username, password)
    End Function
    
    Public Function InsertUpdateVehicleAssociation(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As String Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateVehicleAssociation
        Return MyBase.Channel.InsertUpdateVehicleAssociation(xmldata, version, username, password)
    End Function
    
    ''' <summary>
    ''' This returns the channel's Task without awaiting it, so service faults surface when the
    ''' caller awaits that Task.
    ''' </summary>
    Public Function InsertUpdateVehicleAssociationAsync(ByVal xmldata As String, ByVal version As String, ByVal username As String, ByVal password As String) As System.Threading.Tasks.Task(Of String) Implements OnlineForms.LiveVehiclesWebService.T2_Flex_VehiclesSoap.InsertUpdateVehicleAssociationAsync
        Return MyBase.Channel.InsertUpdateVehicleAssociationAsync(xmldata, version, username, password)
    End Function
End Class
