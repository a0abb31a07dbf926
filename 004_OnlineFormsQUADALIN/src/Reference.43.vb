
''' <summary>
''' Defines the data shapes and the client for a web service that looks up a report record by key
''' and exchanges it as XML. The record classes map to elements in one fixed XML namespace. Each
''' holds its values in private fields and exposes them through properties whose setters store the
''' new value, then raise PropertyChanged with the property's name, so bound views see the change.
''' Container types pair an attributes part with a details part, and XmlElement Order puts
''' attributes first. findAeReportByKeyPortTypeClient wraps the caller's key object in
''' findAeReportByKeyRequest, sends it over the ClientBase channel, and takes the report from
''' findAeReportByKeyResponse. templateAeCApiE pairs its facade value with a Specified flag that
''' controls whether the XML attribute is written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportAuthzTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every value in this class is an AttributeType rather than a plain string or number. Each
    ''' field stays Nothing until its property is set, either by calling code or by the XML
    ''' serializer while reading a response.
    ''' </summary>
    Private idField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property id() As AttributeType
        Get
            ' The getter returns the stored reference and has no side effects, so reading a
            ' property never raises PropertyChanged.
            Return Me.idField
        End Get
        Set
            ' The value is stored before the event is raised. A handler that reads id from inside
            ' PropertyChanged therefore sees the new value. Reversing these two lines would hand
            ' handlers the old value.
            Me.idField = value
            ' There is no equality check, so assigning the same object again still raises the
            ' event. The serializer also goes through this setter when it fills the object, so
            ' listeners attached before deserialization get one event per element read.
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    '''<remarks/>
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            ' The name passed must match the property name exactly, because binding code matches
            ' on that string. Renaming the property without changing this literal would break
            ' those updates.
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' Same store-then-notify order as the other setters, so the new editDate is visible to
            ' handlers.
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            ' Raises the event after editClerkField is replaced. The new reference can be Nothing,
            ' which clears the value.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' The only listener hook in this class. In Visual Basic, RaiseEvent does nothing when no
    ''' handler is attached, so setters work without any subscriber.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter funnels through this method, which sends Me as the sender and the given name.
    ''' It is Protected, so a derived class can raise the event for its own properties under the
    ''' same contract.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built for each call. Handlers run synchronously on the
        ' calling thread before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportAuthzTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This class declares no properties, so its own code never calls this method. Because it is
    ''' Protected, a derived class can still use it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportScreenType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the scalar part of a screen record. The type is an anonymous nested XML type, so it
    ''' serializes only as the child element of this class.
    ''' </summary>
    Private attributesField As AeReportScreenTypeAttributes
    
    ''' <summary>
    ''' Holds the nested part of the record. The type's own code shows no data members.
    ''' </summary>
    Private detailsField As AeReportScreenTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeReportScreenTypeAttributes
        Get
            ' Returns the stored attributes object itself, not a copy, so changes made to the
            ' returned object do not raise PropertyChanged on this container.
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole attributes object raises "attributes" here. Later edits to
            ' fields inside it raise events only on that inner object.
            Me.attributesField = value
            ' Handlers listening on the container learn only that the reference changed. To follow
            ' individual field edits they must subscribe to the new inner object as well.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeReportScreenTypeDetails
        Get
            ' Order:=1 on this property makes the serializer write and expect details after
            ' attributes. Adding a new element means giving it a distinct Order.
            Return Me.detailsField
        End Get
        Set
            ' Stores the new details reference, which can be Nothing, and then notifies.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attached here hear only about attributes and details being replaced, not about
    ''' changes inside them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Builds the event args with the caller's literal name. Here that is "attributes" or
        ' "details".
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportScreenTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Ten AttributeType fields follow. Because these properties have no XmlElement Order, the
    ''' serializer uses declaration order, so moving a field changes the element sequence.
    ''' </summary>
    Private idField As AttributeType
    
    ''' <summary>
    ''' Backing value for screenName. It stays Nothing until assigned.
    ''' </summary>
    Private screenNameField As AttributeType
    
    ''' <summary>
    ''' custom001 through custom006 share one pattern: an untyped AttributeType slot with its own
    ''' setter and event name. Their meaning is not defined in this class.
    ''' </summary>
    Private custom001Field As AttributeType
    
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property id() As AttributeType
        Get
            ' Returns the id holder unchanged. No default object is created, so callers must
            ' handle Nothing.
            Return Me.idField
        End Get
        Set
            ' Store first, then notify, matching every setter in this file.
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    '''<remarks/>
    Public Property screenName() As AttributeType
        Get
            Return Me.screenNameField
        End Get
        Set
            ' Assigns the screenName holder. The event name below must stay "screenName" to match
            ' the property.
            Me.screenNameField = value
            Me.RaisePropertyChanged("screenName")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            ' Each custom setter raises its own name. A listener can tell custom001 from custom006
            ' only by PropertyName.
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            ' Raises "custom002" after the field is updated.
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            ' Raises "custom003" after the field is updated.
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            ' Raises "custom004" after the field is updated.
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            ' Raises "custom005" after the field is updated.
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            ' Raises "custom006" after the field is updated.
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' Raises "editDate" after storing. No format or date check is done on the
            ' AttributeType value.
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            ' Raises "editClerk" after storing. No validation is done.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Same notification contract as the other record classes in this file.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sends Me as the sender so a handler shared across several records can tell which one
        ' changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportScreenTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    '''<remarks/>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This class also declares no properties, so only a derived class would call this method.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=false tells the service layer to place the body member directly in the message body,
''' with no extra wrapper element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeReportByKeyRequest
    
    ''' <summary>
    ''' This single body member becomes the request body. Its namespace must match the service's
    ''' schema namespace, or the service will not recognise the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeReportByKey As findAeReportByKey
    
    ''' <summary>
    ''' A parameterless constructor lets the service layer create the message before filling
    ''' findAeReportByKey. Without it, the message could not be built for serialization.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's object reference as the body without validating it. A Nothing argument
    ''' leaves the body empty.
    ''' </summary>
    Public Sub New(ByVal findAeReportByKey As findAeReportByKey)
        MyBase.New
        ' The field and the parameter share a name, so Me. is needed to assign the field instead
        ' of the parameter.
        Me.findAeReportByKey = findAeReportByKey
    End Sub
End Class

''' <summary>
''' Also unwrapped, so the aeReport element sits directly in the response body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeReportByKeyResponse
    
    ''' <summary>
    ''' Filled by the service layer from the response body. If that element is absent, it stays
    ''' Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeReport As AeReportType
    
    ''' <summary>
    ''' Used when the service layer builds the response before deserializing into aeReport.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets calling code build a response around an existing report, for example when substituting
    ''' a response in tests.
    ''' </summary>
    Public Sub New(ByVal aeReport As AeReportType)
        MyBase.New
        Me.aeReport = aeReport
    End Sub
End Class

''' <summary>
''' Implements the port type interface for ClientBase. The interface members are mapped to longer,
''' editor-hidden names, and simpler public methods take and return the inner objects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeReportByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeReportByKeyPortType)
    Implements OnlineForms.QUADALIN.findAeReportByKeyPortType
    
    ''' <summary>
    ''' Uses the default endpoint configuration for this contract. That requires exactly one
    ''' matching client endpoint entry in the application configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint entry from configuration, which is needed when more than one
    ''' endpoint is declared for the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named endpoint's binding and settings but sends calls to remoteAddress, given here
    ''' as a string.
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
    ''' Builds the client entirely in code, with no configuration entry, from the given binding and
    ''' address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Hidden from IntelliSense because callers should use the simpler findAeReportByKey below. It
    ''' satisfies the interface by passing the full message to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeReportByKeyPortType_findAeReportByKey(ByVal request As OnlineForms.QUADALIN.findAeReportByKeyRequest) As OnlineForms.QUADALIN.findAeReportByKeyResponse Implements OnlineForms.QUADALIN.findAeReportByKeyPortType.findAeReportByKey
        ' Channel is the proxy that ClientBase opens. The call blocks until a response or a fault
        ' arrives, and faults surface as exceptions here.
        Return MyBase.Channel.findAeReportByKey(request)
    End Function
    
    ''' <summary>
    ''' The parameter has a 1 appended so it does not clash with this method's own name.
    ''' </summary>
    Public Function findAeReportByKey(ByVal findAeReportByKey1 As OnlineForms.QUADALIN.findAeReportByKey) As OnlineForms.QUADALIN.AeReportType
        ' Builds a fresh request message for each call, so one client can run several lookups in
        ' turn.
        Dim inValue As OnlineForms.QUADALIN.findAeReportByKeyRequest = New OnlineForms.QUADALIN.findAeReportByKeyRequest()
        ' The caller's key object is placed in the request by reference.
        inValue.findAeReportByKey = findAeReportByKey1
        ' The interface cast is needed because the implementation above has a different public
        ' name. The call goes through the mapped method and then through Channel.
        Dim retVal As OnlineForms.QUADALIN.findAeReportByKeyResponse = CType(Me,OnlineForms.QUADALIN.findAeReportByKeyPortType).findAeReportByKey(inValue)
        ' Only the report is returned. When the response body had no aeReport, this is Nothing.
        Return retVal.aeReport
    End Function
    
    ''' <summary>
    ''' Async counterpart, hidden like the sync mapping. It returns the channel's task without
    ''' awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeReportByKeyPortType_findAeReportByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAeReportByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeReportByKeyResponse) Implements OnlineForms.QUADALIN.findAeReportByKeyPortType.findAeReportByKeyAsync
        ' The request is sent when the channel starts the task. Exceptions surface when the task
        ' is awaited.
        Return MyBase.Channel.findAeReportByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the sync method, this returns a task of the whole response. Callers read .aeReport
    ''' themselves after awaiting.
    ''' </summary>
    Public Function findAeReportByKeyAsync(ByVal findAeReportByKey As OnlineForms.QUADALIN.findAeReportByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeReportByKeyResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeReportByKeyRequest = New OnlineForms.QUADALIN.findAeReportByKeyRequest()
        inValue.findAeReportByKey = findAeReportByKey
        ' Goes through the interface for the same naming reason as the sync path, and returns the
        ' task unchanged.
        Return CType(Me,OnlineForms.QUADALIN.findAeReportByKeyPortType).findAeReportByKeyAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCApiE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' facade starts as FacadeType.PURCHASING even when the XML never supplies it, so reading the
    ''' property never yields an unset enum.
    ''' </summary>
    Private facadeField As FacadeType = OnlineForms.QUADALIN.FacadeType.PURCHASING
    
    ''' <summary>
    ''' This flag follows the XmlSerializer convention for a member named facadeSpecified. While it
    ''' is False, the facade attribute is left out of the XML. After deserialization it is True only
    ''' if the attribute was present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Setting facade does not set facadeSpecified. Unless the caller also sets
            ' facadeSpecified to True, the new value is not written.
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
        Set
            ' Raises its own event, separate from facade, so a listener that wants the effective
            ' attribute must watch both names.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners hear "facade" and "facadeSpecified" as separate changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same event pattern as the other classes in this file.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Scalar part of the record. It must be set before serializing if any attribute values are to
    ''' be sent.
    ''' </summary>
    Private attributesField As AeCApiETypeAttributes
    
    ''' <summary>
    ''' Holds the child lists of the record. Order:=1 places it after attributes.
    ''' </summary>
    Private detailsField As AeCApiETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiETypeAttributes
        Get
            ' Returns the stored object itself, so edits to it are visible to every holder of this
            ' record.
            Return Me.attributesField
        End Get
        Set
            ' Swapping the attributes object raises one event here. The inner fields' own events
            ' come from the new object.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Stores the new details object and notifies, the same way as attributes.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Reports only the replacement of attributes or details.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Twenty-seven AttributeType fields follow, all handled the same way. Their order is the order
    ''' the serializer uses for child elements, so inserting or moving one changes the XML sequence.
    ''' </summary>
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    Private invoiceDateField As AttributeType
    
    Private currStatusLoginField As AttributeType
    
    Private currStatusDateField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' latePayAmt, markup, discPerc, discAmt, shipPerc and shipAmt are all stored as AttributeType.
    ''' No arithmetic or range check on them happens in this class.
    ''' </summary>
    Private latePayAmtField As AttributeType
    
    Private poInvStatusField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private poCodeField As AttributeType
    
    Private tranxNoField As AttributeType
    
    Private currInvRateField As AttributeType
    
    Private markupField As AttributeType
    
    Private discPercField As AttributeType
    
    Private discAmtField As AttributeType
    
    Private shipPercField As AttributeType
    
    Private shipAmtField As AttributeType
    
    ''' <summary>
    ''' editClerk comes before editDate here, the reverse of the report classes above, so each
    ''' type's XML order must be kept as written.
    ''' </summary>
    Private editClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private longDescField As AttributeType
    
    ''' <summary>
    ''' linkTranxNum is stored like every other field. No link to tranxNo is enforced in this class.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private origInvoiceNoField As AttributeType
    
    Private adjustmentNoField As AttributeType
    
    Private adjustmentDateField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    '''<remarks/>
    Public Property contractor() As AttributeType
        Get
            ' Returns the contractor holder, or Nothing if it was never set or was missing from
            ' the XML.
            Return Me.contractorField
        End Get
        Set
            ' Every setter in this class stores first and then raises its own property name.
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceNo() As AttributeType
        Get
            Return Me.invoiceNoField
        End Get
        Set
            ' No uniqueness or format check is made on invoiceNo.
            Me.invoiceNoField = value
            Me.RaisePropertyChanged("invoiceNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceDate() As AttributeType
        Get
            Return Me.invoiceDateField
        End Get
        Set
            Me.invoiceDateField = value
            Me.RaisePropertyChanged("invoiceDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currStatusLogin() As AttributeType
        Get
            Return Me.currStatusLoginField
        End Get
        Set
            Me.currStatusLoginField = value
            Me.RaisePropertyChanged("currStatusLogin")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currStatusDate() As AttributeType
        Get
            Return Me.currStatusDateField
        End Get
        Set
            Me.currStatusDateField = value
            Me.RaisePropertyChanged("currStatusDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property latePayAmt() As AttributeType
        Get
            Return Me.latePayAmtField
        End Get
        Set
            ' Raises "latePayAmt". The value is not parsed as a number here.
            Me.latePayAmtField = value
            Me.RaisePropertyChanged("latePayAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property poInvStatus() As AttributeType
        Get
            Return Me.poInvStatusField
        End Get
        Set
            Me.poInvStatusField = value
            Me.RaisePropertyChanged("poInvStatus")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractTermCode() As AttributeType
        Get
            Return Me.contractTermCodeField
        End Get
        Set
            Me.contractTermCodeField = value
            Me.RaisePropertyChanged("contractTermCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            ' Stores poCode without checking it against any order data.
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currInvRate() As AttributeType
        Get
            Return Me.currInvRateField
        End Get
        Set
            Me.currInvRateField = value
            Me.RaisePropertyChanged("currInvRate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markup() As AttributeType
        Get
            Return Me.markupField
        End Get
        Set
            Me.markupField = value
            Me.RaisePropertyChanged("markup")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discPerc() As AttributeType
        Get
            Return Me.discPercField
        End Get
        Set
            ' Raises "discPerc" on its own. No matching update happens to discAmt.
            Me.discPercField = value
            Me.RaisePropertyChanged("discPerc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discAmt() As AttributeType
        Get
            Return Me.discAmtField
        End Get
        Set
            Me.discAmtField = value
            Me.RaisePropertyChanged("discAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shipPerc() As AttributeType
        Get
            Return Me.shipPercField
        End Get
        Set
            ' Raises "shipPerc" on its own. shipAmt is independent.
            Me.shipPercField = value
            Me.RaisePropertyChanged("shipPerc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shipAmt() As AttributeType
        Get
            Return Me.shipAmtField
        End Get
        Set
            Me.shipAmtField = value
            Me.RaisePropertyChanged("shipAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            ' Raises "editClerk". Nothing sets editDate here automatically.
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currCode() As AttributeType
        Get
            Return Me.currCodeField
        End Get
        Set
            Me.currCodeField = value
            Me.RaisePropertyChanged("currCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property origInvoiceNo() As AttributeType
        Get
            Return Me.origInvoiceNoField
        End Get
        Set
            ' origInvoiceNo is stored without linking it to invoiceNo.
            Me.origInvoiceNoField = value
            Me.RaisePropertyChanged("origInvoiceNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjustmentNo() As AttributeType
        Get
            Return Me.adjustmentNoField
        End Get
        Set
            Me.adjustmentNoField = value
            Me.RaisePropertyChanged("adjustmentNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjustmentDate() As AttributeType
        Get
            Return Me.adjustmentDateField
        End Get
        Set
            Me.adjustmentDateField = value
            Me.RaisePropertyChanged("adjustmentDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            ' Last field in declaration order, so it is the last attribute element written.
            Me.capitalProjectField = value
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    ''' <summary>
    ''' Each of the twenty-seven setters raises this event with its own name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Shared by all setters in this class.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each array is written as a list element named after its property, with one child per item
    ''' named by XmlArrayItem. For example, a two-element aeCApiDList gives two aeCApiD children.
    ''' </summary>
    Private aeCApiDListField() As AeCApiDType
    
    ''' <summary>
    ''' Nothing in this class ties these arrays together in length or order. Each is read and
    ''' written on its own.
    ''' </summary>
    Private aeCApiEUdfListField() As AeCApiEUdfType
    
    Private aeCApiEAcctListField() As AeCApiEAcctType
    
    Private aeCApiEFundListField() As AeCApiEFundType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiD", IsNullable:=false)>  _
    Public Property aeCApiDList() As AeCApiDType()
        Get
            ' Returns the array reference itself. Changing an item in place does not raise
            ' PropertyChanged.
            Return Me.aeCApiDListField
        End Get
        Set
            ' Only replacing the whole array raises "aeCApiDList". To add an item, build a new
            ' array and assign it.
            Me.aeCApiDListField = value
            Me.RaisePropertyChanged("aeCApiDList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiEUdf", IsNullable:=false)>  _
    Public Property aeCApiEUdfList() As AeCApiEUdfType()
        Get
            Return Me.aeCApiEUdfListField
        End Get
        Set
            ' Same rule: assign a new array for listeners to be told of the change.
            Me.aeCApiEUdfListField = value
            Me.RaisePropertyChanged("aeCApiEUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiEAcct", IsNullable:=false)>  _
    Public Property aeCApiEAcctList() As AeCApiEAcctType()
        Get
            Return Me.aeCApiEAcctListField
        End Get
        Set
            ' Replacing the account list raises "aeCApiEAcctList". Edits inside the existing array
            ' raise nothing.
            Me.aeCApiEAcctListField = value
            Me.RaisePropertyChanged("aeCApiEAcctList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiEFund", IsNullable:=false)>  _
    Public Property aeCApiEFundList() As AeCApiEFundType()
        Get
            Return Me.aeCApiEFundListField
        End Get
        Set
            ' Replacing the fund list raises "aeCApiEFundList". Edits inside the existing array
            ' raise nothing.
            Me.aeCApiEFundListField = value
            Me.RaisePropertyChanged("aeCApiEFundList")
        End Set
    End Property
    
    ''' <summary>
    ''' Signals replacement of one of the four arrays.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same pattern as every other class in this file.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
