' Proxy and message classes for calling several SOAP operations through WCF. Each PortTypeClient
' class wraps a caller's payload object in a Request message contract, sends it over ClientBase's
' channel, and unwraps the result from the response message. The payload classes are XmlSerializer
' data objects. Each holds a record or task array, in two cases also a sort list, plus a facade
' attribute, and raises PropertyChanged on every set. Each of the four operations has a
' synchronous form that returns the unwrapped array or success value, and an Async form that
' returns the whole response in a Task.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.ServiceModel


''' <summary>
''' Client proxy for findAeSBldCZoneCodeByDocument. Channel creation and lifetime come from
''' ClientBase, so an instance is closed or disposed like any ClientBase. Once its channel faults,
''' further calls through the same instance fail, and a new client is needed.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeSBldCZoneCodeByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for this contract in the application configuration. ClientBase
    ''' fails here if the configuration holds no endpoint, or several endpoints, for the contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, which is needed when more than one
    ''' endpoint serves this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration entry but replaces its address
    ''' with the given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code with no configuration lookup, so both binding and address
    ''' must be supplied.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract operation, hidden from IntelliSense by the Advanced
    ''' state. It is the only path by which the synchronous wrapper below reaches the network.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSBldCZoneCodeByDocumentPortType_findAeSBldCZoneCodeByDocument(ByVal request As OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentRequest) As OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentResponse Implements OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentPortType.findAeSBldCZoneCodeByDocument
        Return MyBase.Channel.findAeSBldCZoneCodeByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload in a request message, sends it through the interface implementation above,
    ''' and returns only the aeSBldCZoneCodeList array from the reply.
    ''' </summary>
    Public Function findAeSBldCZoneCodeByDocument(ByVal findAeSBldCZoneCodeByDocument1 As OnlineForms.MiviRa.findAeSBldCZoneCodeByDocument) As OnlineForms.MiviRa.AeSBldCZoneCodeType()
        Dim inValue As OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentRequest = New OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentRequest()
        inValue.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument1
        ' The interface member is exposed on this class only under its long MiviRa_ name, so the
        ' cast to the port type is what reaches it through the contract member name.
        Dim retVal As OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentPortType).findAeSBldCZoneCodeByDocument(inValue)
        ' The response wrapper is dropped here, and callers see only the array field exactly as it
        ' was deserialized.
        Return retVal.aeSBldCZoneCodeList
    End Function
    
    ''' <summary>
    ''' Async counterpart of the explicit implementation. The channel hands back a Task that
    ''' completes when the reply arrives, and a fault surfaces when that Task is awaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSBldCZoneCodeByDocumentPortType_findAeSBldCZoneCodeByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentResponse) Implements OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentPortType.findAeSBldCZoneCodeByDocumentAsync
        Return MyBase.Channel.findAeSBldCZoneCodeByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the whole response message inside the Task, so
    ''' callers read aeSBldCZoneCodeList from the result themselves.
    ''' </summary>
    Public Function findAeSBldCZoneCodeByDocumentAsync(ByVal findAeSBldCZoneCodeByDocument As OnlineForms.MiviRa.findAeSBldCZoneCodeByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentRequest = New OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentRequest()
        inValue.findAeSBldCZoneCodeByDocument = findAeSBldCZoneCodeByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeSBldCZoneCodeByDocumentPortType).findAeSBldCZoneCodeByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the update operation. XmlSerializer writes it as an anonymous element type in the
''' service namespace, with aePProE as its child element and facade as an XML attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAePProE
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned. While Nothing, the aePProE child element is left out of the
    ''' serialized XML.
    ''' </summary>
    Private aePProEField As AePProEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backing flag for XmlSerializer's Specified pattern on facade. It starts False.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The constructor presets facade to WORKMGT. Because facadeSpecified stays False, the
    ''' attribute is still not written until the caller sets facadeSpecified to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Order:=0 fixes the element's position in the sequence. Once one member of a type uses Order,
    ''' XmlSerializer requires it on every serialized element of that type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePProE() As AePProEType
        Get
            Return Me.aePProEField
        End Get
        Set
            Me.aePProEField = value
            ' Raises the event on each assignment, even when the new value equals the old one,
            ' since no comparison is made.
            Me.RaisePropertyChanged("aePProE")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer finds it by name to decide
    ''' whether facade is emitted, and sets it when facade is present during deserialization.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Every property setter notifies the handlers attached here. With no handlers attached,
    ''' RaiseEvent does nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived type can raise the same notification for properties it adds. The
    ''' string passed must equal the property name for bound listeners to react.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' With IsWrapped false, the single body member is written straight into the SOAP body rather than
''' inside an extra wrapper element, so the body element is the payload itself.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAePProERequest
    
    ''' <summary>
    ''' Uses the same namespace as the payload's XmlType. Order 0 makes it the first and only body
    ''' part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePProE As OnlineForms.MiviRa.updateAePProE
    
    ''' <summary>
    ''' Leaves updateAePProE as Nothing. The convenience client methods fill it immediately after
    ''' construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' One-step construction for callers that build the request message themselves and pass it to
    ''' the explicit interface method.
    ''' </summary>
    Public Sub New(ByVal updateAePProE As OnlineForms.MiviRa.updateAePProE)
        MyBase.New
        Me.updateAePProE = updateAePProE
    End Sub
End Class

''' <summary>
''' Client proxy for updateAePProE. Its contract reply type is updateAePPhsPredResponse, the same
''' response class the msProjectImport client uses, and only its success member is surfaced by the
''' convenience method.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAePProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAePProEPortType)
    Implements OnlineForms.MiviRa.updateAePProEPortType
    
    ''' <summary>
    ''' Same endpoint resolution as the other clients, but looked up for the updateAePProEPortType
    ''' contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Code-only construction with an explicit binding and address, bypassing configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Sends the request message and returns the shared updateAePPhsPredResponse message as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAePProEPortType_updateAePProE(ByVal request As OnlineForms.MiviRa.updateAePProERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAePProEPortType.updateAePProE
        Return MyBase.Channel.updateAePProE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, invokes the contract through the interface cast, and returns only the
    ''' success member of the reply.
    ''' </summary>
    Public Function updateAePProE(ByVal updateAePProE1 As OnlineForms.MiviRa.updateAePProE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAePProERequest = New OnlineForms.MiviRa.updateAePProERequest()
        inValue.updateAePProE = updateAePProE1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAePProEPortType).updateAePProE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAePProEPortType_updateAePProEAsync(ByVal request As OnlineForms.MiviRa.updateAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAePProEPortType.updateAePProEAsync
        Return MyBase.Channel.updateAePProEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole updateAePPhsPredResponse Task, so callers read success after awaiting it.
    ''' </summary>
    Public Function updateAePProEAsync(ByVal updateAePProE As OnlineForms.MiviRa.updateAePProE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAePProERequest = New OnlineForms.MiviRa.updateAePProERequest()
        inValue.updateAePProE = updateAePProE
        Return CType(Me,OnlineForms.MiviRa.updateAePProEPortType).updateAePProEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for msProjectImport. It carries an array of MsProjectTaskType, written as a
''' msProjectTaskList element whose children are each named msProjectTask, plus the facade
''' attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class msProjectImport
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' When Nothing, the list element is omitted from the XML. A zero-length array instead writes
    ''' an empty list element.
    ''' </summary>
    Private msProjectTaskListField() As MsProjectTaskType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to WS. As in the other payloads, the value is sent only once
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.WS
    End Sub
    
    ''' <summary>
    ''' IsNullable:=false means a Nothing entry in the array is not written as an xsi:nil
    ''' msProjectTask element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("msProjectTask", IsNullable:=false)>  _
    Public Property msProjectTaskList() As MsProjectTaskType()
        Get
            Return Me.msProjectTaskListField
        End Get
        Set
            ' Stores the array reference itself. Changing items inside the array raises no
            ' PropertyChanged; only assigning a new array does.
            Me.msProjectTaskListField = value
            Me.RaisePropertyChanged("msProjectTaskList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same notification helper as the other payload classes. Each class declares its own copy
    ''' because none shares a base type beyond Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract, so the msProjectImport payload element is the SOAP body content
''' directly.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class msProjectImportRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public msProjectImport As OnlineForms.MiviRa.msProjectImport
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the request in one step, for callers that use the explicit interface method.
    ''' </summary>
    Public Sub New(ByVal msProjectImport As OnlineForms.MiviRa.msProjectImport)
        MyBase.New
        Me.msProjectImport = msProjectImport
    End Sub
End Class

''' <summary>
''' Client proxy for msProjectImport. Like the update client, it receives an
''' updateAePPhsPredResponse and reduces it to success in the synchronous form.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class msProjectImportPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.msProjectImportPortType)
    Implements OnlineForms.MiviRa.msProjectImportPortType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client from an explicit binding and address without reading configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Returns the full reply message for callers that need more than the success member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_msProjectImportPortType_msProjectImport(ByVal request As OnlineForms.MiviRa.msProjectImportRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.msProjectImportPortType.msProjectImport
        Return MyBase.Channel.msProjectImport(request)
    End Function
    
    ''' <summary>
    ''' Builds msProjectImportRequest around the payload, sends it through the contract, and returns
    ''' retVal.success.
    ''' </summary>
    Public Function msProjectImport(ByVal msProjectImport1 As OnlineForms.MiviRa.msProjectImport) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.msProjectImportRequest = New OnlineForms.MiviRa.msProjectImportRequest()
        inValue.msProjectImport = msProjectImport1
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.msProjectImportPortType).msProjectImport(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_msProjectImportPortType_msProjectImportAsync(ByVal request As OnlineForms.MiviRa.msProjectImportRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.msProjectImportPortType.msProjectImportAsync
        Return MyBase.Channel.msProjectImportAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form returns the full response Task, unlike the synchronous form above.
    ''' </summary>
    Public Function msProjectImportAsync(ByVal msProjectImport As OnlineForms.MiviRa.msProjectImport) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.msProjectImportRequest = New OnlineForms.MiviRa.msProjectImportRequest()
        inValue.msProjectImport = msProjectImport
        Return CType(Me,OnlineForms.MiviRa.msProjectImportPortType).msProjectImportAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for findAeCApiConEByDocument. It holds an aeCApiConE record as element 0, an optional
''' sort list as element 1, and the facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCApiConEByDocument
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCApiConEField As AeCApiConEType
    
    ''' <summary>
    ''' Each SortObjectType entry is written as a sortOrder child of a list element, in array order.
    ''' A Nothing array omits the list element entirely.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to PURCHASING. It is not sent while facadeSpecified is False.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiConE() As AeCApiConEType
        Get
            Return Me.aeCApiConEField
        End Get
        Set
            Me.aeCApiConEField = value
            Me.RaisePropertyChanged("aeCApiConE")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 places the sort list after aeCApiConE in the element sequence, matching the
    ''' XmlElement Order:=0 above.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message contract for findAeCApiConEByDocument. Being unwrapped, the payload is the body
''' element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCApiConEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCApiConEByDocument As OnlineForms.MiviRa.findAeCApiConEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeCApiConEByDocument As OnlineForms.MiviRa.findAeCApiConEByDocument)
        MyBase.New
        Me.findAeCApiConEByDocument = findAeCApiConEByDocument
    End Sub
End Class

''' <summary>
''' Response message contract. Being unwrapped, the aeCApiConEList array is read directly from the
''' SOAP body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCApiConEByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is expected as an aeCApiConE item under the list element. IsNullable:=false
    ''' means entries are not written as xsi:nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConE", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCApiConEList() As OnlineForms.MiviRa.AeCApiConEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets the array be supplied in one step when the response object is constructed directly.
    ''' </summary>
    Public Sub New(ByVal aeCApiConEList() As OnlineForms.MiviRa.AeCApiConEType)
        MyBase.New
        Me.aeCApiConEList = aeCApiConEList
    End Sub
End Class

''' <summary>
''' Client proxy for findAeCApiConEByDocument, with the same constructor set and sync/async pairing
''' as the other clients.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCApiConEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeCApiConEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeCApiConEByDocumentPortType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit contract implementation that forwards the request message to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCApiConEByDocumentPortType_findAeCApiConEByDocument(ByVal request As OnlineForms.MiviRa.findAeCApiConEByDocumentRequest) As OnlineForms.MiviRa.findAeCApiConEByDocumentResponse Implements OnlineForms.MiviRa.findAeCApiConEByDocumentPortType.findAeCApiConEByDocument
        Return MyBase.Channel.findAeCApiConEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, sends it through the interface cast, and returns only the aeCApiConEList
    ''' array.
    ''' </summary>
    Public Function findAeCApiConEByDocument(ByVal findAeCApiConEByDocument1 As OnlineForms.MiviRa.findAeCApiConEByDocument) As OnlineForms.MiviRa.AeCApiConEType()
        Dim inValue As OnlineForms.MiviRa.findAeCApiConEByDocumentRequest = New OnlineForms.MiviRa.findAeCApiConEByDocumentRequest()
        inValue.findAeCApiConEByDocument = findAeCApiConEByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeCApiConEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeCApiConEByDocumentPortType).findAeCApiConEByDocument(inValue)
        ' The response object is discarded, and the array field is handed back exactly as
        ' deserialized.
        Return retVal.aeCApiConEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCApiConEByDocumentPortType_findAeCApiConEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeCApiConEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCApiConEByDocumentResponse) Implements OnlineForms.MiviRa.findAeCApiConEByDocumentPortType.findAeCApiConEByDocumentAsync
        Return MyBase.Channel.findAeCApiConEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response Task, so the caller extracts aeCApiConEList after awaiting it.
    ''' </summary>
    Public Function findAeCApiConEByDocumentAsync(ByVal findAeCApiConEByDocument As OnlineForms.MiviRa.findAeCApiConEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCApiConEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeCApiConEByDocumentRequest = New OnlineForms.MiviRa.findAeCApiConEByDocumentRequest()
        inValue.findAeCApiConEByDocument = findAeCApiConEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeCApiConEByDocumentPortType).findAeCApiConEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for findAeCConInvoiceCByDocument, with the same shape as findAeCApiConEByDocument: an
''' aeCConInvoiceC record, an optional sortOrder list and a facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCConInvoiceCByDocument
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCConInvoiceCField As AeCConInvoiceCType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to STATUS. Without facadeSpecified set to True, the attribute is still
        ' omitted.
        Me.facadeField = FacadeType.STATUS
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCConInvoiceC() As AeCConInvoiceCType
        Get
            Return Me.aeCConInvoiceCField
        End Get
        Set
            Me.aeCConInvoiceCField = value
            Me.RaisePropertyChanged("aeCConInvoiceC")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 puts the sort list after aeCConInvoiceC. Each entry is written as a sortOrder
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Record type used by findAeCConInvoiceCByDocument. Unlike the payload classes, it is a named XML
''' type rather than anonymous, and it has no facade attribute or constructor defaults.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCConInvoiceCType
    Inherits System.Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing by default, in which case the attributes element is omitted.
    ''' </summary>
    Private attributesField As AeCConInvoiceCTypeAttributes
    
    ''' <summary>
    ''' Nothing by default. Order:=1 places the details element after attributes when both are set.
    ''' </summary>
    Private detailsField As AeCConInvoiceCTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConInvoiceCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConInvoiceCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by both setters on every assignment. No equality check suppresses repeat values.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
