' Defines the XML-serializable data classes, unwrapped SOAP message wrappers and
' ClientBase-derived clients for several web-service operations that find or update records in one
' XML namespace. A caller fills a body object such as findAeCApiPrjEByKey, and the client's public
' method places it in the matching Request message. It then invokes the port-type interface
' member, which forwards the message to the ClientBase channel. The synchronous methods return one
' member taken from the response message, while the Async methods return a task of the whole
' response message. Data objects raise PropertyChanged on every property assignment, and the
' objects hold no state beyond their own fields, apart from each client's channel.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSPrsDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for attributes; the setter assigns it directly, so the object keeps whatever
    ''' instance it is given rather than a copy of it.
    ''' </summary>
    Private attributesField As AeSPrsDTypeAttributes
    
    Private detailsField As AeSPrsDTypeDetails
    
    ''' <summary>
    ''' Order 0 and Order 1 on the two properties fix the XML element sequence: attributes comes
    ''' first, then details. XmlSerializer requires that once one element member sets Order, every
    ''' element member of the class sets it too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSPrsDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is stored before the event is raised, so a handler that reads the property
            ' sees the new value.
            Me.attributesField = value
            ' The event fires on every assignment, including one that stores the value already
            ' held, because no equality check is made first.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSPrsDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event makes Visual Basic create the hidden PropertyChangedEvent delegate field
    ''' that RaisePropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied once into a local, so the null test and the invocation use the
        ' same reference. If the field were read twice, a handler removed between the test and the
        ' call could leave it Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' The property name passed in becomes PropertyName in the event args, so it must match
            ' the property's declared name for data binding to find it.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSPrsDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' None of the seven properties carries an XmlElement attribute, so each one is serialized as
    ''' an element named after its property, in the same namespace as the class.
    ''' </summary>
    Private priCodeField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private noDaysField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private orderTypeField As AttributeType
    
    ''' <summary>
    ''' Each property below follows the same store-then-notify pattern and accepts Nothing, which
    ''' leaves that element out of the serialized output.
    ''' </summary>
    Public Property priCode() As AttributeType
        Get
            Return Me.priCodeField
        End Get
        Set
            Me.priCodeField = value
            Me.RaisePropertyChanged("priCode")
        End Set
    End Property
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property category() As AttributeType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
            Me.RaisePropertyChanged("category")
        End Set
    End Property
    
    Public Property noDays() As AttributeType
        Get
            Return Me.noDaysField
        End Get
        Set
            Me.noDaysField = value
            Me.RaisePropertyChanged("noDays")
        End Set
    End Property
    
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
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSPrsDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class declares no data members, so an instance serializes as an empty details element
    ''' and only carries the change-notification plumbing shared by the other data classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Kept for symmetry with the other data classes; it raises the event only when a handler is
    ''' attached, otherwise it does nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeSPriCByDocumentRequest
    
    ''' <summary>
    ''' With IsWrapped set to False, this object is written directly as the SOAP body content, with
    ''' no operation-named wrapper element around it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSPriCByDocument As findAeSPriCByDocument
    
    ''' <summary>
    ''' The parameterless constructor leaves the body member Nothing; the client methods create the
    ''' message this way and assign the member afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSPriCByDocument As findAeSPriCByDocument)
        MyBase.New
        Me.findAeSPriCByDocument = findAeSPriCByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeSPriCByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is written as an element named aeSPriC. IsNullable False means a Nothing
    ''' entry produces no element at all rather than an xsi:nil one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSPriC", IsNullable:=false)>  _
    Public aeSPriCList() As AeSPriCType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference as is; a response with no entries can leave this member
    ''' Nothing, and callers of the synchronous client method receive that Nothing.
    ''' </summary>
    Public Sub New(ByVal aeSPriCList() As AeSPriCType)
        MyBase.New
        Me.aeSPriCList = aeSPriCList
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class findAeSPriCByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSPriCByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeSPriCByDocumentPortType
    
    ''' <summary>
    ''' Uses the single endpoint configured for this contract; construction fails if the
    ''' configuration holds none or more than one for it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The name selects one endpoint element from configuration when several exist for the same
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration but sends to the given address
    ''' string instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely from code, needing no configuration entry; the binding must match
    ''' what the service expects.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' This member implements the port-type operation under a different name and simply forwards
    ''' the message to the channel that ClientBase creates and manages.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeSPriCByDocumentPortType_findAeSPriCByDocument(ByVal request As OnlineForms.QUADALIN.findAeSPriCByDocumentRequest) As OnlineForms.QUADALIN.findAeSPriCByDocumentResponse Implements OnlineForms.QUADALIN.findAeSPriCByDocumentPortType.findAeSPriCByDocument
        Return MyBase.Channel.findAeSPriCByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience form: wraps the body object in a request message, sends it synchronously and
    ''' unwraps the response. For example, a body object b is placed in inValue, the round trip
    ''' yields retVal, and the caller receives retVal.aeSPriCList, which may be Nothing.
    ''' </summary>
    Public Function findAeSPriCByDocument(ByVal findAeSPriCByDocument1 As OnlineForms.QUADALIN.findAeSPriCByDocument) As OnlineForms.QUADALIN.AeSPriCType()
        Dim inValue As OnlineForms.QUADALIN.findAeSPriCByDocumentRequest = New OnlineForms.QUADALIN.findAeSPriCByDocumentRequest()
        inValue.findAeSPriCByDocument = findAeSPriCByDocument1
        ' The cast routes the call through the interface member, which this class implements under
        ' another name. The request therefore reaches the forwarding function above rather than
        ' any public overload of this name.
        Dim retVal As OnlineForms.QUADALIN.findAeSPriCByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSPriCByDocumentPortType).findAeSPriCByDocument(inValue)
        Return retVal.aeSPriCList
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the forwarding function; the returned task completes when the
    ''' channel's reply arrives or faults if the call fails.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeSPriCByDocumentPortType_findAeSPriCByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSPriCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSPriCByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSPriCByDocumentPortType.findAeSPriCByDocumentAsync
        Return MyBase.Channel.findAeSPriCByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous form, this returns the whole response message, so callers read
    ''' aeSPriCList from the task's result themselves.
    ''' </summary>
    Public Function findAeSPriCByDocumentAsync(ByVal findAeSPriCByDocument As OnlineForms.QUADALIN.findAeSPriCByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSPriCByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeSPriCByDocumentRequest = New OnlineForms.QUADALIN.findAeSPriCByDocumentRequest()
        inValue.findAeSPriCByDocument = findAeSPriCByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeSPriCByDocumentPortType).findAeSPriCByDocumentAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeCApiPrjEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the key object sent as the first element; Nothing omits the key element from the
    ''' request.
    ''' </summary>
    Private aeCApiPrjEKeyField As AeCApiPrjEKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Paired with facadeField by XmlSerializer's Specified naming pattern. The facade attribute is
    ''' written only while this flag is True, and it is set to True when an incoming document
    ''' carries the attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to PURCHASING, but facadeFieldSpecified stays False. So a fresh instance
        ' sends no facade attribute until facadeSpecified is set to True, and then the attribute
        ' carries PURCHASING unless facade was changed.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiPrjEKey() As AeCApiPrjEKeyType
        Get
            Return Me.aeCApiPrjEKeyField
        End Get
        Set
            Me.aeCApiPrjEKeyField = value
            Me.RaisePropertyChanged("aeCApiPrjEKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the element rather than as a child element, and only when
    ''' facadeSpecified is True.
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
    ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether facade is emitted.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeCApiPrjEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Text holding the tranxNo value; the setter does not check that it contains digits.
    ''' </summary>
    Private tranxNoField As String
    
    ''' <summary>
    ''' DataType integer maps the attribute to the XML Schema integer type, which has no fixed size,
    ''' so the value is kept as a String. For example, setting "12345" writes tranxNo="12345" on the
    ''' key element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property tranxNo() As String
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeCApiPrjEByKeyRequest
    
    ''' <summary>
    ''' Unwrapped body member: the findAeCApiPrjEByKey element appears directly in the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCApiPrjEByKey As findAeCApiPrjEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeCApiPrjEByKey As findAeCApiPrjEByKey)
        MyBase.New
        Me.findAeCApiPrjEByKey = findAeCApiPrjEByKey
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class findAeCApiPrjEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType)
    Implements OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType
    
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
    ''' Forwards the request to the channel; the reply type is templateAeCApiPrjEResponse, the
    ''' response message this operation's port type declares.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeCApiPrjEByKeyPortType_findAeCApiPrjEByKey(ByVal request As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest) As OnlineForms.QUADALIN.templateAeCApiPrjEResponse Implements OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType.findAeCApiPrjEByKey
        Return MyBase.Channel.findAeCApiPrjEByKey(request)
    End Function
    
    ''' <summary>
    ''' Wraps the body object, sends it synchronously and returns only the aeCApiPrjE member of the
    ''' response, dropping the rest of the message.
    ''' </summary>
    Public Function findAeCApiPrjEByKey(ByVal findAeCApiPrjEByKey1 As OnlineForms.QUADALIN.findAeCApiPrjEByKey) As OnlineForms.QUADALIN.AeCApiPrjEType
        Dim inValue As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest = New OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest()
        inValue.findAeCApiPrjEByKey = findAeCApiPrjEByKey1
        ' Calling through the interface reaches the forwarding function above, which implements
        ' the interface member under a different name.
        Dim retVal As OnlineForms.QUADALIN.templateAeCApiPrjEResponse = CType(Me,OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType).findAeCApiPrjEByKey(inValue)
        Return retVal.aeCApiPrjE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeCApiPrjEByKeyPortType_findAeCApiPrjEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiPrjEResponse) Implements OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType.findAeCApiPrjEByKeyAsync
        Return MyBase.Channel.findAeCApiPrjEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task, so the caller must read aeCApiPrjE from the result; no
    ''' unwrapping happens here.
    ''' </summary>
    Public Function findAeCApiPrjEByKeyAsync(ByVal findAeCApiPrjEByKey As OnlineForms.QUADALIN.findAeCApiPrjEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiPrjEResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest = New OnlineForms.QUADALIN.findAeCApiPrjEByKeyRequest()
        inValue.findAeCApiPrjEByKey = findAeCApiPrjEByKey
        Return CType(Me,OnlineForms.QUADALIN.findAeCApiPrjEByKeyPortType).findAeCApiPrjEByKeyAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class updateAePWkaE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record sent for update; Nothing omits its element from the message.
    ''' </summary>
    Private aePWkaEField As AePWkaEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults facade to WORKMGT, which is still sent only after facadeSpecified is set to
        ' True, as with the other Specified pairs.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class updateAePWkaERequest
    
    ''' <summary>
    ''' Places the updateAePWkaE element directly in the SOAP body, because the message is not
    ''' wrapped.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePWkaE As updateAePWkaE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAePWkaE As updateAePWkaE)
        MyBase.New
        Me.updateAePWkaE = updateAePWkaE
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class updateAePWkaEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePWkaEPortType)
    Implements OnlineForms.QUADALIN.updateAePWkaEPortType
    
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
    ''' Forwards to the channel; the operation's reply is typed as updateAePPhsPredResponse by the
    ''' port-type interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_updateAePWkaEPortType_updateAePWkaE(ByVal request As OnlineForms.QUADALIN.updateAePWkaERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePWkaEPortType.updateAePWkaE
        Return MyBase.Channel.updateAePWkaE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous form that returns only the success member of the reply, so any other content of
    ''' the response message is not visible to the caller.
    ''' </summary>
    Public Function updateAePWkaE(ByVal updateAePWkaE1 As OnlineForms.QUADALIN.updateAePWkaE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAePWkaERequest = New OnlineForms.QUADALIN.updateAePWkaERequest()
        inValue.updateAePWkaE = updateAePWkaE1
        ' The interface cast routes the message through the forwarding function instead of this
        ' public overload.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePWkaEPortType).updateAePWkaE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_updateAePWkaEPortType_updateAePWkaEAsync(ByVal request As OnlineForms.QUADALIN.updateAePWkaERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePWkaEPortType.updateAePWkaEAsync
        Return MyBase.Channel.updateAePWkaEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the whole reply message; the caller reads success from the result after
    ''' awaiting it.
    ''' </summary>
    Public Function updateAePWkaEAsync(ByVal updateAePWkaE As OnlineForms.QUADALIN.updateAePWkaE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAePWkaERequest = New OnlineForms.QUADALIN.updateAePWkaERequest()
        inValue.updateAePWkaE = updateAePWkaE
        Return CType(Me,OnlineForms.QUADALIN.updateAePWkaEPortType).updateAePWkaEAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAePPhsPredByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record sent as the first element; Order 0 keeps it ahead of the sort list in the XML.
    ''' </summary>
    Private aePPhsPredField As AePPhsPredType
    
    ''' <summary>
    ''' Sort criteria array. Nothing omits the list element, while an empty array writes an empty
    ''' list element.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' WORKMGT is the preset facade, but it only reaches the wire when facadeSpecified is True.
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
    ''' The array is written as one list element containing a sortOrder child per entry. For
    ''' example, two entries give list with two sortOrder children, and Nothing entries are skipped
    ''' because IsNullable is False.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Stores the array reference itself, so later changes to its entries are not reported
            ' through PropertyChanged.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAePPhsPredByDocumentRequest
    
    ''' <summary>
    ''' Unwrapped message: findAePPhsPredByDocument is the SOAP body content itself.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPhsPredByDocument As findAePPhsPredByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAePPhsPredByDocument As findAePPhsPredByDocument)
        MyBase.New
        Me.findAePPhsPredByDocument = findAePPhsPredByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAePPhsPredByDocumentResponse
    
    ''' <summary>
    ''' Each array entry maps to an aePPhsPred element inside the body, and Nothing entries are
    ''' written as no element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePPhsPred", IsNullable:=false)>  _
    Public aePPhsPredList() As AePPhsPredType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference unchanged; an empty reply can leave aePPhsPredList Nothing.
    ''' </summary>
    Public Sub New(ByVal aePPhsPredList() As AePPhsPredType)
        MyBase.New
        Me.aePPhsPredList = aePPhsPredList
    End Sub
End Class
