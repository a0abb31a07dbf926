' Client and data classes for a SOAP service, built on WCF and XmlSerializer. Each client class
' wraps a caller's payload object in a request message class and sends it through the channel that
' ClientBase supplies. The synchronous method then unwraps one member of the response, while the
' asynchronous method hands back the whole response task. The payload and data classes raise
' PropertyChanged from every setter, so UI bindings see each assignment. Several payloads preset a
' facade value in their constructor, but a companion Specified flag decides whether that value is
' ever written to the XML.
Option Strict On
Option Explicit On

Imports System


''' <summary>
''' Request message for the find-by-key call. With IsWrapped set to false, the single body member
''' below becomes the SOAP body element directly, with no extra wrapper element around it.
''' EditorBrowsable Advanced hides the class from default IntelliSense lists, because callers
''' normally go through the client's convenience methods instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeIDisbEByKeyRequest
    
    ''' <summary>
    ''' This is the only body part, so Order 0 just fixes its position. The namespace here must
    ''' match the service's schema, or the server will not recognise the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIDisbEByKey As findAeIDisbEByKey
    
    ''' <summary>
    ''' Used by the client's convenience methods, which construct an empty request and then assign
    ''' the payload field.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload reference as the message body. Passing Nothing produces a request
    ''' with no body content.
    ''' </summary>
    Public Sub New(ByVal findAeIDisbEByKey As findAeIDisbEByKey)
        MyBase.New
        Me.findAeIDisbEByKey = findAeIDisbEByKey
    End Sub
End Class

''' <summary>
''' Client proxy for the find-by-key operation. ClientBase owns the channel and its open, close and
''' fault lifecycle. The interface is implemented through explicitly named members, and the public
''' methods with the operation's own name are the convenience entry points that build and unwrap the
''' message classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeIDisbEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeIDisbEByKeyPortType)
    Implements OnlineForms.QUADALIN.findAeIDisbEByKeyPortType
    
    ''' <summary>
    ''' Takes the endpoint from the application configuration. This relies on exactly one client
    ''' endpoint for this contract being configured.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration when more than one endpoint exists for
    ''' the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named configuration's binding but sends to the given address string instead of the
    ''' configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but takes an EndpointAddress, which can also carry identity and
    ''' headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code from a binding and an address, with no configuration file
    ''' entry needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface implementation that forwards the request message straight to the channel. It has a
    ''' different name from the public convenience method, so the only way to reach it by the
    ''' contract's name is through the interface, which is what the convenience method does.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeIDisbEByKeyPortType_findAeIDisbEByKey(ByVal request As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest) As OnlineForms.QUADALIN.templateAeIDisbEResponse Implements OnlineForms.QUADALIN.findAeIDisbEByKeyPortType.findAeIDisbEByKey
        Return MyBase.Channel.findAeIDisbEByKey(request)
    End Function
    
    ''' <summary>
    ''' Wraps the caller's payload in a request message, sends it synchronously and returns only the
    ''' response's aeIDisbE member. A SOAP fault or communication error from the channel surfaces
    ''' here as an exception. If the channel returns Nothing for the response, reading aeIDisbE
    ''' throws a NullReferenceException.
    ''' </summary>
    Public Function findAeIDisbEByKey(ByVal findAeIDisbEByKey1 As findAeIDisbEByKey) As AeIDisbEType
        Dim inValue As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest = New OnlineForms.QUADALIN.findAeIDisbEByKeyRequest()
        inValue.findAeIDisbEByKey = findAeIDisbEByKey1
        ' The cast is needed because the class has no member named findAeIDisbEByKey that takes a
        ' request message. Converting Me to the port interface selects the interface method, which
        ' runs the explicitly named implementation above.
        Dim retVal As OnlineForms.QUADALIN.templateAeIDisbEResponse = CType(Me,OnlineForms.QUADALIN.findAeIDisbEByKeyPortType).findAeIDisbEByKey(inValue)
        Return retVal.aeIDisbE
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the forwarding member. It returns the channel's task unchanged,
    ''' without awaiting or wrapping it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeIDisbEByKeyPortType_findAeIDisbEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIDisbEResponse) Implements OnlineForms.QUADALIN.findAeIDisbEByKeyPortType.findAeIDisbEByKeyAsync
        Return MyBase.Channel.findAeIDisbEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous method, this returns the full response message task, so the caller
    ''' must read aeIDisbE from the completed result themselves. Exceptions are carried inside the
    ''' task rather than thrown at the call, unless the channel call itself throws.
    ''' </summary>
    Public Function findAeIDisbEByKeyAsync(ByVal findAeIDisbEByKey As findAeIDisbEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeIDisbEResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeIDisbEByKeyRequest = New OnlineForms.QUADALIN.findAeIDisbEByKeyRequest()
        inValue.findAeIDisbEByKey = findAeIDisbEByKey
        Return CType(Me,OnlineForms.QUADALIN.findAeIDisbEByKeyPortType).findAeIDisbEByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the insert call. AnonymousType true means the schema defines this type inline inside
''' its element rather than as a named type. The constructor presets facade to ASSETMGT, but
''' facadeSpecified starts False, so that default is left out of the XML unless the flag is set to
''' True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeAAssetE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to insert, serialized as the first child element.
    ''' </summary>
    Private aeAAssetEField As AeAAssetEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Serialization switch for facade. XmlSerializer writes the facade attribute only when this is
    ''' True, and sets it to True when reading XML that contains the attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets the facade attribute value. Because facadeFieldSpecified is still False, this
        ' value is sent only after facadeSpecified is set to True.
        Me.facadeField = FacadeType.ASSETMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeAAssetE() As AeAAssetEType
        Get
            Return Me.aeAAssetEField
        End Get
        Set
            Me.aeAAssetEField = value
            ' The event fires after the field is stored, so handlers read the new value. It also
            ' fires when the same value is assigned again, because no equality check is made.
            Me.RaisePropertyChanged("aeAAssetE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the payload element rather than as a child element, and
    ''' only when facadeSpecified is True.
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
    ''' XmlIgnore keeps the flag itself out of the XML. It only steers whether facade is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting this to True is the only way the constructor's ASSETMGT default, or any
            ' assigned facade, reaches the wire.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by every setter. In VB, RaiseEvent with no subscribed handlers does nothing, so no
    ''' null check is needed. The name passed must match the property name exactly for bindings to
    ''' react.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the insert call. As with the find request, IsWrapped false makes the payload
''' the body element itself.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeAAssetERequest
    
    ''' <summary>
    ''' Single body part carrying the insert payload. The namespace must match the service schema
    ''' for the server to bind it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeAAssetE As insertAeAAssetE
    
    ''' <summary>
    ''' Lets the client build an empty request before assigning the payload.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload as the body. Nothing yields a request without body content.
    ''' </summary>
    Public Sub New(ByVal insertAeAAssetE As insertAeAAssetE)
        MyBase.New
        Me.insertAeAAssetE = insertAeAAssetE
    End Sub
End Class

''' <summary>
''' Client proxy for the insert operation, following the same wrap, send and unwrap pattern as the
''' find client. Its response message type is updateAePPhsPredResponse, and only that response's
''' success member is returned from the synchronous method.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeAAssetEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeAAssetEPortType)
    Implements OnlineForms.QUADALIN.insertAeAAssetEPortType
    
    ''' <summary>
    ''' Reads the single configured endpoint for this contract from application configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint configuration when several exist.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the configured binding but overrides the target address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Address override given as an EndpointAddress instead of a string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Configures the client fully in code, bypassing the configuration file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface member reached only through a cast to the port interface. It passes the message to
    ''' the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAeAAssetEPortType_insertAeAAssetE(ByVal request As OnlineForms.QUADALIN.insertAeAAssetERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeAAssetEPortType.insertAeAAssetE
        Return MyBase.Channel.insertAeAAssetE(request)
    End Function
    
    ''' <summary>
    ''' Builds the request from the payload, calls the service synchronously through the interface,
    ''' and returns the response's success member. A Nothing response raises a
    ''' NullReferenceException on the final line, and service faults propagate as exceptions.
    ''' </summary>
    Public Function insertAeAAssetE(ByVal insertAeAAssetE1 As insertAeAAssetE) As success
        Dim inValue As OnlineForms.QUADALIN.insertAeAAssetERequest = New OnlineForms.QUADALIN.insertAeAAssetERequest()
        inValue.insertAeAAssetE = insertAeAAssetE1
        ' The cast routes the call to the interface method taking the request message, because the
        ' class's own insertAeAAssetE only accepts the payload type.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeAAssetEPortType).insertAeAAssetE(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous forwarding member that returns the channel's task as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAeAAssetEPortType_insertAeAAssetEAsync(ByVal request As OnlineForms.QUADALIN.insertAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeAAssetEPortType.insertAeAAssetEAsync
        Return MyBase.Channel.insertAeAAssetEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole response message task, so callers read success from the completed result.
    ''' This differs from the synchronous method, which unwraps it.
    ''' </summary>
    Public Function insertAeAAssetEAsync(ByVal insertAeAAssetE As insertAeAAssetE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeAAssetERequest = New OnlineForms.QUADALIN.insertAeAAssetERequest()
        inValue.insertAeAAssetE = insertAeAAssetE
        Return CType(Me,OnlineForms.QUADALIN.insertAeAAssetEPortType).insertAeAAssetEAsync(inValue)
    End Function
End Class

''' <summary>
''' Query payload for finding project components. The constructor presets facade to CP, which like
''' the insert payload is serialized only when facadeSpecified is True. The search record comes
''' first, then the optional sort list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeCpPrjCompByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The search record. Order 0 places it before the sort list in the XML.
    ''' </summary>
    Private aeCpPrjCompField As AeCpPrjCompType
    
    ''' <summary>
    ''' Sort criteria array. It is serialized as a wrapper element named list containing sortOrder
    ''' items.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Default facade for this query, sent only once facadeSpecified is set to True.
        Me.facadeField = FacadeType.CP
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPrjComp() As AeCpPrjCompType
        Get
            Return Me.aeCpPrjCompField
        End Get
        Set
            Me.aeCpPrjCompField = value
            Me.RaisePropertyChanged("aeCpPrjComp")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps the list after aeCpPrjComp. IsNullable false means a null array element is
    ''' skipped rather than written as an explicit nil item. A Nothing array omits the list wrapper
    ''' element, while an empty array writes an empty wrapper.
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
    
    ''' <summary>
    ''' XML attribute on the payload element, governed by facadeSpecified.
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
    ''' Not serialized. XmlSerializer uses it only to decide whether facade is written, and sets it
    ''' to True when reading XML that has the attribute.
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
    ''' Raises PropertyChanged for the given name. With no subscribers, RaiseEvent is a no-op.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type for a project component. Unlike the anonymous types, it can be referenced from
''' several elements. It pairs scalar attributes with child detail lists, and the Order values fix
''' attributes before details in the XML.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeCpPrjCompType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Scalar fields of the component. Each field is an AttributeType wrapper rather than a
    ''' primitive value.
    ''' </summary>
    Private attributesField As AeCpPrjCompTypeAttributes
    
    ''' <summary>
    ''' Child collections of the component. Nothing omits the details element entirely.
    ''' </summary>
    Private detailsField As AeCpPrjCompTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPrjCompTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing the attributes object raises the event only for this property. Later
            ' changes inside the replaced object raise events on that object, not here.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPrjCompTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' As with attributes, only the reference swap is reported from this class.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Common notifier for both properties of this type.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Scalar fields of a project component, each held as an AttributeType. None of the properties has
''' an explicit XML attribute, so each is written as a child element named after the property.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeCpPrjCompTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields follow. The setters store a value and then announce the property name,
    ''' without validation or conversion, so any AttributeType or Nothing is accepted.
    ''' </summary>
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private componentField As AttributeType
    
    Private compTypeField As AttributeType
    
    Private componentGroupField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private planBudgetField As AttributeType
    
    Private origBudgetField As AttributeType
    
    Private baseStartField As AttributeType
    
    Private estStartField As AttributeType
    
    Private actStartField As AttributeType
    
    Private baseEndField As AttributeType
    
    Private estEndField As AttributeType
    
    Private actEndField As AttributeType
    
    Private percentCompleteField As AttributeType
    
    Private longDescField As AttributeType
    
    Private recordIdField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private defaultRateField As AttributeType
    
    Private assetTagField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private mgrCompanyIdField As AttributeType
    
    Private mgrDeptIdField As AttributeType
    
    Private mgrOcCodeField As AttributeType
    
    Private mgrEmployeeIdField As AttributeType
    
    Private entryDateField As AttributeType
    
    Private entryClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private pmTimeTypeField As AttributeType
    
    ''' <summary>
    ''' Every property below uses the same pattern: the getter returns the backing field, and the
    ''' setter assigns it and then raises PropertyChanged with the matching name.
    ''' </summary>
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    ''' <summary>
    ''' The square brackets escape the identifier in VB. The element name and the name reported in
    ''' PropertyChanged stay plain component.
    ''' </summary>
    Public Property [component]() As AttributeType
        Get
            Return Me.componentField
        End Get
        Set
            Me.componentField = value
            Me.RaisePropertyChanged("component")
        End Set
    End Property
    
    Public Property compType() As AttributeType
        Get
            Return Me.compTypeField
        End Get
        Set
            Me.compTypeField = value
            Me.RaisePropertyChanged("compType")
        End Set
    End Property
    
    Public Property componentGroup() As AttributeType
        Get
            Return Me.componentGroupField
        End Get
        Set
            Me.componentGroupField = value
            Me.RaisePropertyChanged("componentGroup")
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
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    Public Property planBudget() As AttributeType
        Get
            Return Me.planBudgetField
        End Get
        Set
            Me.planBudgetField = value
            Me.RaisePropertyChanged("planBudget")
        End Set
    End Property
    
    Public Property origBudget() As AttributeType
        Get
            Return Me.origBudgetField
        End Get
        Set
            Me.origBudgetField = value
            Me.RaisePropertyChanged("origBudget")
        End Set
    End Property
    
    ''' <summary>
    ''' The baseStart, estStart and actStart properties that begin here are separate fields, and no
    ''' code here relates them to each other or to the end dates.
    ''' </summary>
    Public Property baseStart() As AttributeType
        Get
            Return Me.baseStartField
        End Get
        Set
            Me.baseStartField = value
            Me.RaisePropertyChanged("baseStart")
        End Set
    End Property
    
    Public Property estStart() As AttributeType
        Get
            Return Me.estStartField
        End Get
        Set
            Me.estStartField = value
            Me.RaisePropertyChanged("estStart")
        End Set
    End Property
    
    Public Property actStart() As AttributeType
        Get
            Return Me.actStartField
        End Get
        Set
            Me.actStartField = value
            Me.RaisePropertyChanged("actStart")
        End Set
    End Property
    
    Public Property baseEnd() As AttributeType
        Get
            Return Me.baseEndField
        End Get
        Set
            Me.baseEndField = value
            Me.RaisePropertyChanged("baseEnd")
        End Set
    End Property
    
    Public Property estEnd() As AttributeType
        Get
            Return Me.estEndField
        End Get
        Set
            Me.estEndField = value
            Me.RaisePropertyChanged("estEnd")
        End Set
    End Property
    
    Public Property actEnd() As AttributeType
        Get
            Return Me.actEndField
        End Get
        Set
            Me.actEndField = value
            Me.RaisePropertyChanged("actEnd")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as an AttributeType like the rest, so nothing here enforces a numeric range.
    ''' </summary>
    Public Property percentComplete() As AttributeType
        Get
            Return Me.percentCompleteField
        End Get
        Set
            Me.percentCompleteField = value
            Me.RaisePropertyChanged("percentComplete")
        End Set
    End Property
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    Public Property recordId() As AttributeType
        Get
            Return Me.recordIdField
        End Get
        Set
            Me.recordIdField = value
            Me.RaisePropertyChanged("recordId")
        End Set
    End Property
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Property defaultRate() As AttributeType
        Get
            Return Me.defaultRateField
        End Get
        Set
            Me.defaultRateField = value
            Me.RaisePropertyChanged("defaultRate")
        End Set
    End Property
    
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    Public Property mgrCompanyId() As AttributeType
        Get
            Return Me.mgrCompanyIdField
        End Get
        Set
            Me.mgrCompanyIdField = value
            Me.RaisePropertyChanged("mgrCompanyId")
        End Set
    End Property
    
    Public Property mgrDeptId() As AttributeType
        Get
            Return Me.mgrDeptIdField
        End Get
        Set
            Me.mgrDeptIdField = value
            Me.RaisePropertyChanged("mgrDeptId")
        End Set
    End Property
    
    Public Property mgrOcCode() As AttributeType
        Get
            Return Me.mgrOcCodeField
        End Get
        Set
            Me.mgrOcCodeField = value
            Me.RaisePropertyChanged("mgrOcCode")
        End Set
    End Property
    
    Public Property mgrEmployeeId() As AttributeType
        Get
            Return Me.mgrEmployeeIdField
        End Get
        Set
            Me.mgrEmployeeIdField = value
            Me.RaisePropertyChanged("mgrEmployeeId")
        End Set
    End Property
    
    ''' <summary>
    ''' The entry and edit fields are plain settable properties, and nothing here fills them
    ''' automatically.
    ''' </summary>
    Public Property entryDate() As AttributeType
        Get
            Return Me.entryDateField
        End Get
        Set
            Me.entryDateField = value
            Me.RaisePropertyChanged("entryDate")
        End Set
    End Property
    
    Public Property entryClerk() As AttributeType
        Get
            Return Me.entryClerkField
        End Get
        Set
            Me.entryClerkField = value
            Me.RaisePropertyChanged("entryClerk")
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
    
    Public Property pmTimeType() As AttributeType
        Get
            Return Me.pmTimeTypeField
        End Get
        Set
            Me.pmTimeTypeField = value
            Me.RaisePropertyChanged("pmTimeType")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Notifier shared by all the component attribute properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Child collections of a project component. Each array is written as a wrapper element named after
''' its property, holding items with the given element name. IsNullable false drops null entries,
''' and a Nothing array omits its wrapper element.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeCpPrjCompTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Detail rows, which are themselves full records with attributes and their own details.
    ''' </summary>
    Private aeCpPrjCompDListField() As AeCpPrjCompDType
    
    Private aeCpPrjCompUdfListField() As AeCpPrjCompUdfType
    
    Private aeCpPrjCompFundListField() As AeCpPrjCompFundType
    
    Private aeCpPrjCompAcctListField() As AeCpPrjCompAcctType
    
    Private aeCpPrjCompCostListField() As AeCpPrjCompCostType
    
    Private aeCpPrjCompBudFyListField() As AeCpPrjCompBudFyType
    
    ''' <summary>
    ''' Assigning a new array raises the event, but changing elements inside an existing array does
    ''' not.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompD", IsNullable:=false)>  _
    Public Property aeCpPrjCompDList() As AeCpPrjCompDType()
        Get
            Return Me.aeCpPrjCompDListField
        End Get
        Set
            Me.aeCpPrjCompDListField = value
            Me.RaisePropertyChanged("aeCpPrjCompDList")
        End Set
    End Property
    
    ''' <summary>
    ''' User-defined field entries for the component, written as aeCpPrjCompUdf items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompUdf", IsNullable:=false)>  _
    Public Property aeCpPrjCompUdfList() As AeCpPrjCompUdfType()
        Get
            Return Me.aeCpPrjCompUdfListField
        End Get
        Set
            Me.aeCpPrjCompUdfListField = value
            Me.RaisePropertyChanged("aeCpPrjCompUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Funding entries written as aeCpPrjCompFund items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompFund", IsNullable:=false)>  _
    Public Property aeCpPrjCompFundList() As AeCpPrjCompFundType()
        Get
            Return Me.aeCpPrjCompFundListField
        End Get
        Set
            Me.aeCpPrjCompFundListField = value
            Me.RaisePropertyChanged("aeCpPrjCompFundList")
        End Set
    End Property
    
    ''' <summary>
    ''' Account entries written as aeCpPrjCompAcct items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompAcct", IsNullable:=false)>  _
    Public Property aeCpPrjCompAcctList() As AeCpPrjCompAcctType()
        Get
            Return Me.aeCpPrjCompAcctListField
        End Get
        Set
            Me.aeCpPrjCompAcctListField = value
            Me.RaisePropertyChanged("aeCpPrjCompAcctList")
        End Set
    End Property
    
    ''' <summary>
    ''' Cost entries written as aeCpPrjCompCost items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompCost", IsNullable:=false)>  _
    Public Property aeCpPrjCompCostList() As AeCpPrjCompCostType()
        Get
            Return Me.aeCpPrjCompCostListField
        End Get
        Set
            Me.aeCpPrjCompCostListField = value
            Me.RaisePropertyChanged("aeCpPrjCompCostList")
        End Set
    End Property
    
    ''' <summary>
    ''' Budget entries written as aeCpPrjCompBudFy items.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompBudFy", IsNullable:=false)>  _
    Public Property aeCpPrjCompBudFyList() As AeCpPrjCompBudFyType()
        Get
            Return Me.aeCpPrjCompBudFyListField
        End Get
        Set
            Me.aeCpPrjCompBudFyListField = value
            Me.RaisePropertyChanged("aeCpPrjCompBudFyList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Notifier shared by all six list properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named type for one component detail row. It follows the same attributes-then-details shape as
''' AeCpPrjCompType, so a detail row can carry its own scalar attributes and nested collections.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpPrjCompDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Scalar fields of the detail row.
    ''' </summary>
    Private attributesField As AeCpPrjCompDTypeAttributes
    
    ''' <summary>
    ''' Nested collections of the detail row. Nothing omits the element.
    ''' </summary>
    Private detailsField As AeCpPrjCompDTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPrjCompDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Reports only the replacement of the attributes object, not changes made inside it.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPrjCompDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Reports only the replacement of the details object.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged for the given name, and does nothing when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
