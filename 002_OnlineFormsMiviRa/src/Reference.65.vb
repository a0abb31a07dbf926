' Defines the XML payload classes, SOAP message wrappers and WCF client proxies for several
' operations of one web service namespace. Every operation follows the same path. The caller fills
' a payload object such as updateAePWkaE. A convenience method on the matching PortTypeClient
' places it in an unwrapped Request message and calls through the port-type interface to
' ClientBase's Channel. It then returns one member of the response message. Payload setters raise
' PropertyChanged, so bound views see each assignment. Each facade attribute gets a per-class
' default in its constructor, but it is only written when the paired facadeSpecified flag is set
' to True.
Imports System.Xml.Serialization
Imports System.ComponentModel
Imports System.ServiceModel



''' <summary>
''' Key payload for the AeCApiPrjE find operation. It carries one attribute and notifies listeners
''' whenever that attribute is assigned.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for tranxNo. It stays Nothing until assigned, and the serializer omits the
    ''' attribute while it is Nothing.
    ''' </summary>
    Private tranxNoField As String
    
    ''' <summary>
    ''' The xs:integer value is kept as a String, so a number of any length passes through without
    ''' overflowing a .NET integer type. Callers must supply the digits as text, for example "1024"
    ''' rather than 1024.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property tranxNo() As String
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            ' Raised after the store, so a handler that reads tranxNo sees the new value. It is
            ' raised even when the same value is assigned again.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' VB's RaiseEvent does nothing when no handler is attached, so payloads can be built and
        ' sent without any subscriber.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for findAeCApiPrjEByKey. IsWrapped false puts the payload element directly in
''' the SOAP body, with no extra operation wrapper around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCApiPrjEByKeyRequest
    
    ''' <summary>
    ''' The single body part. Its element is qualified with the service namespace so the server can
    ''' match it, and Order 0 makes it the first and only body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCApiPrjEByKey As findAeCApiPrjEByKey
    
    ''' <summary>
    ''' The parameterless form leaves the body part Nothing. It exists so the serializer and the
    ''' client wrapper can create the message and fill it afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the message around an already prepared payload in one step.
    ''' </summary>
    Public Sub New(ByVal findAeCApiPrjEByKey As findAeCApiPrjEByKey)
        MyBase.New
        Me.findAeCApiPrjEByKey = findAeCApiPrjEByKey
    End Sub
End Class

''' <summary>
''' WCF proxy for the key lookup. It is a ClientBase over the port-type interface, so it owns a
''' communication channel that the caller should close or dispose after use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeCApiPrjEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeCApiPrjEByKeyPortType)
    Implements OnlineForms.MiviRa.findAeCApiPrjEByKeyPortType
    
    ''' <summary>
    ''' Takes its endpoint from the application's configuration, which must supply a single endpoint
    ''' for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Chooses a named endpoint element from configuration, for when several endpoints share this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named configuration but replaces its address with the given URI string, so one
    ''' configuration can target different servers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the address is given as an EndpointAddress, which can also
    ''' carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no configuration file lookup.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation that is hidden from IntelliSense. It hands the full
    ''' request message to the channel, which serializes it, sends it and deserializes the reply
    ''' message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCApiPrjEByKeyPortType_findAeCApiPrjEByKey(ByVal request As OnlineForms.MiviRa.findAeCApiPrjEByKeyRequest) As OnlineForms.MiviRa.templateAeCApiPrjEResponse Implements OnlineForms.MiviRa.findAeCApiPrjEByKeyPortType.findAeCApiPrjEByKey
        Return MyBase.Channel.findAeCApiPrjEByKey(request)
    End Function
    
    ''' <summary>
    ''' Convenience entry point. The caller passes only the payload and receives only the record,
    ''' never the message wrappers.
    ''' </summary>
    Public Function findAeCApiPrjEByKey(ByVal findAeCApiPrjEByKey1 As findAeCApiPrjEByKey) As OnlineForms.MiviRa.AeCApiPrjEType
        ' A fresh message is built on every call, so no request state is shared between calls on
        ' the same client.
        Dim inValue As OnlineForms.MiviRa.findAeCApiPrjEByKeyRequest = New OnlineForms.MiviRa.findAeCApiPrjEByKeyRequest()
        inValue.findAeCApiPrjEByKey = findAeCApiPrjEByKey1
        ' The cast to the interface is needed because the implementing method has a different,
        ' hidden name. Calling through the interface reaches the explicit implementation above.
        Dim retVal As OnlineForms.MiviRa.templateAeCApiPrjEResponse = CType(Me,OnlineForms.MiviRa.findAeCApiPrjEByKeyPortType).findAeCApiPrjEByKey(inValue)
        ' Discards the response wrapper and returns its aeCApiPrjE member. That member is Nothing
        ' if the reply body did not contain that element.
        Return retVal.aeCApiPrjE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCApiPrjEByKeyPortType_findAeCApiPrjEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeCApiPrjEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCApiPrjEResponse) Implements OnlineForms.MiviRa.findAeCApiPrjEByKeyPortType.findAeCApiPrjEByKeyAsync
        ' Asynchronous counterpart of the hidden method. The returned task completes when the
        ' reply arrives.
        Return MyBase.Channel.findAeCApiPrjEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the whole response message. Callers read
    ''' aeCApiPrjE from the task's result after awaiting it.
    ''' </summary>
    Public Function findAeCApiPrjEByKeyAsync(ByVal findAeCApiPrjEByKey As findAeCApiPrjEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCApiPrjEResponse)
        Dim inValue As OnlineForms.MiviRa.findAeCApiPrjEByKeyRequest = New OnlineForms.MiviRa.findAeCApiPrjEByKeyRequest()
        inValue.findAeCApiPrjEByKey = findAeCApiPrjEByKey
        Return CType(Me,OnlineForms.MiviRa.findAeCApiPrjEByKeyPortType).findAeCApiPrjEByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the update operation on an AePWkaE record. AnonymousType marks it as the inline type
''' of the request element rather than a named schema type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAePWkaE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to update. It is serialized as the first child element and is omitted when
    ''' Nothing.
    ''' </summary>
    Private aePWkaEField As AePWkaEType
    
    ''' <summary>
    ''' Defaults to WORKMGT in the constructor, but it reaches the wire only when
    ''' facadeFieldSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so a freshly built payload sends no facade attribute even though facadeField
    ''' already holds a value.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default applies only when facadeSpecified is also set. For example, new
        ' updateAePWkaE() with facadeSpecified = True serializes facade as WORKMGT.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaE() As AePWkaEType
        Get
            Return Me.aePWkaEField
        End Get
        Set
            Me.aePWkaEField = value
            Me.RaisePropertyChanged("aePWkaE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the payload element rather than as a child element.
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
    ''' XmlSerializer treats a Boolean named facadeSpecified as the switch for the facade member.
    ''' Assigning facade does not set this flag, so callers must set it themselves.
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
    ''' Lets UI bindings or other observers follow assignments. Each setter raises the event with
    ''' the property's own name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract that carries the update payload in an unwrapped SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAePWkaERequest
    
    ''' <summary>
    ''' The payload part, namespace-qualified and placed first in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePWkaE As updateAePWkaE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAePWkaE As updateAePWkaE)
        MyBase.New
        Me.updateAePWkaE = updateAePWkaE
    End Sub
End Class

''' <summary>
''' Proxy for the update operation. Its constructors and channel behaviour mirror the key-lookup
''' client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAePWkaEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAePWkaEPortType)
    Implements OnlineForms.MiviRa.updateAePWkaEPortType
    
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
    ''' The operation replies with the updateAePPhsPredResponse message type, so this update shares
    ''' its reply shape with other operations.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAePWkaEPortType_updateAePWkaE(ByVal request As OnlineForms.MiviRa.updateAePWkaERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAePWkaEPortType.updateAePWkaE
        Return MyBase.Channel.updateAePWkaE(request)
    End Function
    
    ''' <summary>
    ''' Returns only the success part of the reply. A caller that needs the full message must use
    ''' the async form.
    ''' </summary>
    Public Function updateAePWkaE(ByVal updateAePWkaE1 As updateAePWkaE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAePWkaERequest = New OnlineForms.MiviRa.updateAePWkaERequest()
        inValue.updateAePWkaE = updateAePWkaE1
        ' The call goes through the interface so it reaches the hidden explicit implementation,
        ' which sends the request on the channel.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAePWkaEPortType).updateAePWkaE(inValue)
        ' Only the success member is passed back. Any other content of the reply is dropped here.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAePWkaEPortType_updateAePWkaEAsync(ByVal request As OnlineForms.MiviRa.updateAePWkaERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAePWkaEPortType.updateAePWkaEAsync
        Return MyBase.Channel.updateAePWkaEAsync(request)
    End Function
    
    ''' <summary>
    ''' Builds the same request message as the synchronous path but returns the pending whole reply
    ''' rather than its success member.
    ''' </summary>
    Public Function updateAePWkaEAsync(ByVal updateAePWkaE As updateAePWkaE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAePWkaERequest = New OnlineForms.MiviRa.updateAePWkaERequest()
        inValue.updateAePWkaE = updateAePWkaE
        Return CType(Me,OnlineForms.MiviRa.updateAePWkaEPortType).updateAePWkaEAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload for finding AePPhsPred records by document. It pairs a record used as the search
''' criteria with an optional sort order list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePPhsPredByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record used as the search input, serialized first as a child element.
    ''' </summary>
    Private aePPhsPredField As AePPhsPredType
    
    ''' <summary>
    ''' Sort specification. It stays Nothing until the caller supplies an array.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Same facade default as the other work-management payloads. It is still sent only when
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePPhsPred() As AePPhsPredType
        Get
            Return Me.aePPhsPredField
        End Get
        Set
            Me.aePPhsPredField = value
            Me.RaisePropertyChanged("aePPhsPred")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a list element whose items are named sortOrder. Because the items are not
    ''' nullable, Nothing entries in the array are skipped. For example, two entries produce one
    ''' list element with two sortOrder children. A Nothing array leaves the list element out
    ''' entirely.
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
    ''' Controls whether facade is serialized, following the same Specified convention used by the
    ''' other payloads.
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
''' Unwrapped request message that carries the document query payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePPhsPredByDocumentRequest
    
    ''' <summary>
    ''' The query payload part, namespace-qualified and placed as the first body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPhsPredByDocument As findAePPhsPredByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAePPhsPredByDocument As findAePPhsPredByDocument)
        MyBase.New
        Me.findAePPhsPredByDocument = findAePPhsPredByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped reply message. Its body is a single array of matching records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePPhsPredByDocumentResponse
    
    ''' <summary>
    ''' Each array element is read and written as an aePPhsPred item. Nothing items are not emitted.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePPhsPred", IsNullable:=false)>  _
    Public aePPhsPredList() As AePPhsPredType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the reply message around an existing array.
    ''' </summary>
    Public Sub New(ByVal aePPhsPredList() As AePPhsPredType)
        MyBase.New
        Me.aePPhsPredList = aePPhsPredList
    End Sub
End Class

''' <summary>
''' Proxy for the by-document query. It is configured and owned the same way as the other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePPhsPredByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAePPhsPredByDocumentPortType)
    Implements OnlineForms.MiviRa.findAePPhsPredByDocumentPortType
    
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
    ''' Hidden interface implementation that sends the query message on the channel and returns the
    ''' whole reply.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePPhsPredByDocumentPortType_findAePPhsPredByDocument(ByVal request As OnlineForms.MiviRa.findAePPhsPredByDocumentRequest) As OnlineForms.MiviRa.findAePPhsPredByDocumentResponse Implements OnlineForms.MiviRa.findAePPhsPredByDocumentPortType.findAePPhsPredByDocument
        Return MyBase.Channel.findAePPhsPredByDocument(request)
    End Function
    
    ''' <summary>
    ''' Returns the bare record array. Callers should handle both Nothing and an empty array when no
    ''' records match.
    ''' </summary>
    Public Function findAePPhsPredByDocument(ByVal findAePPhsPredByDocument1 As findAePPhsPredByDocument) As OnlineForms.MiviRa.AePPhsPredType()
        Dim inValue As OnlineForms.MiviRa.findAePPhsPredByDocumentRequest = New OnlineForms.MiviRa.findAePPhsPredByDocumentRequest()
        inValue.findAePPhsPredByDocument = findAePPhsPredByDocument1
        ' The call goes through the interface so the explicit implementation is used, and it
        ' blocks until the reply is read.
        Dim retVal As OnlineForms.MiviRa.findAePPhsPredByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAePPhsPredByDocumentPortType).findAePPhsPredByDocument(inValue)
        ' Unwraps the array, so only aePPhsPredList reaches the caller.
        Return retVal.aePPhsPredList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAePPhsPredByDocumentPortType_findAePPhsPredByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAePPhsPredByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAePPhsPredByDocumentResponse) Implements OnlineForms.MiviRa.findAePPhsPredByDocumentPortType.findAePPhsPredByDocumentAsync
        Return MyBase.Channel.findAePPhsPredByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form that returns the reply message. Callers take aePPhsPredList from it after
    ''' awaiting.
    ''' </summary>
    Public Function findAePPhsPredByDocumentAsync(ByVal findAePPhsPredByDocument As findAePPhsPredByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAePPhsPredByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAePPhsPredByDocumentRequest = New OnlineForms.MiviRa.findAePPhsPredByDocumentRequest()
        inValue.findAePPhsPredByDocument = findAePPhsPredByDocument
        Return CType(Me,OnlineForms.MiviRa.findAePPhsPredByDocumentPortType).findAePPhsPredByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for inserting an AeLShpE record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeLShpE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to insert, sent as the first child element.
    ''' </summary>
    Private aeLShpEField As AeLShpEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' This payload defaults to the SHOP facade rather than WORKMGT. As with the others, it is
        ' sent only once facadeSpecified is True.
        Me.facadeField = FacadeType.SHOP
    End Sub
    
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
    ''' Must be set to True for the facade attribute to appear in the request.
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
''' Unwrapped request message that carries the insert payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeLShpERequest
    
    ''' <summary>
    ''' Namespace-qualified first body part that holds the insert payload.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeLShpE As insertAeLShpE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeLShpE As insertAeLShpE)
        MyBase.New
        Me.insertAeLShpE = insertAeLShpE
    End Sub
End Class

''' <summary>
''' Proxy for the insert operation. Its constructor overloads select configuration, address or
''' binding, as in the other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeLShpEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeLShpEPortType)
    Implements OnlineForms.MiviRa.insertAeLShpEPortType
    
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
    ''' The insert also replies with the updateAePPhsPredResponse message type, so insert and update
    ''' callers receive the same kind of result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeLShpEPortType_insertAeLShpE(ByVal request As OnlineForms.MiviRa.insertAeLShpERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeLShpEPortType.insertAeLShpE
        Return MyBase.Channel.insertAeLShpE(request)
    End Function
    
    ''' <summary>
    ''' Returns just the success part of the insert reply.
    ''' </summary>
    Public Function insertAeLShpE(ByVal insertAeLShpE1 As insertAeLShpE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeLShpERequest = New OnlineForms.MiviRa.insertAeLShpERequest()
        inValue.insertAeLShpE = insertAeLShpE1
        ' The call is routed through the interface to the hidden implementation that uses the
        ' channel.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeLShpEPortType).insertAeLShpE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeLShpEPortType_insertAeLShpEAsync(ByVal request As OnlineForms.MiviRa.insertAeLShpERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeLShpEPortType.insertAeLShpEAsync
        Return MyBase.Channel.insertAeLShpEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full reply task instead of the unwrapped success value.
    ''' </summary>
    Public Function insertAeLShpEAsync(ByVal insertAeLShpE As insertAeLShpE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeLShpERequest = New OnlineForms.MiviRa.insertAeLShpERequest()
        inValue.insertAeLShpE = insertAeLShpE
        Return CType(Me,OnlineForms.MiviRa.insertAeLShpEPortType).insertAeLShpEAsync(inValue)
    End Function
End Class

''' <summary>
''' Template request payload. It has no child elements, so the facade attribute is its only possible
''' content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAePReqE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to WORKMGT. If the Specified flag is left False, the payload serializes as an empty
    ''' element.
    ''' </summary>
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Sets the default facade. It has no effect on the wire until facadeSpecified is True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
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
    ''' The Specified switch for facade. It is ignored as XML itself and only decides whether facade
    ''' is written.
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
''' Unwrapped request message that carries the template payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePReqERequest
    
    ''' <summary>
    ''' The template payload part, qualified with the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePReqE As templateAePReqE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAePReqE As templateAePReqE)
        MyBase.New
        Me.templateAePReqE = templateAePReqE
    End Sub
End Class

''' <summary>
''' Unwrapped reply to the template request. It carries a single AePReqE record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePReqEResponse
    
    ''' <summary>
    ''' The returned record. It is Nothing when the reply body lacks this element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePReqE As AePReqEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds the reply message around an existing record.
    ''' </summary>
    Public Sub New(ByVal aePReqE As AePReqEType)
        MyBase.New
        Me.aePReqE = aePReqE
    End Sub
End Class
