
''' <summary>
''' Declares XML-serializable data classes, WCF message contracts and client proxies for calling
''' SOAP operations in one shared XML namespace. Each data class keeps its values in private backing
''' fields; every property setter stores the value and then raises PropertyChanged with the
''' property's name, so any listener sees each assignment. The message contract classes wrap a
''' single data object as the unwrapped SOAP body. Each PortTypeClient turns a plain call into a
''' request message, sends it through the ClientBase channel via its explicit interface
''' implementation, and unwraps the reply. XmlElement Order values fix the sequence of child
''' elements, and each facade/facadeSpecified pair decides whether the facade XML attribute is
''' written at all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpLTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declaring the event makes Visual Basic create a hidden backing delegate field named
    ''' PropertyChangedEvent, which RaisePropertyChanged reads. This class has no data members of
    ''' its own, so it serializes as an empty element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The handler list is copied into a local first. The null check and the invocation then
        ' see the same delegate, even if another thread removes the last handler between the two
        ' steps.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' The backing field is Nothing while no handler is attached, so raising with no
        ' subscribers does nothing instead of throwing.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpMType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order:=0 on attributes and Order:=1 on details make the serializer write the attributes
    ''' element before the details element. If another element is added to this class, it also needs
    ''' an explicit Order, because XmlSerializer does not accept a mix of ordered and unordered
    ''' elements in one type.
    ''' </summary>
    Private attributesField As AeLShpMTypeAttributes
    
    ''' <summary>
    ''' Holds an AeLShpMTypeDetails, which has no serializable members, so a non-Nothing value is
    ''' written as an empty details element.
    ''' </summary>
    Private detailsField As AeLShpMTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLShpMTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(ByVal value As AeLShpMTypeAttributes)
            ' The setter does not compare the old and new values, so assigning the same object
            ' again still raises PropertyChanged.
            Me.attributesField = value
            ' The string must match the property name exactly. Binding code looks up the changed
            ' property by this text, and a mismatch would leave bound views stale.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLShpMTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(ByVal value As AeLShpMTypeDetails)
            Me.detailsField = value
            ' Setting details to Nothing still raises the event, and the serializer then omits the
            ' details element from the output.
            Me.RaisePropertyChanged("details")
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpMTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These four fields all have type AttributeType. Their properties carry no XmlElement
    ''' attribute, so each one is serialized as a child element named after its property.
    ''' </summary>
    Private shopField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set(ByVal value As AttributeType)
            Me.shopField = value
            ' Each setter in this class follows the same store-then-notify order, so a handler
            ' that reads shop during the event already sees the new value.
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    '''<remarks/>
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set(ByVal value As AttributeType)
            Me.roleIdField = value
            ' A handler triggered by this call runs synchronously, before the setter returns.
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set(ByVal value As AttributeType)
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set(ByVal value As AttributeType)
            Me.editClerkField = value
            ' A value of Nothing omits the editClerk element on serialization, but the change
            ' event is still raised.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers are invoked with Me as the sender, so one handler attached to several
            ' instances can tell them apart.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpMTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like the other details classes here, this one exposes only the change event, so it
    ''' serializes as an empty element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpXType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeLShpXType has the same shape as AeLShpMType: attributes is written at Order 0 and details
    ''' at Order 1, each using its own nested type.
    ''' </summary>
    Private attributesField As AeLShpXTypeAttributes
    
    Private detailsField As AeLShpXTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLShpXTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set(ByVal value As AeLShpXTypeAttributes)
            Me.attributesField = value
            ' Raising the event after the assignment lets listeners read attributes and get the
            ' new object.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLShpXTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set(ByVal value As AeLShpXTypeDetails)
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpXTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has the same four AttributeType members as AeLShpMTypeAttributes. It is a
    ''' distinct type, so an instance of one cannot be assigned where the other is expected.
    ''' </summary>
    Private shopField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set(ByVal value As AttributeType)
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    '''<remarks/>
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set(ByVal value As AttributeType)
            Me.roleIdField = value
            ' The event name is passed as a literal, so renaming the property requires changing
            ' this string too.
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set(ByVal value As AttributeType)
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set(ByVal value As AttributeType)
            Me.editClerkField = value
            ' Setting editClerk affects only this instance; its AeLShpXType parent gets no
            ' notification from this class's event.
            Me.RaisePropertyChanged("editClerk")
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpXTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has no members besides the change event and its raiser.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeLShpERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeLShpE As OnlineForms.QUADALIN.updateAeLShpE
    
    '''<remarks/>
    Public Sub New()
        ' A parameterless constructor lets WCF create the message before filling in its body
        ' member.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal updateAeLShpE As OnlineForms.QUADALIN.updateAeLShpE)
        MyBase.New
        ' IsWrapped:=false puts this object directly in the SOAP body, with no extra element named
        ' after the operation, so its own element name is what the service receives.
        Me.updateAeLShpE = updateAeLShpE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeLShpEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeLShpEPortType)
    Implements OnlineForms.QUADALIN.updateAeLShpEPortType
    
    '''<remarks/>
    Public Sub New()
        ' With no arguments, ClientBase reads the client endpoint for this contract from the
        ' application configuration.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' The name picks one endpoint element from configuration when more than one is defined for
        ' this contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' The string address replaces the address from the named configuration endpoint, while the
        ' binding settings still come from configuration.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' The binding and address are both supplied in code, so this overload needs no
        ' configuration entry for the endpoint.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeLShpEPortType_updateAeLShpE(ByVal request As OnlineForms.QUADALIN.updateAeLShpERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeLShpEPortType.updateAeLShpE
        ' Channel is the proxy that ClientBase creates for the contract. This call sends the SOAP
        ' request and blocks until the reply arrives or the call fails with an exception.
        Return MyBase.Channel.updateAeLShpE(request)
    End Function
    
    '''<remarks/>
    Public Function updateAeLShpE(ByVal updateAeLShpE1 As OnlineForms.QUADALIN.updateAeLShpE) As OnlineForms.QUADALIN.success
        ' A new request message is built for each call, so the caller's updateAeLShpE object is
        ' only referenced, never reused between messages.
        Dim inValue As OnlineForms.QUADALIN.updateAeLShpERequest = New OnlineForms.QUADALIN.updateAeLShpERequest()
        inValue.updateAeLShpE = updateAeLShpE1
        ' Casting Me to the port type interface dispatches to the explicitly implemented
        ' QUADALIN_updateAeLShpEPortType_updateAeLShpE, which forwards to the channel. This
        ' method only builds the request message and unwraps the reply.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeLShpEPortType).updateAeLShpE(inValue)
        ' Only the success member of the reply is returned; the rest of the response message is
        ' dropped.
        Return retVal.success
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAeLShpEPortType_updateAeLShpEAsync(ByVal request As OnlineForms.QUADALIN.updateAeLShpERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeLShpEPortType.updateAeLShpEAsync
        ' The returned task completes when the reply arrives, and communication errors surface
        ' when it is awaited.
        Return MyBase.Channel.updateAeLShpEAsync(request)
    End Function
    
    '''<remarks/>
    Public Function updateAeLShpEAsync(ByVal updateAeLShpE As OnlineForms.QUADALIN.updateAeLShpE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        ' Unlike the synchronous updateAeLShpE, this wrapper returns the whole response message,
        ' so callers read success from the task's result themselves.
        Dim inValue As OnlineForms.QUADALIN.updateAeLShpERequest = New OnlineForms.QUADALIN.updateAeLShpERequest()
        inValue.updateAeLShpE = updateAeLShpE
        ' The call goes through the interface cast so that it reaches the explicit implementation
        ' above, which forwards it to the channel.
        Return CType(Me,OnlineForms.QUADALIN.updateAeLShpEPortType).updateAeLShpEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSUsrDByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the AeSUsrDType that is sent as the first element of the request (Order 0).
    ''' </summary>
    Private aeSUsrDField As AeSUsrDType
    
    ''' <summary>
    ''' The list is written as a list wrapper element holding one sortOrder element per entry. When
    ''' the array is Nothing, the whole wrapper element is left out.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Under the XmlSerializer Specified convention, the facade attribute is written only while
    ''' this flag is True. On deserialization, the flag is set to True when the attribute is present
    ''' in the input.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' facade starts as SPACE, but facadeFieldSpecified stays False. A new instance therefore
        ' sends no facade attribute until a caller sets facadeSpecified to True, and only then is
        ' SPACE written.
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSUsrD() As AeSUsrDType
        Get
            Return Me.aeSUsrDField
        End Get
        Set(ByVal value As AeSUsrDType)
            Me.aeSUsrDField = value
            Me.RaisePropertyChanged("aeSUsrD")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set(ByVal value() As SortObjectType)
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set(ByVal value As FacadeType)
            ' Assigning facade does not set facadeSpecified. A value set here, for example KEY, is
            ' omitted from the XML unless facadeSpecified is also True.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.facadeFieldSpecified = value
            ' The flag has its own change notification, separate from facade, so listeners see two
            ' events when a caller sets both.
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSUsrDByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSUsrDByDocument As OnlineForms.QUADALIN.findAeSUsrDByDocument
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeSUsrDByDocument As OnlineForms.QUADALIN.findAeSUsrDByDocument)
        MyBase.New
        ' The constructor stores the given reference as the single body member of the unwrapped
        ' request.
        Me.findAeSUsrDByDocument = findAeSUsrDByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSUsrDByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSUsrD", IsNullable:=false)>  _
    Public aeSUsrDList() As AeSUsrDType
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeSUsrDList() As AeSUsrDType)
        MyBase.New
        ' The constructor keeps the caller's array reference as the response body.
        Me.aeSUsrDList = aeSUsrDList
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSUsrDByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeSUsrDByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeSUsrDByDocumentPortType
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSUsrDByDocumentPortType_findAeSUsrDByDocument(ByVal request As OnlineForms.QUADALIN.findAeSUsrDByDocumentRequest) As OnlineForms.QUADALIN.findAeSUsrDByDocumentResponse Implements OnlineForms.QUADALIN.findAeSUsrDByDocumentPortType.findAeSUsrDByDocument
        ' This is the only method that reaches the channel for the synchronous find operation;
        ' findAeSUsrDByDocument below gets here through the interface cast.
        Return MyBase.Channel.findAeSUsrDByDocument(request)
    End Function
    
    '''<remarks/>
    Public Function findAeSUsrDByDocument(ByVal findAeSUsrDByDocument1 As OnlineForms.QUADALIN.findAeSUsrDByDocument) As OnlineForms.QUADALIN.AeSUsrDType()
        Dim inValue As OnlineForms.QUADALIN.findAeSUsrDByDocumentRequest = New OnlineForms.QUADALIN.findAeSUsrDByDocumentRequest()
        ' The search object becomes the single body member of the request message.
        inValue.findAeSUsrDByDocument = findAeSUsrDByDocument1
        Dim retVal As OnlineForms.QUADALIN.findAeSUsrDByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeSUsrDByDocumentPortType).findAeSUsrDByDocument(inValue)
        ' The array is returned directly from the response, so the caller gets whatever the
        ' deserializer produced for aeSUsrDList.
        Return retVal.aeSUsrDList
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSUsrDByDocumentPortType_findAeSUsrDByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeSUsrDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSUsrDByDocumentResponse) Implements OnlineForms.QUADALIN.findAeSUsrDByDocumentPortType.findAeSUsrDByDocumentAsync
        ' This asynchronous counterpart forwards the request message to the channel unchanged.
        Return MyBase.Channel.findAeSUsrDByDocumentAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeSUsrDByDocumentAsync(ByVal findAeSUsrDByDocument As OnlineForms.QUADALIN.findAeSUsrDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeSUsrDByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeSUsrDByDocumentRequest = New OnlineForms.QUADALIN.findAeSUsrDByDocumentRequest()
        inValue.findAeSUsrDByDocument = findAeSUsrDByDocument
        ' The task yields the full response message; callers read aeSUsrDList from it themselves.
        Return CType(Me,OnlineForms.QUADALIN.findAeSUsrDByDocumentPortType).findAeSUsrDByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeKacRequestE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' This flag works like the one in findAeSUsrDByDocument: facade appears in the XML only while
    ''' this flag is True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default here is KEY rather than SPACE. Even so, it is not sent unless
        ' facadeSpecified is set to True.
        Me.facadeField = FacadeType.KEY
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set(ByVal value As FacadeType)
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.facadeFieldSpecified = value
            ' Setting this flag to False keeps the current facade value but drops the attribute
            ' from the next serialized message.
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeKacRequestERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeKacRequestE As OnlineForms.QUADALIN.templateAeKacRequestE
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal templateAeKacRequestE As OnlineForms.QUADALIN.templateAeKacRequestE)
        MyBase.New
        ' The template request carries only this object, whose sole serializable content is the
        ' optional facade attribute.
        Me.templateAeKacRequestE = templateAeKacRequestE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeKacRequestEResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeKacRequestE As AeKacRequestEType
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeKacRequestE As AeKacRequestEType)
        MyBase.New
        ' The response's single body member holds the AeKacRequestEType that the service returns
        ' for the template request.
        Me.aeKacRequestE = aeKacRequestE
    End Sub
End Class
