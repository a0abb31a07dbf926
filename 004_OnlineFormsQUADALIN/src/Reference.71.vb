' Defines client proxies and XML payload classes for a set of SOAP operations. Each client class
' wraps one operation: a convenience method puts the caller's payload object into an unwrapped
' request message and sends it through the class's own interface implementation to the channel
' that ClientBase opens, and the synchronous form returns one member of the response. The payload
' classes carry XML serialization attributes that fix element order, which members become XML
' attributes, and the namespace. Every property setter raises PropertyChanged so bound views can
' follow edits. Each facade property is paired with a facadeSpecified flag that XmlSerializer
' checks, so a facade value is written only once that flag is True.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization



''' <summary>
''' Request message for the document lookup. IsWrapped is false, so the single body member goes
''' straight into the SOAP body with no extra wrapper element around the payload.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePProEByDocumentRequest
    
    ''' <summary>
    ''' A public field rather than a property, so the client's convenience methods assign it
    ''' directly. Order 0 makes it the first body part, and as the only member it is the whole body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePProEByDocument As findAePProEByDocument
    
    ''' <summary>
    ''' Leaves the payload Nothing. The client methods below use this constructor and then assign
    ''' the field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference passed in, so later changes to that payload object before sending are
    ''' seen in the message.
    ''' </summary>
    Public Sub New(ByVal findAePProEByDocument As findAePProEByDocument)
        MyBase.New
        Me.findAePProEByDocument = findAePProEByDocument
    End Sub
End Class

''' <summary>
''' Typed proxy for the document lookup port. ClientBase supplies channel creation, configuration
''' lookup and lifetime (Open, Close, Abort). This class only forwards calls and packs or unpacks
''' messages.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePProEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePProEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAePProEByDocumentPortType
    
    ''' <summary>
    ''' Relies on the application configuration holding an endpoint for this contract. ClientBase
    ''' resolves it when the channel factory is built.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The string address replaces the configured address, while binding and behaviors still come
    ''' from the named endpoint entry.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration at all, because binding and address are both supplied in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the port-type operation, hidden from IntelliSense by
    ''' EditorBrowsable Advanced. It hands the message to Channel, which ClientBase creates on first
    ''' access and reuses afterwards.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePProEByDocumentPortType_findAePProEByDocument(ByVal request As OnlineForms.QUADALIN.findAePProEByDocumentRequest) As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse Implements OnlineForms.QUADALIN.findAePProEByDocumentPortType.findAePProEByDocument
        Return MyBase.Channel.findAePProEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience form taking only the payload. It builds the request message, sends it through
    ''' the interface implementation above and returns just the aePProEList member, so other parts
    ''' of the response are not exposed here.
    ''' </summary>
    Public Function findAePProEByDocument(ByVal findAePProEByDocument1 As OnlineForms.QUADALIN.findAePProEByDocument) As OnlineForms.QUADALIN.AePProEType()
        Dim inValue As OnlineForms.QUADALIN.findAePProEByDocumentRequest = New OnlineForms.QUADALIN.findAePProEByDocumentRequest()
        inValue.findAePProEByDocument = findAePProEByDocument1
        ' The cast to the interface is needed because the implementing method has a different
        ' public name. Calling through the interface reaches
        ' QUADALIN_findAePProEByDocumentPortType_findAePProEByDocument.
        Dim retVal As OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePProEByDocumentPortType).findAePProEByDocument(inValue)
        Return retVal.aePProEList
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit implementation. It returns the channel's task
    ''' unchanged, so faults surface when the task is awaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePProEByDocumentPortType_findAePProEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePProEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse) Implements OnlineForms.QUADALIN.findAePProEByDocumentPortType.findAePProEByDocumentAsync
        Return MyBase.Channel.findAePProEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this returns the task for the whole response message, not the
    ''' unpacked list. Callers read aePProEList after awaiting.
    ''' </summary>
    Public Function findAePProEByDocumentAsync(ByVal findAePProEByDocument As OnlineForms.QUADALIN.findAePProEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findWorkOrderDocumentDTOByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAePProEByDocumentRequest = New OnlineForms.QUADALIN.findAePProEByDocumentRequest()
        inValue.findAePProEByDocument = findAePProEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAePProEByDocumentPortType).findAePProEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the template request. AnonymousType means it maps to an inline schema type, not a
''' named one. It holds only the facade selector.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCApiConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backing store for facadeSpecified. It starts False, so a fresh instance sends no facade
    ''' attribute even though facadeField has a default.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default is PURCHASING, but it reaches the wire only if facadeSpecified is set True
        ' as well.
        Me.facadeField = OnlineForms.QUADALIN.FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Serialized as an XML attribute on the payload element, not as a child element.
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer reads it to decide whether to
    ''' write facade. When deserializing, it sets the flag True if the attribute was present.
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
    ''' Implements INotifyPropertyChanged. Raised on every property set, including when the new
    ''' value equals the old one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters need no null check.
    ''' Protected so subclasses can raise notifications for their own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request message for the template operation, built like the document lookup request:
''' one public body field at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAeCApiConERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCApiConE As templateAeCApiConE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's payload reference as is.
    ''' </summary>
    Public Sub New(ByVal templateAeCApiConE As templateAeCApiConE)
        MyBase.New
        Me.templateAeCApiConE = templateAeCApiConE
    End Sub
End Class

''' <summary>
''' Proxy for the template port. Constructors and channel handling follow the same ClientBase
''' pattern as the document lookup client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeCApiConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeCApiConEPortType)
    Implements OnlineForms.QUADALIN.templateAeCApiConEPortType
    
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
    ''' Forwards to the channel. The response type here is findAeCApiConEByKeyResponse, so template
    ''' results arrive in the same message shape as a by-key lookup.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeCApiConEPortType_templateAeCApiConE(ByVal request As OnlineForms.QUADALIN.templateAeCApiConERequest) As OnlineForms.QUADALIN.findAeCApiConEByKeyResponse Implements OnlineForms.QUADALIN.templateAeCApiConEPortType.templateAeCApiConE
        Return MyBase.Channel.templateAeCApiConE(request)
    End Function
    
    ''' <summary>
    ''' Returns only the aeCApiConE member of the response.
    ''' </summary>
    Public Function templateAeCApiConE(ByVal templateAeCApiConE1 As OnlineForms.QUADALIN.templateAeCApiConE) As OnlineForms.QUADALIN.AeCApiConEType
        Dim inValue As OnlineForms.QUADALIN.templateAeCApiConERequest = New OnlineForms.QUADALIN.templateAeCApiConERequest()
        inValue.templateAeCApiConE = templateAeCApiConE1
        ' Goes through the interface cast so the explicitly implemented, differently named method
        ' is the one invoked.
        Dim retVal As OnlineForms.QUADALIN.findAeCApiConEByKeyResponse = CType(Me,OnlineForms.QUADALIN.templateAeCApiConEPortType).templateAeCApiConE(inValue)
        Return retVal.aeCApiConE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeCApiConEPortType_templateAeCApiConEAsync(ByVal request As OnlineForms.QUADALIN.templateAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByKeyResponse) Implements OnlineForms.QUADALIN.templateAeCApiConEPortType.templateAeCApiConEAsync
        Return MyBase.Channel.templateAeCApiConEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task. Callers take aeCApiConE from the result themselves.
    ''' </summary>
    Public Function templateAeCApiConEAsync(ByVal templateAeCApiConE As OnlineForms.QUADALIN.templateAeCApiConE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByKeyResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAeCApiConERequest = New OnlineForms.QUADALIN.templateAeCApiConERequest()
        inValue.templateAeCApiConE = templateAeCApiConE
        Return CType(Me,OnlineForms.QUADALIN.templateAeCApiConEPortType).templateAeCApiConEAsync(inValue)
    End Function
End Class

''' <summary>
''' Update payload for the operation. It carries the record to write as a child element and the
''' facade selector as an attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCpExtE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record being updated. As the Order 0 element, it is written before any later elements.
    ''' </summary>
    Private aeCpExtEField As AeCpExtEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so the CP default below is not sent unless the flag is set.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default facade for this payload is CP, unlike PURCHASING on the template payload.
        Me.facadeField = OnlineForms.QUADALIN.FacadeType.CP
    End Sub
    
    ''' <summary>
    ''' Order 0 pins the element position within the sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpExtE() As AeCpExtEType
        Get
            Return Me.aeCpExtEField
        End Get
        Set
            Me.aeCpExtEField = value
            Me.RaisePropertyChanged("aeCpExtE")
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
    ''' Same pairing as on the other payloads: facade is emitted only when this is True.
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
''' Unwrapped message carrying the update payload as its only body part.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAeCpExtERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCpExtE As updateAeCpExtE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeCpExtE As updateAeCpExtE)
        MyBase.New
        Me.updateAeCpExtE = updateAeCpExtE
    End Sub
End Class

''' <summary>
''' Proxy for the update port. Calls are routed through its explicit interface implementation to the
''' channel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCpExtEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeCpExtEPortType)
    Implements OnlineForms.QUADALIN.updateAeCpExtEPortType
    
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
    ''' The response contract for this update is updateAePPhsPredResponse, a type shared by name
    ''' with another operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeCpExtEPortType_updateAeCpExtE(ByVal request As OnlineForms.QUADALIN.updateAeCpExtERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeCpExtEPortType.updateAeCpExtE
        Return MyBase.Channel.updateAeCpExtE(request)
    End Function
    
    ''' <summary>
    ''' Sends the update and returns only the success member, dropping anything else in the
    ''' response.
    ''' </summary>
    Public Function updateAeCpExtE(ByVal updateAeCpExtE1 As OnlineForms.QUADALIN.updateAeCpExtE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeCpExtERequest = New OnlineForms.QUADALIN.updateAeCpExtERequest()
        inValue.updateAeCpExtE = updateAeCpExtE1
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeCpExtEPortType).updateAeCpExtE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeCpExtEPortType_updateAeCpExtEAsync(ByVal request As OnlineForms.QUADALIN.updateAeCpExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeCpExtEPortType.updateAeCpExtEAsync
        Return MyBase.Channel.updateAeCpExtEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task for the whole response, not the unpacked success value.
    ''' </summary>
    Public Function updateAeCpExtEAsync(ByVal updateAeCpExtE As OnlineForms.QUADALIN.updateAeCpExtE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeCpExtERequest = New OnlineForms.QUADALIN.updateAeCpExtERequest()
        inValue.updateAeCpExtE = updateAeCpExtE
        Return CType(Me,OnlineForms.QUADALIN.updateAeCpExtEPortType).updateAeCpExtEAsync(inValue)
    End Function
End Class

''' <summary>
''' Lookup payload for zone codes. It holds a criteria record, an optional sort specification and
''' the facade selector.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeBZoneCodeByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Criteria record, written first because of Order 0.
    ''' </summary>
    Private aeBZoneCodeField As AeBZoneCodeType
    
    ''' <summary>
    ''' Sort specification. Nothing assigned means no sort element is sent.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default facade here is PROPERTY, sent only when facadeSpecified is True.
        Me.facadeField = OnlineForms.QUADALIN.FacadeType.PROPERTY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeBZoneCode() As AeBZoneCodeType
        Get
            Return Me.aeBZoneCodeField
        End Get
        Set
            Me.aeBZoneCodeField = value
            Me.RaisePropertyChanged("aeBZoneCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a list wrapper element holding one sortOrder child per entry, after aeBZoneCode
    ''' because of Order 1. IsNullable false means null entries are omitted rather than sent as nil
    ''' elements.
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
''' Named schema type (not anonymous), so other messages can reuse it. It pairs a header record of
''' scalar attributes with a details record of child lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Scalar fields of the zone code, serialized as the Order 0 element.
    ''' </summary>
    Private attributesField As AeBZoneCodeTypeAttributes
    
    ''' <summary>
    ''' Child collections, serialized after attributes as the Order 1 element.
    ''' </summary>
    Private detailsField As AeBZoneCodeTypeDetails
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBZoneCodeTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBZoneCodeTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Scalar fields of a zone code, each wrapped in AttributeType. There are no element attributes, so
''' each element takes its property name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The six fields start as Nothing, and XmlSerializer leaves a Nothing field's element out.
    ''' </summary>
    Private zoneTypeField As AttributeType
    
    Private zoneCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private activeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Together with zoneCode, likely identifies the record, judging by the lookup shape. Any
    ''' identifying role is decided by the service.
    ''' </summary>
    Public Property zoneType() As AttributeType
        Get
            Return Me.zoneTypeField
        End Get
        Set
            Me.zoneTypeField = value
            Me.RaisePropertyChanged("zoneType")
        End Set
    End Property
    
    Public Property zoneCode() As AttributeType
        Get
            Return Me.zoneCodeField
        End Get
        Set
            Me.zoneCodeField = value
            Me.RaisePropertyChanged("zoneCode")
        End Set
    End Property
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    ''' <summary>
    ''' Edit stamp fields are plain AttributeType values like the rest. Nothing here fills them in
    ''' automatically.
    ''' </summary>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Same notification contract as the other payload classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the two child lists of a zone code, each sent as its own wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' P entries. Nothing assigned means the wrapper element is omitted.
    ''' </summary>
    Private aeBZoneCodePListField() As AeBZoneCodePType
    
    ''' <summary>
    ''' C entries, with the same null handling as the P list.
    ''' </summary>
    Private aeBZoneCodeCListField() As AeBZoneCodeCType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' There is no XmlArray attribute, so the wrapper element is named after the property and each
    ''' item is written as aeBZoneCodeP. Null items are skipped because IsNullable is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBZoneCodeP", IsNullable:=false)>  _
    Public Property aeBZoneCodePList() As AeBZoneCodePType()
        Get
            Return Me.aeBZoneCodePListField
        End Get
        Set
            Me.aeBZoneCodePListField = value
            Me.RaisePropertyChanged("aeBZoneCodePList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same layout as the P list, with items named aeBZoneCodeC.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeBZoneCodeC", IsNullable:=false)>  _
    Public Property aeBZoneCodeCList() As AeBZoneCodeCType()
        Get
            Return Me.aeBZoneCodeCListField
        End Get
        Set
            Me.aeBZoneCodeCListField = value
            Me.RaisePropertyChanged("aeBZoneCodeCList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named type for one P entry. It mirrors the zone code's shape: an attributes element at Order 0
''' followed by a details element at Order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodePType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Scalar values of this entry.
    ''' </summary>
    Private attributesField As AeBZoneCodePTypeAttributes
    
    ''' <summary>
    ''' Nested lists of this entry, written after attributes.
    ''' </summary>
    Private detailsField As AeBZoneCodePTypeDetails
    
    Public Sub New()
        MyBase.New
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBZoneCodePTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBZoneCodePTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by both setters in this class, so a caller can watch the attributes and details of
    ''' the entry being replaced.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Without a subscriber the event call does nothing, so building entries in bulk costs no
    ''' notification work.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
