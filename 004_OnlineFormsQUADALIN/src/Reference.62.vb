' Declares SOAP client proxies and XML message types for four remote operations: saveAdjustment,
' updateAeXSubE, findAeLShpEByDocument and updateAeSUsrD. A caller fills a payload object, and the
' proxy's convenience method wraps it in a request message contract. It then dispatches through
' the explicit interface member to ClientBase.Channel and unwraps one field of the response. The
' saveAdjustment, updateAeXSubE and updateAeSUsrD operations all reply with
' updateAePPhsPredResponse and hand back its success member, while the find operation hands back
' an array. Payload classes raise PropertyChanged on every set, and their facade attribute goes on
' the wire only when facadeSpecified is True.
Option Strict On
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System.CodeDom.Compiler
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Threading.Tasks
Imports System.ServiceModel


''' <summary>
''' Proxy for the saveAdjustment operation. Each instance owns the channel that ClientBase builds
''' for it, so callers should Close it, or Abort it after a fault, when finished.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class saveAdjustmentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of Global.OnlineForms.QUADALIN.saveAdjustmentPortType)
    Implements Global.OnlineForms.QUADALIN.saveAdjustmentPortType
    
    ''' <summary>
    ''' Takes binding and address from the single endpoint in application configuration that matches
    ''' the contract. ClientBase fails here when there is no matching endpoint, or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configuration endpoint element by its name, which lets one configuration hold
    ''' several endpoints for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding from the named configuration element but replaces its address with the
    ''' given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file at all: binding and address come entirely from the caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract member; it takes and returns the full message
    ''' contracts. MyBase.Channel is created and opened on first use, so the first call also pays
    ''' for channel setup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_saveAdjustmentPortType_saveAdjustment(ByVal request As Global.OnlineForms.QUADALIN.saveAdjustmentRequest) As Global.OnlineForms.QUADALIN.updateAePPhsPredResponse Implements Global.OnlineForms.QUADALIN.saveAdjustmentPortType.saveAdjustment
        Return MyBase.Channel.saveAdjustment(request)
    End Function
    
    ''' <summary>
    ''' Convenience form that hides the message contracts: it wraps the payload in a new
    ''' saveAdjustmentRequest, sends it, and returns only the success member of the reply.
    ''' </summary>
    Public Function saveAdjustment(ByVal saveAdjustment1 As Global.OnlineForms.QUADALIN.saveAdjustment) As Global.OnlineForms.QUADALIN.success
        Dim inValue As Global.OnlineForms.QUADALIN.saveAdjustmentRequest = New Global.OnlineForms.QUADALIN.saveAdjustmentRequest()
        inValue.saveAdjustment = saveAdjustment1
        ' The contract member is exposed under a different public name, so casting Me to the
        ' interface is how this reaches the implementation above and, through it, the channel.
        Dim retVal As Global.OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, Global.OnlineForms.QUADALIN.saveAdjustmentPortType).saveAdjustment(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the request-level call; the returned task completes when the
    ''' service reply has been read.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_saveAdjustmentPortType_saveAdjustmentAsync(ByVal request As Global.OnlineForms.QUADALIN.saveAdjustmentRequest) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements Global.OnlineForms.QUADALIN.saveAdjustmentPortType.saveAdjustmentAsync
        Return MyBase.Channel.saveAdjustmentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this returns the whole response task rather than unwrapping
    ''' success, so callers read retVal.success themselves after awaiting.
    ''' </summary>
    Public Function saveAdjustmentAsync(ByVal saveAdjustment As Global.OnlineForms.QUADALIN.saveAdjustment) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As Global.OnlineForms.QUADALIN.saveAdjustmentRequest = New Global.OnlineForms.QUADALIN.saveAdjustmentRequest()
        inValue.saveAdjustment = saveAdjustment
        Return CType(Me, Global.OnlineForms.QUADALIN.saveAdjustmentPortType).saveAdjustmentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload of the updateAeXSubE operation. AnonymousType means the XML type has no name of its own
''' and appears only as the content of its element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeXSubE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record being updated; Nothing until assigned, and then no aeXSubE element is written.
    ''' </summary>
    Private aeXSubEField As AeXSubEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Defaults to False, so the facade attribute is left out of outgoing XML until a caller sets
    ''' facadeSpecified.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Sets a default facade of SYSADMIN, but that value is only sent if facadeSpecified is
        ' also set to True.
        Me.facadeField = FacadeType.SYSADMIN
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes this element's position inside the payload element for the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeXSubE() As AeXSubEType
        Get
            Return Me.aeXSubEField
        End Get
        Set
            Me.aeXSubEField = value
            Me.RaisePropertyChanged("aeXSubE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the payload element, not as a child element.
    ''' </summary>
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
    ''' XmlSerializer treats a property named facadeSpecified as the switch for facade. When writing
    ''' it emits facade only if this is True, and when reading it sets this True if the attribute
    ''' was present. For example, new updateAeXSubE() with facade left at SYSADMIN sends no facade
    ''' attribute at all.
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
    ''' Lets bound views or other listeners learn that any of the three properties changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by every setter with the property's own name. No equality check is made, so assigning
    ''' the same value raises the event again, and RaiseEvent does nothing when no handler is
    ''' attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for updateAeXSubE. IsWrapped false means the payload element itself becomes the
''' SOAP body, with no extra operation wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeXSubERequest
    
    ''' <summary>
    ''' The single body part. Its namespace and Order control where and under which element name the
    ''' payload appears in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeXSubE As Global.OnlineForms.QUADALIN.updateAeXSubE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build the request in one step from an already filled payload.
    ''' </summary>
    Public Sub New(ByVal updateAeXSubE As Global.OnlineForms.QUADALIN.updateAeXSubE)
        MyBase.New
        Me.updateAeXSubE = updateAeXSubE
    End Sub
End Class

''' <summary>
''' Proxy for the updateAeXSubE operation. Its constructors and call pattern match
''' saveAdjustmentPortTypeClient, and it shares the updateAePPhsPredResponse reply type.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAeXSubEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of Global.OnlineForms.QUADALIN.updateAeXSubEPortType)
    Implements Global.OnlineForms.QUADALIN.updateAeXSubEPortType
    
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
    ''' Request-level contract member. It passes the message contract straight to the channel, which
    ''' serializes and sends it and blocks until the reply arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeXSubEPortType_updateAeXSubE(ByVal request As Global.OnlineForms.QUADALIN.updateAeXSubERequest) As Global.OnlineForms.QUADALIN.updateAePPhsPredResponse Implements Global.OnlineForms.QUADALIN.updateAeXSubEPortType.updateAeXSubE
        Return MyBase.Channel.updateAeXSubE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload in a fresh updateAeXSubERequest, calls through the interface member, and
    ''' returns just the success part of the reply.
    ''' </summary>
    Public Function updateAeXSubE(ByVal updateAeXSubE1 As Global.OnlineForms.QUADALIN.updateAeXSubE) As Global.OnlineForms.QUADALIN.success
        Dim inValue As Global.OnlineForms.QUADALIN.updateAeXSubERequest = New Global.OnlineForms.QUADALIN.updateAeXSubERequest()
        inValue.updateAeXSubE = updateAeXSubE1
        Dim retVal As Global.OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, Global.OnlineForms.QUADALIN.updateAeXSubEPortType).updateAeXSubE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeXSubEPortType_updateAeXSubEAsync(ByVal request As Global.OnlineForms.QUADALIN.updateAeXSubERequest) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements Global.OnlineForms.QUADALIN.updateAeXSubEPortType.updateAeXSubEAsync
        Return MyBase.Channel.updateAeXSubEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response task; success must be read from the completed result.
    ''' </summary>
    Public Function updateAeXSubEAsync(ByVal updateAeXSubE As Global.OnlineForms.QUADALIN.updateAeXSubE) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As Global.OnlineForms.QUADALIN.updateAeXSubERequest = New Global.OnlineForms.QUADALIN.updateAeXSubERequest()
        inValue.updateAeXSubE = updateAeXSubE
        Return CType(Me, Global.OnlineForms.QUADALIN.updateAeXSubEPortType).updateAeXSubEAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload for findAeLShpEByDocument. It carries a sample record to match, an optional sort
''' list, and a facade defaulting to SHOP.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeLShpEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeLShpEField As AeLShpEType
    
    ''' <summary>
    ''' Sort specification as an array; Nothing until assigned.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' SHOP is the default facade here, but as with the other payloads it reaches the wire only
        ' when facadeSpecified is True.
        Me.facadeField = FacadeType.SHOP
    End Sub
    
    ''' <summary>
    ''' Order 0 puts the record element before the sort list in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeLShpE() As AeLShpEType
        Get
            Return Me.aeLShpEField
        End Get
        Set
            Me.aeLShpEField = value
            Me.RaisePropertyChanged("aeLShpE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a list wrapper element holding one sortOrder element per array item, after the
    ''' record because of Order 1. A Nothing array writes no list element, while an empty array
    ''' writes an empty one.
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
    
    ''' <summary>
    ''' Same Specified switch as in the other payloads: False by default, so facade is omitted from
    ''' the request.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised by each setter, including when list is replaced with a new array; changes made inside
    ''' the existing array raise nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract for the find operation, so the query payload element is the body
''' itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeLShpEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeLShpEByDocument As Global.OnlineForms.QUADALIN.findAeLShpEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeLShpEByDocument As Global.OnlineForms.QUADALIN.findAeLShpEByDocument)
        MyBase.New
        Me.findAeLShpEByDocument = findAeLShpEByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped reply of the find operation; its only body part is the list of matching records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeLShpEByDocumentResponse
    
    ''' <summary>
    ''' Read from a wrapper element whose children are each named aeLShpE, one per array item.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeLShpE", IsNullable:=false)>  _
    Public aeLShpEList() As AeLShpEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference it is given as is.
    ''' </summary>
    Public Sub New(ByVal aeLShpEList() As AeLShpEType)
        MyBase.New
        Me.aeLShpEList = aeLShpEList
    End Sub
End Class

''' <summary>
''' Proxy for findAeLShpEByDocument. It differs from the update proxies in that the reply carries
''' data, an array of AeLShpEType, rather than a success value.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeLShpEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of Global.OnlineForms.QUADALIN.findAeLShpEByDocumentPortType)
    Implements Global.OnlineForms.QUADALIN.findAeLShpEByDocumentPortType
    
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
    ''' Passes the request contract to the channel and returns the deserialized response contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeLShpEByDocumentPortType_findAeLShpEByDocument(ByVal request As Global.OnlineForms.QUADALIN.findAeLShpEByDocumentRequest) As Global.OnlineForms.QUADALIN.findAeLShpEByDocumentResponse Implements Global.OnlineForms.QUADALIN.findAeLShpEByDocumentPortType.findAeLShpEByDocument
        Return MyBase.Channel.findAeLShpEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the query, calls through the interface member, and returns the response's aeLShpEList
    ''' array itself, not a copy, so callers get whatever the reply deserialized to.
    ''' </summary>
    Public Function findAeLShpEByDocument(ByVal findAeLShpEByDocument1 As Global.OnlineForms.QUADALIN.findAeLShpEByDocument) As Global.OnlineForms.QUADALIN.AeLShpEType()
        Dim inValue As Global.OnlineForms.QUADALIN.findAeLShpEByDocumentRequest = New Global.OnlineForms.QUADALIN.findAeLShpEByDocumentRequest()
        inValue.findAeLShpEByDocument = findAeLShpEByDocument1
        Dim retVal As Global.OnlineForms.QUADALIN.findAeLShpEByDocumentResponse = CType(Me, Global.OnlineForms.QUADALIN.findAeLShpEByDocumentPortType).findAeLShpEByDocument(inValue)
        Return retVal.aeLShpEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeLShpEByDocumentPortType_findAeLShpEByDocumentAsync(ByVal request As Global.OnlineForms.QUADALIN.findAeLShpEByDocumentRequest) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.findAeLShpEByDocumentResponse) Implements Global.OnlineForms.QUADALIN.findAeLShpEByDocumentPortType.findAeLShpEByDocumentAsync
        Return MyBase.Channel.findAeLShpEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the full response contract; callers take aeLShpEList from its result
    ''' after awaiting.
    ''' </summary>
    Public Function findAeLShpEByDocumentAsync(ByVal findAeLShpEByDocument As Global.OnlineForms.QUADALIN.findAeLShpEByDocument) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.findAeLShpEByDocumentResponse)
        Dim inValue As Global.OnlineForms.QUADALIN.findAeLShpEByDocumentRequest = New Global.OnlineForms.QUADALIN.findAeLShpEByDocumentRequest()
        inValue.findAeLShpEByDocument = findAeLShpEByDocument
        Return CType(Me, Global.OnlineForms.QUADALIN.findAeLShpEByDocumentPortType).findAeLShpEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload of the updateAeSUsrD operation. It has the same shape as updateAeXSubE but a different
''' record type and a default facade of SPACE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeSUsrD
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSUsrDField As AeSUsrDType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' False by default, so SPACE is only a local default and not sent until facadeSpecified is
    ''' set.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSUsrD() As AeSUsrDType
        Get
            Return Me.aeSUsrDField
        End Get
        Set
            Me.aeSUsrDField = value
            Me.RaisePropertyChanged("aeSUsrD")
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
    ''' XmlSerializer emits facade only when this is True and sets it True when facade is read from
    ''' incoming XML.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract carrying the updateAeSUsrD payload as the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeSUsrDRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSUsrD As Global.OnlineForms.QUADALIN.updateAeSUsrD
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeSUsrD As Global.OnlineForms.QUADALIN.updateAeSUsrD)
        MyBase.New
        Me.updateAeSUsrD = updateAeSUsrD
    End Sub
End Class

''' <summary>
''' Proxy for updateAeSUsrD, following the same construction rules and call pattern as the other
''' update proxies.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAeSUsrDPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of Global.OnlineForms.QUADALIN.updateAeSUsrDPortType)
    Implements Global.OnlineForms.QUADALIN.updateAeSUsrDPortType
    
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
    ''' Request-level member; the reply comes back as updateAePPhsPredResponse, like the other
    ''' update operations in this file.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeSUsrDPortType_updateAeSUsrD(ByVal request As Global.OnlineForms.QUADALIN.updateAeSUsrDRequest) As Global.OnlineForms.QUADALIN.updateAePPhsPredResponse Implements Global.OnlineForms.QUADALIN.updateAeSUsrDPortType.updateAeSUsrD
        Return MyBase.Channel.updateAeSUsrD(request)
    End Function
    
    ''' <summary>
    ''' Builds the request from the payload, sends it through the interface member, and unwraps
    ''' success.
    ''' </summary>
    Public Function updateAeSUsrD(ByVal updateAeSUsrD1 As Global.OnlineForms.QUADALIN.updateAeSUsrD) As Global.OnlineForms.QUADALIN.success
        Dim inValue As Global.OnlineForms.QUADALIN.updateAeSUsrDRequest = New Global.OnlineForms.QUADALIN.updateAeSUsrDRequest()
        inValue.updateAeSUsrD = updateAeSUsrD1
        Dim retVal As Global.OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, Global.OnlineForms.QUADALIN.updateAeSUsrDPortType).updateAeSUsrD(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeSUsrDPortType_updateAeSUsrDAsync(ByVal request As Global.OnlineForms.QUADALIN.updateAeSUsrDRequest) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements Global.OnlineForms.QUADALIN.updateAeSUsrDPortType.updateAeSUsrDAsync
        Return MyBase.Channel.updateAeSUsrDAsync(request)
    End Function
    
    ''' <summary>
    ''' Asynchronous form that returns the response task without unwrapping success.
    ''' </summary>
    Public Function updateAeSUsrDAsync(ByVal updateAeSUsrD As Global.OnlineForms.QUADALIN.updateAeSUsrD) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As Global.OnlineForms.QUADALIN.updateAeSUsrDRequest = New Global.OnlineForms.QUADALIN.updateAeSUsrDRequest()
        inValue.updateAeSUsrD = updateAeSUsrD
        Return CType(Me, Global.OnlineForms.QUADALIN.updateAeSUsrDPortType).updateAeSUsrDAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for an update of an AeSFndCType record, whose facade defaults to FINANCE. No request
''' contract or proxy for it appears alongside.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeSFndC
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSFndCField As AeSFndCType
    
    ''' <summary>
    ''' Serialized only when facadeSpecified is True, so the constructor's FINANCE value stays local
    ''' until then.
    ''' </summary>
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFndC() As AeSFndCType
        Get
            Return Me.aeSFndCField
        End Get
        Set
            Me.aeSFndCField = value
            Me.RaisePropertyChanged("aeSFndC")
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
    ''' XmlSerializer switch for facade: False by default, so the attribute is omitted; it is set
    ''' True when facade is present in XML being read.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named XML type, unlike the anonymous payload types, so other schema types can refer to it by
''' name. It holds two parts: attributes first, then details.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' There is no constructor, so this and detailsField start as Nothing, and a Nothing part is
    ''' left out of the XML.
    ''' </summary>
    Private attributesField As AeSFndCTypeAttributes
    
    Private detailsField As AeSFndCTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSFndCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes, which the serializer relies on when reading and
    ''' writing the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSFndCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by both setters. It fires on every assignment, even when attributes or details is set
    ''' to the object it already holds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
