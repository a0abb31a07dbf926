' Declares the client-side types for calling SOAP operations of the QUADALIN service over WCF:
' XML-mapped data classes and enums, a request message contract, service contract interfaces, and
' one typed client. A caller hands an isPhaseOpen body to isPhaseOpenPortTypeClient. The client
' wraps it in an isPhaseOpenRequest, sends it through the channel built for isPhaseOpenPortType,
' and unwraps the success member of the reply. Each contract interface here pairs a blocking
' operation with a Task-returning one that carries the same SOAP action. Type, member, enum value
' and namespace names are matched against the XML on the wire, so renaming any of them changes
' what is sent or understood.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ServiceModel


''' <summary>
''' Carries a proposal and a sort code as XML attributes of its element, not as child elements, and
''' tells bound listeners through PropertyChanged whenever either property is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class PhaseBeanType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for proposal; assigning it directly skips the change notification that the
    ''' property setter raises.
    ''' </summary>
    Private proposalField As String
    
    Private sortCodeField As String
    
    ''' <summary>
    ''' XmlAttribute makes XmlSerializer read and write this value as an attribute named proposal; a
    ''' Nothing value is left out of the output rather than written as an empty attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property proposal() As String
        Get
            Return Me.proposalField
        End Get
        Set
            ' The value is stored before the event fires, so handlers that read proposal see the
            ' new value; the event fires on every set, even when the value is unchanged, so
            ' listeners must tolerate repeats.
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    ''' <summary>
    ''' Same attribute mapping as proposal, under the name sortCode; the string passed to
    ''' RaisePropertyChanged below must match the property name exactly, or bindings listening for
    ''' sortCode never refresh.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property sortCode() As String
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    ''' <summary>
    ''' VB backs this event with a hidden field named PropertyChangedEvent that holds the combined
    ''' delegate, and RaisePropertyChanged reads that field directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means a handler removed on another thread between
        ' the check and the call cannot leave Nothing to be invoked.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' On a fresh instance with no subscribers the field is Nothing and raising is skipped, so
        ' a setter then costs only the assignment.
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Message contract for the isPhaseOpen call; with IsWrapped false, WCF writes the isPhaseOpen
''' member directly as the SOAP body element instead of nesting it inside a wrapper element named
''' after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class isPhaseOpenRequest
    
    ''' <summary>
    ''' Order 0 puts this member first among the body members, and as the only one it makes up the
    ''' whole body, serialized in the service's data namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public isPhaseOpen As isPhaseOpen
    
    ''' <summary>
    ''' The parameterless constructor lets WCF create an instance when reading a message and then
    ''' fill the field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor for callers that already hold the body object.
    ''' </summary>
    Public Sub New(ByVal isPhaseOpen As isPhaseOpen)
        MyBase.New
        Me.isPhaseOpen = isPhaseOpen
    End Sub
End Class

''' <summary>
''' Typed proxy: ClientBase builds a channel for isPhaseOpenPortType from endpoint settings, and
''' this class exposes both the raw contract methods, which take the request wrapper, and simpler
''' public ones that take the bare body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class isPhaseOpenPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.isPhaseOpenPortType)
    Implements OnlineForms.QUADALIN.isPhaseOpenPortType
    
    ''' <summary>
    ''' Uses the configured client endpoint whose contract matches the interface's
    ''' ConfigurationName; construction throws if no single such endpoint can be chosen.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the client endpoint with this name from configuration, useful when several endpoints
    ''' share the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding settings from the named endpoint but sends to the given address string instead
    ''' of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string form, but the EndpointAddress object can also carry identity and headers
    ''' for the target.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Bypasses configuration entirely; the binding and address passed in fully define the channel.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract method, hidden from IntelliSense by EditorBrowsable
    ''' Advanced; it hands the whole request message to Channel, the proxy ClientBase creates for
    ''' the contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_isPhaseOpenPortType_isPhaseOpen(ByVal request As OnlineForms.QUADALIN.isPhaseOpenRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.isPhaseOpenPortType.isPhaseOpen
        Return MyBase.Channel.isPhaseOpen(request)
    End Function
    
    Public Function isPhaseOpen(ByVal isPhaseOpen1 As OnlineForms.QUADALIN.isPhaseOpen) As OnlineForms.QUADALIN.success
        ' A new request wrapper is built on every call, so calls made at the same time on one
        ' client never share a message object.
        Dim inValue As OnlineForms.QUADALIN.isPhaseOpenRequest = New OnlineForms.QUADALIN.isPhaseOpenRequest()
        inValue.isPhaseOpen = isPhaseOpen1
        ' The cast sends the call through the interface, which maps to
        ' QUADALIN_isPhaseOpenPortType_isPhaseOpen. A plain Me.isPhaseOpen(inValue) would bind
        ' to this public overload instead, and its parameter is the body type, not the request
        ' wrapper.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.isPhaseOpenPortType).isPhaseOpen(inValue)
        ' Only the success member of the reply reaches the caller, and any other reply content is
        ' dropped; a Nothing reply would throw NullReferenceException here.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Returns the channel's Task without awaiting it, so service faults surface when the caller
    ''' awaits the Task, not at this call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_isPhaseOpenPortType_isPhaseOpenAsync(ByVal request As OnlineForms.QUADALIN.isPhaseOpenRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.isPhaseOpenPortType.isPhaseOpenAsync
        Return MyBase.Channel.isPhaseOpenAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the blocking isPhaseOpen, this returns the whole reply, so callers read success
    ''' themselves after the Task completes.
    ''' </summary>
    Public Function isPhaseOpenAsync(ByVal isPhaseOpen As OnlineForms.QUADALIN.isPhaseOpen) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.isPhaseOpenRequest = New OnlineForms.QUADALIN.isPhaseOpenRequest()
        inValue.isPhaseOpen = isPhaseOpen
        ' The same interface cast as the blocking version, here selecting the explicit Async
        ' implementation rather than this public overload.
        Return CType(Me,OnlineForms.QUADALIN.isPhaseOpenPortType).isPhaseOpenAsync(inValue)
    End Function
End Class

''' <summary>
''' XmlSerializer writes each member as its name text, so values in XML must spell these names
''' exactly, case included; an unknown name in a received message makes deserialization fail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Enum FacadeType
    
    ''' <summary>
    ''' No member has an explicit value, so the integers run from 0 in declaration order: ANA is 0,
    ''' ASSETMGT 1, CONTRACT 2. Inserting a member shifts every later number, which matters to code
    ''' that stores or casts the integer, though not to the XML text. A field of this type that is
    ''' never set holds ANA.
    ''' </summary>
    ANA
    
    ASSETMGT
    
    CONTRACT
    
    CONTRACT_SETUP
    
    CR
    
    DESKTOP
    
    DOCUMENT
    
    ERRLOG
    
    FINANCE
    
    HR
    
    HR_SETUP
    
    INVENTORY
    
    INVENTORY_SETUP
    
    LEASE
    
    LICENSE
    
    MESSAGING
    
    NOTES
    
    PM
    
    ''' <summary>
    ''' The brackets escape the VB keyword Property; the serialized text is PROPERTY, without
    ''' brackets.
    ''' </summary>
    [PROPERTY]
    
    PURCHASING
    
    REPORT
    
    SECURITY
    
    SEQUENCE
    
    SHOP
    
    SPACE
    
    SPACEMGT
    
    STATUS
    
    SYSADMIN
    
    ''' <summary>
    ''' The order stops being alphabetical here: SURVEY_SETUP follows SYSADMIN and is 28, so numbers
    ''' cannot be worked out by sorting the names.
    ''' </summary>
    SURVEY_SETUP
    
    UDF
    
    WORKMGT
    
    WORKMGT_SETUP
    
    ESTIMATE
    
    UTILITY
    
    EHS
    
    KEY
    
    KPI
    
    WS
    
    MP
    
    GREEN
    
    AIMPORT
    
    CAD
    
    CP
    
    CMS
    
    WORKFLOW
    
    UM
    
    ''' <summary>
    ''' The last of 47 members, so its integer value is 46.
    ''' </summary>
    CAPITALPLANNING
End Enum

''' <summary>
''' Same name-as-text mapping as FacadeType: member names are sent verbatim, and an operator spelled
''' any other way in a received message fails to deserialize.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Enum SQLOperatorType
    
    ''' <summary>
    ''' As the first member, REALLY_EQUAL is 0, so an operator field that is never set holds
    ''' REALLY_EQUAL rather than EQUAL, which is 3.
    ''' </summary>
    REALLY_EQUAL
    
    REALLY_GREATERTHANOREQUAL
    
    REALLY_LESSTHANOREQUAL
    
    EQUAL
    
    EQUAL_OR_NULL
    
    GREATERTHAN
    
    LESSTHAN
    
    GREATERTHANOREQUAL
    
    LESSTHANOREQUAL
    
    ''' <summary>
    ''' The brackets escape VB's Like operator keyword; on the wire the value is LIKE.
    ''' </summary>
    [LIKE]
    
    NOTEQUAL
    
    STARTS_WITH
    
    ENDS_WITH
    
    CONTAINS
    
    ''' <summary>
    ''' An ordinary member whose serialized text is NULL; it is a value of this enum, distinct from
    ''' a Nothing reference.
    ''' </summary>
    NULL
    
    NOT_NULL
    
    EMPTY
    
    NOT_EMPTY
    
    BETWEEN
    
    ''' <summary>
    ''' The brackets escape VB's In keyword; the XML text is IN, and the integer value is 19.
    ''' </summary>
    [IN]
    
    NOT_IN
    
    WITHIN
    
    INNEXT
    
    OLDERTHAN
    
    INLAST
    
    NEWERTHAN
    
    EQUAL_COLUMN
    
    LESSTHAN_COLUMN
    
    LESSTHANOREQUAL_COLUMN
    
    LESSTHANPERCENT_COLUMN
    
    GREATERTHAN_COLUMN
    
    GREATERTHANOREQUAL_COLUMN
    
    GREATERTHANPERCENT_COLUMN
    
    CURRENT_USER
    
    CURRENT_USER_EMPLOYEE
    
    NOT_EXISTS
    
    EXISTS
    
    ''' <summary>
    ''' The last of 38 members, so its integer value is 37.
    ''' </summary>
    MATCH_ALL
End Enum

''' <summary>
''' AnonymousType true ties this enum to a type the schema declares inline inside its parent rather
''' than under a global name; the lowercase member names are the exact XML text.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Enum SortObjectTypeDirection
    
    ''' <summary>
    ''' ascending is 0, so a direction field that is never set holds ascending.
    ''' </summary>
    ascending
    
    descending
End Enum

''' <summary>
''' YEAR is 0 and HOUR is 4; a field of this type that is never set holds YEAR, so a missing unit
''' cannot be told apart from YEAR by the value alone.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Enum TimeUnitOfMeasureType
    
    YEAR
    
    MONTH
    
    WEEK
    
    DAY
    
    HOUR
End Enum

''' <summary>
''' Service contract. Its ConfigurationName is the string that a client endpoint's contract setting
''' must match, and its namespace differs from the one the data types are serialized in.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.adjustTimeCardPortType")>  _
Public Interface adjustTimeCardPortType
    
    ''' <summary>
    ''' Action is the SOAP action sent with the request, and ReplyAction * accepts a reply carrying
    ''' any action. XmlSerializerFormat makes WCF use XmlSerializer, in line with the XmlType
    ''' attributes on the data classes, and SupportFaults lets a fault named exception arrive as
    ''' FaultException(Of exception).
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="adjustTimeCard", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="adjustTimeCard", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function adjustTimeCard(ByVal request As OnlineForms.QUADALIN.adjustTimeCardRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' Shares its Action with the blocking method, so both send the same SOAP message; WCF treats a
    ''' Task-returning XAsync method as the asynchronous form of operation X.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="adjustTimeCard", ReplyAction:="*")>  _
    Function adjustTimeCardAsync(ByVal request As OnlineForms.QUADALIN.adjustTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Laid out like adjustTimeCardPortType, and its reply type is also updateAePPhsPredResponse, the
''' same reply class that isPhaseOpen returns, so these operations share one response shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.approveExternalChargesPortType")>  _
Public Interface approveExternalChargesPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="approveExternalCharges", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="approveExternalCharges", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function approveExternalCharges(ByVal request As OnlineForms.QUADALIN.approveExternalChargesRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="approveExternalCharges", ReplyAction:="*")>  _
    Function approveExternalChargesAsync(ByVal request As OnlineForms.QUADALIN.approveExternalChargesRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' Also answers with updateAePPhsPredResponse, whose success member is what
''' isPhaseOpenPortTypeClient reads from that class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.approveTimeCardPortType")>  _
Public Interface approveTimeCardPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="approveTimeCard", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="approveTimeCard", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function approveTimeCard(ByVal request As OnlineForms.QUADALIN.approveTimeCardRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse
    
    ''' <summary>
    ''' The Task completes with the same reply class as the blocking approveTimeCard.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="approveTimeCard", ReplyAction:="*")>  _
    Function approveTimeCardAsync(ByVal request As OnlineForms.QUADALIN.approveTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
End Interface

''' <summary>
''' This contract and the lookups that follow use the same action and fault layout as the earlier
''' contracts; most of their reply classes are named after the operation, and the exceptions are
''' noted where they occur.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeAAssetEByDocumentPortType")>  _
Public Interface findAeAAssetEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeAAssetEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAAssetEByDocument(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest) As OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByDocument", ReplyAction:="*")>  _
    Function findAeAAssetEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse)
End Interface

''' <summary>
''' This by-key lookup replies with templateAeAAssetEResponse, not a class named after the
''' operation, so the Document and Key forms of the asset lookup use different reply classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeAAssetEByKeyPortType")>  _
Public Interface findAeAAssetEByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeAAssetEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeAAssetEByKey(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByKeyRequest) As OnlineForms.QUADALIN.templateAeAAssetEResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeAAssetEByKey", ReplyAction:="*")>  _
    Function findAeAAssetEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeAAssetEResponse)
End Interface

''' <summary>
''' The server dispatches on the Action string, so changing it here without the same change on the
''' service stops requests from reaching this operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeBFacEByDocumentPortType")>  _
Public Interface findAeBFacEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeBFacEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBFacEByDocument(ByVal request As OnlineForms.QUADALIN.findAeBFacEByDocumentRequest) As OnlineForms.QUADALIN.findAeBFacEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBFacEByDocument", ReplyAction:="*")>  _
    Function findAeBFacEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeBFacEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeBFacEByDocumentResponse)
End Interface

''' <summary>
''' ConfigurationName must stay in step with the client configuration; renaming the interface alone
''' does not change it, so existing endpoint entries keep matching only the old string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeBLocDByDocumentPortType")>  _
Public Interface findAeBLocDByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeBLocDByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBLocDByDocument(ByVal request As OnlineForms.QUADALIN.findAeBLocDByDocumentRequest) As OnlineForms.QUADALIN.findAeBLocDByDocumentResponse
    
    ''' <summary>
    ''' Returns at once with a Task that completes with findAeBLocDByDocumentResponse.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBLocDByDocument", ReplyAction:="*")>  _
    Function findAeBLocDByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeBLocDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeBLocDByDocumentResponse)
End Interface

''' <summary>
''' The reply type is findRegionDocumentByDocumentResponse, whose name does not follow the operation
''' name, so code that derives reply classes from operation names would pick the wrong one here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeBRegEByDocumentPortType")>  _
Public Interface findAeBRegEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeBRegEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBRegEByDocument(ByVal request As OnlineForms.QUADALIN.findAeBRegEByDocumentRequest) As OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBRegEByDocument", ReplyAction:="*")>  _
    Function findAeBRegEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeBRegEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findRegionDocumentByDocumentResponse)
End Interface

''' <summary>
''' Both the request and reply classes follow the operation name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeBZoneCodeByDocumentPortType")>  _
Public Interface findAeBZoneCodeByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeBZoneCodeByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeBZoneCodeByDocument(ByVal request As OnlineForms.QUADALIN.findAeBZoneCodeByDocumentRequest) As OnlineForms.QUADALIN.findAeBZoneCodeByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeBZoneCodeByDocument", ReplyAction:="*")>  _
    Function findAeBZoneCodeByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeBZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeBZoneCodeByDocumentResponse)
End Interface

''' <summary>
''' Differs from findAeCApiConEByDocumentPortType only by D against E; the Action strings alone keep
''' them apart, so swapping that letter sends the call to the other operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCApiConDByDocumentPortType")>  _
Public Interface findAeCApiConDByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCApiConDByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiConDByDocument(ByVal request As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest) As OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConDByDocument", ReplyAction:="*")>  _
    Function findAeCApiConDByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCApiConEByDocumentPortType")>  _
Public Interface findAeCApiConEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCApiConEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiConEByDocument(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest) As OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByDocument", ReplyAction:="*")>  _
    Function findAeCApiConEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse)
End Interface

''' <summary>
''' Unlike findAeAAssetEByKey, this by-key lookup replies with a class named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCApiConEByKeyPortType")>  _
Public Interface findAeCApiConEByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCApiConEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiConEByKey(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByKeyRequest) As OnlineForms.QUADALIN.findAeCApiConEByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiConEByKey", ReplyAction:="*")>  _
    Function findAeCApiConEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByKeyResponse)
End Interface

''' <summary>
''' Replies with templateAeCApiPrjEResponse, following the same template naming as the asset by-key
''' lookup rather than the operation name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCApiPrjEByKeyPortType")>  _
Public Interface findAeCApiPrjEByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCApiPrjEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCApiPrjEByKey(ByVal request As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest) As OnlineForms.QUADALIN.templateAeCApiPrjEResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCApiPrjEByKey", ReplyAction:="*")>  _
    Function findAeCApiPrjEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiPrjEResponse)
End Interface

''' <summary>
''' Together with findAeCConEByKeyPortType this forms a Document and Key pair, each with its own
''' request and reply classes named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCConEByDocumentPortType")>  _
Public Interface findAeCConEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCConEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCConEByDocument(ByVal request As OnlineForms.QUADALIN.findAeCConEByDocumentRequest) As OnlineForms.QUADALIN.findAeCConEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByDocument", ReplyAction:="*")>  _
    Function findAeCConEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCConEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConEByDocumentResponse)
End Interface

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCConEByKeyPortType")>  _
Public Interface findAeCConEByKeyPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCConEByKey", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCConEByKey(ByVal request As OnlineForms.QUADALIN.findAeCConEByKeyRequest) As OnlineForms.QUADALIN.findAeCConEByKeyResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConEByKey", ReplyAction:="*")>  _
    Function findAeCConEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeCConEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConEByKeyResponse)
End Interface

''' <summary>
''' The invoice lookup follows the common layout, with its request and reply named after the
''' operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCConInvoiceCByDocumentPortType")>  _
Public Interface findAeCConInvoiceCByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCConInvoiceCByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCConInvoiceCByDocument(ByVal request As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest) As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCConInvoiceCByDocument", ReplyAction:="*")>  _
    Function findAeCConInvoiceCByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse)
End Interface

''' <summary>
''' Another document lookup; apart from the names, its action, fault contract and Async pairing
''' match the contracts above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCInvDByDocumentPortType")>  _
Public Interface findAeCInvDByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCInvDByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCInvDByDocument(ByVal request As OnlineForms.QUADALIN.findAeCInvDByDocumentRequest) As OnlineForms.QUADALIN.findAeCInvDByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCInvDByDocument", ReplyAction:="*")>  _
    Function findAeCInvDByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCInvDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCInvDByDocumentResponse)
End Interface

''' <summary>
''' Action matching is an exact string comparison, so the lowercase p in findAeCp must be kept as
''' written in this and the following contracts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCpCompStatusEByDocumentPortType")>  _
Public Interface findAeCpCompStatusEByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCpCompStatusEByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpCompStatusEByDocument(ByVal request As OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentRequest) As OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpCompStatusEByDocument", ReplyAction:="*")>  _
    Function findAeCpCompStatusEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpCompStatusEByDocumentResponse)
End Interface

''' <summary>
''' The name differs from findAeCpPrjCompByDocument only by Acct, and each has its own Action,
''' request and reply classes, so the two cannot be swapped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCpPrjCompAcctByDocumentPortType")>  _
Public Interface findAeCpPrjCompAcctByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCpPrjCompAcctByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjCompAcctByDocument(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentRequest) As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentResponse
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompAcctByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjCompAcctByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompAcctByDocumentResponse)
End Interface

''' <summary>
''' The last contract here, laid out like the others, with a blocking method and a Task-returning
''' twin sharing one Action.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.ServiceContractAttribute([Namespace]:="http://maximus.com/assetworks/fmax-wsdl", ConfigurationName:="QUADALIN.findAeCpPrjCompByDocumentPortType")>  _
Public Interface findAeCpPrjCompByDocumentPortType
    
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
     System.ServiceModel.FaultContractAttribute(GetType(OnlineForms.QUADALIN.exception), Action:="findAeCpPrjCompByDocument", Name:="exception", [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
    Function findAeCpPrjCompByDocument(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest) As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse
    
    ''' <summary>
    ''' The Task completes with findAeCpPrjCompByDocumentResponse, the same reply class as the
    ''' blocking call.
    ''' </summary>
    <System.ServiceModel.OperationContractAttribute(Action:="findAeCpPrjCompByDocument", ReplyAction:="*")>  _
    Function findAeCpPrjCompByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse)
End Interface
