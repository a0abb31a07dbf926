' Defines the XML payload classes, SOAP message wrappers and client proxies for two update
' operations and one key lookup. A caller fills a payload such as updateAeArtifactLink with an
' AeArtifactLinkType and its attributes, then passes it to a client method. The client wraps the
' payload in a message class whose single member becomes the SOAP body, sends it through the WCF
' channel held by ClientBase, and returns the reply. Each payload setter raises PropertyChanged
' after storing its value. Each facade value set in a constructor is sent only when its matching
' facadeSpecified flag is True.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Holds the attribute values of one request record as AttributeType objects. AnonymousType:=True
''' makes XmlSerializer treat this class as the unnamed type of an enclosing schema element, so the
''' class name never appears as a type name in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeKacRequestDTypeAttributes
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No member of this class has an XML mapping attribute, so XmlSerializer writes each public
    ''' property as a child element named after the property. A property left as Nothing produces no
    ''' element at all.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private seqField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    Private locIdField As AttributeType
    
    Private apIdField As AttributeType
    
    Private lockIdField As AttributeType
    
    Private qtyField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every setter in this class stores the value first and then raises PropertyChanged, so a
    ''' handler reading the property sees the new value. The event fires even when the new value
    ''' equals the old one. It also fires for each assignment XmlSerializer makes while
    ''' deserializing.
    ''' </summary>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            ' The string passed here must match the property name exactly, because listeners use
            ' it to tell which property changed. If the property is renamed and this literal is
            ' not, notifications stop matching.
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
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
    
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property
    
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    Public Property apId() As AttributeType
        Get
            Return Me.apIdField
        End Get
        Set
            Me.apIdField = value
            Me.RaisePropertyChanged("apId")
        End Set
    End Property
    
    Public Property lockId() As AttributeType
        Get
            Return Me.lockIdField
        End Get
        Set
            Me.lockIdField = value
            Me.RaisePropertyChanged("lockId")
        End Set
    End Property
    
    Public Property qty() As AttributeType
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = value
            Me.RaisePropertyChanged("qty")
        End Set
    End Property
    
    ''' <summary>
    ''' Despite its name, editDate is an AttributeType like its siblings rather than a date type, so
    ''' its XML content comes entirely from that object.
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
    ''' With no subscribers, RaiseEvent does nothing, so instances work the same whether or not
    ''' anything is bound to them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This method is Protected so that a subclass can raise notifications for its own properties
    ''' through the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so XmlSerializer writes an instance as an empty element and skips any
''' child content it finds when reading one. Only the notification plumbing is present.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeKacRequestDTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=False makes WCF place the single body member directly as the SOAP body element,
''' instead of wrapping it in an extra element named after the operation. The client methods build a
''' new instance for each call.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeKacRequestERequest
    
    ''' <summary>
    ''' Order:=0 makes this the first and only body part. The namespace must match the one the
    ''' service expects, or the server will not recognize the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeKacRequestE As updateAeKacRequestE
    
    ''' <summary>
    ''' The client methods use this parameterless constructor and assign the field afterwards. The
    ''' second constructor does both in one step.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeKacRequestE As updateAeKacRequestE)
        MyBase.New
        Me.updateAeKacRequestE = updateAeKacRequestE
    End Sub
End Class

''' <summary>
''' Typed proxy that inherits channel creation, opening and closing from ClientBase. It implements
''' the contract interface so that each call can be forwarded to the channel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeKacRequestEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeKacRequestEPortType)
    Implements OnlineForms.QUADALIN.updateAeKacRequestEPortType
    
    ''' <summary>
    ''' Reads the endpoint from the application configuration. ClientBase throws if the
    ''' configuration does not identify a single client endpoint for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint from the configuration. The overloads below keep that entry's
    ''' binding but replace its address.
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
    ''' Does no configuration lookup, because the caller supplies both the binding and the address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit contract implementation, hidden from IntelliSense by EditorBrowsable. It passes the
    ''' message unchanged to the channel, which ClientBase creates on first access.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeKacRequestEPortType_updateAeKacRequestE(ByVal request As OnlineForms.QUADALIN.updateAeKacRequestERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeKacRequestEPortType.updateAeKacRequestE
        ' Any communication exception or SOAP fault raised by the channel propagates to the caller
        ' unchanged.
        Return MyBase.Channel.updateAeKacRequestE(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload that takes the bare payload, wraps it in a request message, calls the
    ''' contract method, and returns only the success member of the reply.
    ''' </summary>
    Public Function updateAeKacRequestE(ByVal updateAeKacRequestE1 As OnlineForms.QUADALIN.updateAeKacRequestE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeKacRequestERequest = New OnlineForms.QUADALIN.updateAeKacRequestERequest()
        inValue.updateAeKacRequestE = updateAeKacRequestE1
        ' The cast is needed because, on the class, the name updateAeKacRequestE belongs to this
        ' overload, which takes a different argument type. Through the interface, the same name
        ' routes to the implementing method above.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeKacRequestEPortType).updateAeKacRequestE(inValue)
        ' Callers that need more of the reply than success should call the interface method
        ' directly to get the whole response object.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the synchronous contract method. The channel returns a Task that
    ''' completes when the reply arrives, and any error surfaces when that Task is awaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeKacRequestEPortType_updateAeKacRequestEAsync(ByVal request As OnlineForms.QUADALIN.updateAeKacRequestERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeKacRequestEPortType.updateAeKacRequestEAsync
        Return MyBase.Channel.updateAeKacRequestEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this method returns the whole response inside the Task, so
    ''' callers read success themselves after awaiting it.
    ''' </summary>
    Public Function updateAeKacRequestEAsync(ByVal updateAeKacRequestE As OnlineForms.QUADALIN.updateAeKacRequestE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeKacRequestERequest = New OnlineForms.QUADALIN.updateAeKacRequestERequest()
        inValue.updateAeKacRequestE = updateAeKacRequestE
        Return CType(Me,OnlineForms.QUADALIN.updateAeKacRequestEPortType).updateAeKacRequestEAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for the artifact link update. The link data is written as the only child
''' element, and facade is written as an XML attribute on this element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeArtifactLink
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeArtifactLinkField As AeArtifactLinkType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' This field follows the XmlSerializer convention for members named xxxSpecified. While it is
    ''' False, the facade attribute is left out of the XML even though facadeField holds a value.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default facade is CR. Because facadeFieldSpecified starts as False, this default is
        ' not transmitted unless facadeSpecified is set to True.
        Me.facadeField = OnlineForms.QUADALIN.FacadeType.CR
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeArtifactLink() As AeArtifactLinkType
        Get
            Return Me.aeArtifactLinkField
        End Get
        Set
            Me.aeArtifactLinkField = value
            Me.RaisePropertyChanged("aeArtifactLink")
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
    ''' XmlIgnore keeps this flag itself out of the XML. The serializer reads it to decide whether
    ''' to write facade, and sets it to True when incoming XML contains facade.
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
''' Named schema type for one link: an attributes element followed by a details element. The Order
''' values fix that sequence in the XML that is written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeArtifactLinkType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeArtifactLinkTypeAttributes
    
    Private detailsField As AeArtifactLinkTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeArtifactLinkTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeArtifactLinkTypeDetails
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
''' Holds five AttributeType values for one link. As in the other attribute class, each property
''' that is not Nothing becomes a child element named after the property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeArtifactLinkTypeAttributes
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private docIdField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private typeIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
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
    
    Public Property typeId() As AttributeType
        Get
            Return Me.typeIdField
        End Get
        Set
            Me.typeIdField = value
            Me.RaisePropertyChanged("typeId")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Like AeKacRequestDTypeDetails, this class has no data members, so it serializes as an empty
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeArtifactLinkTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the artifact link operation. It follows the same unwrapped-body rule as
''' updateAeKacRequestERequest, with the payload as the sole body element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeArtifactLinkRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeArtifactLink As updateAeArtifactLink
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeArtifactLink As updateAeArtifactLink)
        MyBase.New
        Me.updateAeArtifactLink = updateAeArtifactLink
    End Sub
End Class

''' <summary>
''' Proxy for the artifact link operation, built the same way as updateAeKacRequestEPortTypeClient.
''' Both proxies receive an updateAePPhsPredResponse as their reply type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeArtifactLinkPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeArtifactLinkPortType)
    Implements OnlineForms.QUADALIN.updateAeArtifactLinkPortType
    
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
    ''' Forwards the prepared message to the channel without changing it. Any exception raised there
    ''' reaches the caller as it is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeArtifactLinkPortType_updateAeArtifactLink(ByVal request As OnlineForms.QUADALIN.updateAeArtifactLinkRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeArtifactLinkPortType.updateAeArtifactLink
        Return MyBase.Channel.updateAeArtifactLink(request)
    End Function
    
    ''' <summary>
    ''' Wraps the bare payload in a request message and returns only the success member of the
    ''' reply.
    ''' </summary>
    Public Function updateAeArtifactLink(ByVal updateAeArtifactLink1 As OnlineForms.QUADALIN.updateAeArtifactLink) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeArtifactLinkRequest = New OnlineForms.QUADALIN.updateAeArtifactLinkRequest()
        inValue.updateAeArtifactLink = updateAeArtifactLink1
        ' The cast routes the call through the contract interface to the implementing method
        ' above. Without it, the name would resolve to this overload, which takes a different
        ' argument type.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeArtifactLinkPortType).updateAeArtifactLink(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeArtifactLinkPortType_updateAeArtifactLinkAsync(ByVal request As OnlineForms.QUADALIN.updateAeArtifactLinkRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeArtifactLinkPortType.updateAeArtifactLinkAsync
        Return MyBase.Channel.updateAeArtifactLinkAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task holding the whole response rather than only success, unlike the synchronous
    ''' overload.
    ''' </summary>
    Public Function updateAeArtifactLinkAsync(ByVal updateAeArtifactLink As OnlineForms.QUADALIN.updateAeArtifactLink) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeArtifactLinkRequest = New OnlineForms.QUADALIN.updateAeArtifactLinkRequest()
        inValue.updateAeArtifactLink = updateAeArtifactLink
        Return CType(Me,OnlineForms.QUADALIN.updateAeArtifactLinkPortType).updateAeArtifactLinkAsync(inValue)
    End Function
End Class

''' <summary>
''' Lookup request that carries the key of the record to find, plus a facade attribute controlled by
''' facadeSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIPoeEByKey
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The key object is written as the first child element. If it is Nothing, no key element is
    ''' sent.
    ''' </summary>
    Private aeIPoeEKeyField As AeIPoeEKeyType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default facade is PURCHASING, but it reaches the XML only after facadeSpecified is
        ' set to True. Leaving the flag False omits facade from the request entirely.
        Me.facadeField = OnlineForms.QUADALIN.FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIPoeEKey() As AeIPoeEKeyType
        Get
            Return Me.aeIPoeEKeyField
        End Get
        Set
            Me.aeIPoeEKeyField = value
            Me.RaisePropertyChanged("aeIPoeEKey")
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeEKeyType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private poCodeField As String
    
    ''' <summary>
    ''' poCode is written as an XML attribute on the key element rather than as child text. A
    ''' Nothing value omits the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property poCode() As String
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type with the same shape as AeArtifactLinkType: an attributes element followed by a
''' details element, in the order set by the Order values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeEType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeIPoeETypeAttributes
    
    Private detailsField As AeIPoeETypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoeETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoeETypeDetails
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
