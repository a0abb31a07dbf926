' Declares the SOAP payloads, request messages and WCF client proxies for several remote
' operations, all built on one pattern. A payload class holds the operation's data and a facade
' attribute, is shaped for XmlSerializer, and raises PropertyChanged from every setter. A request
' message contract carries one payload as the bare SOAP body. A port-type client derived from
' ClientBase sends it. A call runs from a convenience method that builds the request, through an
' explicit interface implementation that forwards to ClientBase.Channel, and back as a response
' object; the synchronous form then returns a single member of that response.
Imports System.ComponentModel
Imports System.ServiceModel

''' <summary>
''' Payload for the update call: one aeCpPayApp element plus an optional facade attribute.
''' AnonymousType:=True gives the type no schema name of its own, so its content is that of the
''' same-named element in the service namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCpPayApp
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Written as the first child element. Left Nothing, XmlSerializer writes no element for it.
    ''' </summary>
    Private aeCpPayAppField As AeCpPayAppType

    ''' <summary>
    ''' Starts at PURCHASING, but this default reaches the wire only when facadeSpecified is True.
    ''' For example, New updateAeCpPayApp() with facadeSpecified = True sends facade as PURCHASING;
    ''' with the flag left False, no facade attribute is written at all.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING

    ''' <summary>
    ''' Backs facadeSpecified. Its Boolean default of False keeps the attribute out of new instances
    ''' until a caller opts in.
    ''' </summary>
    Private facadeFieldSpecified As Boolean

    ''' <summary>
    ''' Order:=0 fixes this element's position among the serialized children.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPayApp() As AeCpPayAppType
        Get
            Return Me.aeCpPayAppField
        End Get
        Set
            Me.aeCpPayAppField = value
            ' Raised on every assignment, even when the new value equals the old one, so listeners
            ' can get repeated notifications.
            Me.RaisePropertyChanged("aeCpPayApp")
        End Set
    End Property

    ''' <summary>
    ''' Mapped to an XML attribute rather than a child element, so it takes no Order.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning a facade does not touch facadeSpecified; a caller that wants the value
            ' sent must set both.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds it by the
    ''' &lt;member&gt;Specified naming convention: on output False suppresses the facade attribute,
    ''' and on input the flag is set True when the attribute was present.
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
    ''' Lets data-bound code observe edits to the payload before it is sent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' VB's RaiseEvent does nothing when no handler is attached, so setters call this
        ' unconditionally. The name passed must match the property exactly for bindings to react.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the update operation. IsWrapped:=False puts the updateAeCpPayApp element
''' directly in the SOAP body, with no extra wrapper element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeCpPayAppRequest

    ''' <summary>
    ''' This namespace names the body element and matches the payload's XmlType namespace. Order:=0
    ''' places it first in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCpPayApp As updateAeCpPayApp

    ''' <summary>
    ''' The convenience methods create the request empty with this constructor and then assign the
    ''' field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores the given payload, Nothing included, as the only body member.
    ''' </summary>
    Public Sub New(ByVal updateAeCpPayApp As updateAeCpPayApp)
        MyBase.New
        Me.updateAeCpPayApp = updateAeCpPayApp
    End Sub
End Class

''' <summary>
''' Proxy for the update operation. It derives from ClientBase over the port-type contract and also
''' implements that contract, so calls made through the interface land on the explicit methods
''' below, which forward to the channel ClientBase manages. ClientBase creates the channel on first
''' use; Close the client when done, or Abort it after a fault.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCpPayAppPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeCpPayAppPortType)
    Implements OnlineForms.MiviRa.updateAeCpPayAppPortType

    ''' <summary>
    ''' Takes the endpoint for this contract from the application's configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Picks a named endpoint element from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Uses the named configuration's binding but replaces its address with the given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Same as the string overload, but the EndpointAddress can also carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Bypasses configuration: binding and address come entirely from code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Explicit implementation of the contract operation, hidden from IntelliSense by
    ''' EditorBrowsableState.Advanced. It sends the full request over the channel and returns the
    ''' reply as the updateAePPhsPredResponse type the contract declares.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCpPayAppPortType_updateAeCpPayApp(ByVal request As OnlineForms.MiviRa.updateAeCpPayAppRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeCpPayAppPortType.updateAeCpPayApp
        Return MyBase.Channel.updateAeCpPayApp(request)
    End Function

    ''' <summary>
    ''' Wraps the payload in a new request, calls the operation, and returns only the reply's
    ''' success member. The trailing 1 keeps the parameter name distinct from the function's own
    ''' name.
    ''' </summary>
    Public Function updateAeCpPayApp(ByVal updateAeCpPayApp1 As OnlineForms.MiviRa.updateAeCpPayApp) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeCpPayAppRequest = New OnlineForms.MiviRa.updateAeCpPayAppRequest()
        inValue.updateAeCpPayApp = updateAeCpPayApp1
        ' Casting Me to the interface makes the call resolve by the contract's operation name,
        ' which this class maps to the explicit method above. Calling updateAeCpPayApp on the
        ' class would land on this convenience overload instead.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me, OnlineForms.MiviRa.updateAeCpPayAppPortType).updateAeCpPayApp(inValue)
        Return retVal.success
    End Function

    ''' <summary>
    ''' Task-based counterpart of the explicit method. The channel completes the task when the reply
    ''' arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCpPayAppPortType_updateAeCpPayAppAsync(ByVal request As OnlineForms.MiviRa.updateAeCpPayAppRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeCpPayAppPortType.updateAeCpPayAppAsync
        Return MyBase.Channel.updateAeCpPayAppAsync(request)
    End Function

    ''' <summary>
    ''' Unlike the synchronous form, this does not unwrap: the task yields the whole response, and
    ''' the caller reads success from it.
    ''' </summary>
    Public Function updateAeCpPayAppAsync(ByVal updateAeCpPayApp As OnlineForms.MiviRa.updateAeCpPayApp) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeCpPayAppRequest = New OnlineForms.MiviRa.updateAeCpPayAppRequest()
        inValue.updateAeCpPayApp = updateAeCpPayApp
        Return CType(Me, OnlineForms.MiviRa.updateAeCpPayAppPortType).updateAeCpPayAppAsync(inValue)
    End Function
End Class

''' <summary>
''' Lookup payload: an aeBRegE element, an optional sort list and a facade attribute whose default
''' is PROPERTY.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeBRegEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' First child element; Nothing leaves it out of the message.
    ''' </summary>
    Private aeBRegEField As AeBRegEType

    ''' <summary>
    ''' Each entry is serialized as a sortOrder item, and the array's order is the order sent.
    ''' </summary>
    Private listField() As SortObjectType

    ''' <summary>
    ''' PROPERTY is written only once facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PROPERTY

    Private facadeFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeBRegE() As AeBRegEType
        Get
            Return Me.aeBRegEField
        End Get
        Set
            Me.aeBRegEField = value
            Me.RaisePropertyChanged("aeBRegE")
        End Set
    End Property

    ''' <summary>
    ''' XmlArray with Order:=1 writes this list after aeBRegE. A Nothing array omits the list
    ''' element, and IsNullable:=False means Nothing entries produce no item element rather than a
    ''' nil one.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Only assigning a new array raises the event; replacing an entry inside the existing
            ' array does not.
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
    ''' The same opt-in switch as on the other payloads: without it, the PROPERTY default is never
    ''' sent.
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
''' Unwrapped request message for the lookup; its one body member is the payload element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeBRegEByDocumentRequest

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeBRegEByDocument As findAeBRegEByDocument

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Keeps the given payload, which may be Nothing, as the body member.
    ''' </summary>
    Public Sub New(ByVal findAeBRegEByDocument As findAeBRegEByDocument)
        MyBase.New
        Me.findAeBRegEByDocument = findAeBRegEByDocument
    End Sub
End Class

''' <summary>
''' Proxy for the aeBRegE lookup, built the same way as the update proxy: ClientBase owns the
''' channel, and the class implements the contract explicitly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeBRegEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeBRegEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeBRegEByDocumentPortType

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Endpoint name must match a client endpoint configured for findAeBRegEByDocumentPortType.
    ''' </summary>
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
    ''' Suits code that builds bindings itself, since no configuration file is read.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Forwards the request and returns the reply as findRegionDocumentByDocumentResponse, the type
    ''' the contract declares for this operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeBRegEByDocumentPortType_findAeBRegEByDocument(ByVal request As OnlineForms.MiviRa.findAeBRegEByDocumentRequest) As OnlineForms.MiviRa.findRegionDocumentByDocumentResponse Implements OnlineForms.MiviRa.findAeBRegEByDocumentPortType.findAeBRegEByDocument
        Return MyBase.Channel.findAeBRegEByDocument(request)
    End Function

    ''' <summary>
    ''' Returns the reply's aeBRegEList array as it arrives, so an empty result is whatever the
    ''' reply carries rather than a value built here.
    ''' </summary>
    Public Function findAeBRegEByDocument(ByVal findAeBRegEByDocument1 As OnlineForms.MiviRa.findAeBRegEByDocument) As OnlineForms.MiviRa.AeBRegEType()
        Dim inValue As OnlineForms.MiviRa.findAeBRegEByDocumentRequest = New OnlineForms.MiviRa.findAeBRegEByDocumentRequest()
        inValue.findAeBRegEByDocument = findAeBRegEByDocument1
        ' The interface cast routes to the explicit implementation above, not back to this method.
        Dim retVal As OnlineForms.MiviRa.findRegionDocumentByDocumentResponse = CType(Me, OnlineForms.MiviRa.findAeBRegEByDocumentPortType).findAeBRegEByDocument(inValue)
        Return retVal.aeBRegEList
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeBRegEByDocumentPortType_findAeBRegEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeBRegEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findRegionDocumentByDocumentResponse) Implements OnlineForms.MiviRa.findAeBRegEByDocumentPortType.findAeBRegEByDocumentAsync
        Return MyBase.Channel.findAeBRegEByDocumentAsync(request)
    End Function

    ''' <summary>
    ''' Returns the full findRegionDocumentByDocumentResponse task; await it and read aeBRegEList
    ''' yourself.
    ''' </summary>
    Public Function findAeBRegEByDocumentAsync(ByVal findAeBRegEByDocument As OnlineForms.MiviRa.findAeBRegEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findRegionDocumentByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeBRegEByDocumentRequest = New OnlineForms.MiviRa.findAeBRegEByDocumentRequest()
        inValue.findAeBRegEByDocument = findAeBRegEByDocument
        Return CType(Me, OnlineForms.MiviRa.findAeBRegEByDocumentPortType).findAeBRegEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload with no child elements, only the facade attribute, defaulting to INVENTORY. With
''' facadeSpecified False, the request body is an empty templateAeIAqrR element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeIAqrR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The only data this payload can carry; it is sent only when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.INVENTORY

    Private facadeFieldSpecified As Boolean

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
    ''' Setting this True is the only way to put anything inside the templateAeIAqrR element.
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
''' Unwrapped request message carrying the templateAeIAqrR payload as the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIAqrRRequest

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeIAqrR As templateAeIAqrR

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Assigns the payload directly; there is nothing else in the message.
    ''' </summary>
    Public Sub New(ByVal templateAeIAqrR As templateAeIAqrR)
        MyBase.New
        Me.templateAeIAqrR = templateAeIAqrR
    End Sub
End Class

''' <summary>
''' Proxy for the template operation, with the same constructor set and channel ownership as the
''' other clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeIAqrRPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeIAqrRPortType)
    Implements OnlineForms.MiviRa.templateAeIAqrRPortType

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
    ''' Sends the request and returns the reply as the findAeIAqrRByKeyResponse type the contract
    ''' declares.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeIAqrRPortType_templateAeIAqrR(ByVal request As OnlineForms.MiviRa.templateAeIAqrRRequest) As OnlineForms.MiviRa.findAeIAqrRByKeyResponse Implements OnlineForms.MiviRa.templateAeIAqrRPortType.templateAeIAqrR
        Return MyBase.Channel.templateAeIAqrR(request)
    End Function

    ''' <summary>
    ''' Returns just the single aeIAqrR object from the reply, not an array.
    ''' </summary>
    Public Function templateAeIAqrR(ByVal templateAeIAqrR1 As OnlineForms.MiviRa.templateAeIAqrR) As OnlineForms.MiviRa.AeIAqrRType
        Dim inValue As OnlineForms.MiviRa.templateAeIAqrRRequest = New OnlineForms.MiviRa.templateAeIAqrRRequest()
        inValue.templateAeIAqrR = templateAeIAqrR1
        Dim retVal As OnlineForms.MiviRa.findAeIAqrRByKeyResponse = CType(Me, OnlineForms.MiviRa.templateAeIAqrRPortType).templateAeIAqrR(inValue)
        Return retVal.aeIAqrR
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeIAqrRPortType_templateAeIAqrRAsync(ByVal request As OnlineForms.MiviRa.templateAeIAqrRRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIAqrRByKeyResponse) Implements OnlineForms.MiviRa.templateAeIAqrRPortType.templateAeIAqrRAsync
        Return MyBase.Channel.templateAeIAqrRAsync(request)
    End Function

    ''' <summary>
    ''' Yields the whole findAeIAqrRByKeyResponse; read aeIAqrR from it once the task completes.
    ''' </summary>
    Public Function templateAeIAqrRAsync(ByVal templateAeIAqrR As OnlineForms.MiviRa.templateAeIAqrR) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIAqrRByKeyResponse)
        Dim inValue As OnlineForms.MiviRa.templateAeIAqrRRequest = New OnlineForms.MiviRa.templateAeIAqrRRequest()
        inValue.templateAeIAqrR = templateAeIAqrR
        Return CType(Me, OnlineForms.MiviRa.templateAeIAqrRPortType).templateAeIAqrRAsync(inValue)
    End Function
End Class

''' <summary>
''' Lookup payload matching findAeBRegEByDocument in shape: an aeBFacE element, an optional
''' sortOrder list and a facade attribute defaulting to PROPERTY.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeBFacEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private aeBFacEField As AeBFacEType

    ''' <summary>
    ''' Array of sort entries, sent in array order as sortOrder items.
    ''' </summary>
    Private listField() As SortObjectType

    Private facadeField As FacadeType = FacadeType.PROPERTY

    Private facadeFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeBFacE() As AeBFacEType
        Get
            Return Me.aeBFacEField
        End Get
        Set
            Me.aeBFacEField = value
            Me.RaisePropertyChanged("aeBFacE")
        End Set
    End Property

    ''' <summary>
    ''' Order:=1 keeps the list after aeBFacE. Nothing omits the list, and Nothing entries are
    ''' skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Replacing the whole array raises the event; changing an entry inside it does not.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeBFacEByDocumentRequest

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeBFacEByDocument As findAeBFacEByDocument

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal findAeBFacEByDocument As findAeBFacEByDocument)
        MyBase.New
        Me.findAeBFacEByDocument = findAeBFacEByDocument
    End Sub
End Class

''' <summary>
''' Reply message for the aeBFacE lookup. With IsWrapped:=False, the array member is read straight
''' from the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeBFacEByDocumentResponse

    ''' <summary>
    ''' Each array item is read from an aeBFacE element inside the aeBFacEList element;
    ''' IsNullable:=False means items are never expected as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeBFacE", IsNullable:=false)>  _
    Public aeBFacEList() As AeBFacEType

    ''' <summary>
    ''' Lets the reply be created empty and filled when the message is read.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Holds the given array as the body member.
    ''' </summary>
    Public Sub New(ByVal aeBFacEList() As AeBFacEType)
        MyBase.New
        Me.aeBFacEList = aeBFacEList
    End Sub
End Class

''' <summary>
''' Proxy for the aeBFacE lookup. Its reply type is the findAeBFacEByDocumentResponse contract
''' above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeBFacEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeBFacEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeBFacEByDocumentPortType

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

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeBFacEByDocumentPortType_findAeBFacEByDocument(ByVal request As OnlineForms.MiviRa.findAeBFacEByDocumentRequest) As OnlineForms.MiviRa.findAeBFacEByDocumentResponse Implements OnlineForms.MiviRa.findAeBFacEByDocumentPortType.findAeBFacEByDocument
        Return MyBase.Channel.findAeBFacEByDocument(request)
    End Function

    ''' <summary>
    ''' Builds the request, calls through the interface, and returns just the aeBFacEList array from
    ''' the reply.
    ''' </summary>
    Public Function findAeBFacEByDocument(ByVal findAeBFacEByDocument1 As OnlineForms.MiviRa.findAeBFacEByDocument) As OnlineForms.MiviRa.AeBFacEType()
        Dim inValue As OnlineForms.MiviRa.findAeBFacEByDocumentRequest = New OnlineForms.MiviRa.findAeBFacEByDocumentRequest()
        inValue.findAeBFacEByDocument = findAeBFacEByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeBFacEByDocumentResponse = CType(Me, OnlineForms.MiviRa.findAeBFacEByDocumentPortType).findAeBFacEByDocument(inValue)
        Return retVal.aeBFacEList
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeBFacEByDocumentPortType_findAeBFacEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeBFacEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeBFacEByDocumentResponse) Implements OnlineForms.MiviRa.findAeBFacEByDocumentPortType.findAeBFacEByDocumentAsync
        Return MyBase.Channel.findAeBFacEByDocumentAsync(request)
    End Function

    ''' <summary>
    ''' Returns the whole findAeBFacEByDocumentResponse task; the caller reads aeBFacEList after
    ''' awaiting.
    ''' </summary>
    Public Function findAeBFacEByDocumentAsync(ByVal findAeBFacEByDocument As OnlineForms.MiviRa.findAeBFacEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeBFacEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeBFacEByDocumentRequest = New OnlineForms.MiviRa.findAeBFacEByDocumentRequest()
        inValue.findAeBFacEByDocument = findAeBFacEByDocument
        Return CType(Me, OnlineForms.MiviRa.findAeBFacEByDocumentPortType).findAeBFacEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Insert payload: one aeIDisbE element and a facade attribute defaulting to PURCHASING, following
''' the same serialization and notification rules as the other payloads.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeIDisbE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Written as the first child; when Nothing, no aeIDisbE element is sent.
    ''' </summary>
    Private aeIDisbEField As AeIDisbEType

    ''' <summary>
    ''' PURCHASING is sent only if facadeSpecified is set True; otherwise the attribute is absent.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING

    Private facadeFieldSpecified As Boolean

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIDisbE() As AeIDisbEType
        Get
            Return Me.aeIDisbEField
        End Get
        Set
            Me.aeIDisbEField = value
            Me.RaisePropertyChanged("aeIDisbE")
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
''' Unwrapped request message whose body is the insertAeIDisbE payload element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeIDisbERequest

    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeIDisbE As insertAeIDisbE

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores the given payload as the body member; the parameterless constructor leaves it
    ''' Nothing.
    ''' </summary>
    Public Sub New(ByVal insertAeIDisbE As insertAeIDisbE)
        MyBase.New
        Me.insertAeIDisbE = insertAeIDisbE
    End Sub
End Class
