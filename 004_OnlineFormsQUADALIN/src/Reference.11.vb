' Defines XML-serializable payload classes and System.ServiceModel client proxies for the QUADALIN
' operations insertPMMeterReading and insertAePPhsPred, plus the nested record shapes carried by
' updateAeKacRequestE. Each data class keeps its values in private fields behind properties whose
' setters store the value and then raise PropertyChanged with that property's own name. A caller
' builds a payload object and passes it to a client's convenience method. That method wraps the
' payload in a message-contract request, calls the channel through the explicitly implemented
' port-type interface, and returns the reply's success member. Option Strict On requires the
' explicit CType casts used for those interface calls.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization
Imports System.ServiceModel


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeRMtrHTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing stores for the sixteen values of this record, each an AttributeType. No XmlElement
    ''' attribute renames the properties, so XmlSerializer writes each one as an element named
    ''' exactly like its property, and renaming a property changes the XML sent to the service.
    ''' </summary>
    Private meterIdField As AttributeType
    
    Private mtrDateField As AttributeType
    
    Private tranxNoField As AttributeType
    
    Private mtrUserField As AttributeType
    
    Private mtrStatField As AttributeType
    
    Private mtrReadingField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private usageAmountField As AttributeType
    
    Private meterTransNoField As AttributeType
    
    Private meterTransSeqField As AttributeType
    
    Private invoiceDateField As AttributeType
    
    Private assetTagField As AttributeType
    
    Private billingPeriodField As AttributeType
    
    Private adjustedYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property meterId() As AttributeType
        Get
            Return Me.meterIdField
        End Get
        Set
            ' The field is assigned before the event fires, so a handler that reads meterId sees
            ' the new value. There is no equality check, so assigning the current value again
            ' still raises PropertyChanged.
            Me.meterIdField = value
            ' The literal must match the property name exactly, because listeners such as data
            ' bindings match on this string. A rename that misses the literal leaves those
            ' listeners stale without any compile error.
            Me.RaisePropertyChanged("meterId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property mtrDate() As AttributeType
        Get
            Return Me.mtrDateField
        End Get
        Set
            Me.mtrDateField = value
            ' The date travels as an AttributeType like every other member here, so this class
            ' does no date parsing or formatting.
            Me.RaisePropertyChanged("mtrDate")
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
    Public Property mtrUser() As AttributeType
        Get
            Return Me.mtrUserField
        End Get
        Set
            Me.mtrUserField = value
            Me.RaisePropertyChanged("mtrUser")
        End Set
    End Property
    
    '''<remarks/>
    Public Property mtrStat() As AttributeType
        Get
            Return Me.mtrStatField
        End Get
        Set
            Me.mtrStatField = value
            Me.RaisePropertyChanged("mtrStat")
        End Set
    End Property
    
    '''<remarks/>
    Public Property mtrReading() As AttributeType
        Get
            Return Me.mtrReadingField
        End Get
        Set
            ' Assigning Nothing is accepted and still raises the event. XmlSerializer then leaves
            ' out the mtrReading element instead of writing an empty one.
            Me.mtrReadingField = value
            Me.RaisePropertyChanged("mtrReading")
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
    Public Property usageAmount() As AttributeType
        Get
            Return Me.usageAmountField
        End Get
        Set
            Me.usageAmountField = value
            Me.RaisePropertyChanged("usageAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property meterTransNo() As AttributeType
        Get
            Return Me.meterTransNoField
        End Get
        Set
            Me.meterTransNoField = value
            Me.RaisePropertyChanged("meterTransNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property meterTransSeq() As AttributeType
        Get
            Return Me.meterTransSeqField
        End Get
        Set
            Me.meterTransSeqField = value
            Me.RaisePropertyChanged("meterTransSeq")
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
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property billingPeriod() As AttributeType
        Get
            Return Me.billingPeriodField
        End Get
        Set
            Me.billingPeriodField = value
            Me.RaisePropertyChanged("billingPeriod")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjustedYn() As AttributeType
        Get
            Return Me.adjustedYnField
        End Get
        Set
            Me.adjustedYnField = value
            Me.RaisePropertyChanged("adjustedYn")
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
    ''' Implements binds this event to INotifyPropertyChanged.PropertyChanged, so handlers attached
    ''' through the interface receive the same notifications as handlers attached through the class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter funnels through here. Protected access lets a derived class raise notifications
    ''' for members it adds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters behave the same whether
        ' or not anything is listening. Sender is Me and the arguments carry only the name, so
        ' handlers must re-read the property to get the new value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeRMtrHTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Follows the same notification contract as the attributes class, so subscribing code can
    ''' treat both parts of the record alike.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertPMMeterReadingRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertPMMeterReading As insertPMMeterReading
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless form leaves insertPMMeterReading as Nothing, so the field must be
        ' assigned before the request is sent.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertPMMeterReading As insertPMMeterReading)
        MyBase.New
        ' IsWrapped:=false on the class means this single body member becomes the SOAP body
        ' element itself, with no operation wrapper around it. The element is qualified by the
        ' namespace declared on the member.
        Me.insertPMMeterReading = insertPMMeterReading
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertPMMeterReadingPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertPMMeterReadingPortType)
    Implements OnlineForms.QUADALIN.insertPMMeterReadingPortType
    
    '''<remarks/>
    Public Sub New()
        ' With no arguments, ClientBase looks up the endpoint for the insertPMMeterReadingPortType
        ' contract in application configuration. Construction throws if configuration holds no
        ' such endpoint or holds more than one.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Selects the configured endpoint element whose name equals endpointConfigurationName.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Keeps the binding and behaviors of the named configuration but replaces its address with
        ' remoteAddress, which is parsed as a URI string.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Takes both binding and address from code, so this client works without any endpoint
        ' entry in configuration.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the port-type operation. The long name and EditorBrowsable
    ''' Advanced keep it out of ordinary member lists, steering callers to the payload-based
    ''' overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertPMMeterReadingPortType_insertPMMeterReading(ByVal request As OnlineForms.QUADALIN.insertPMMeterReadingRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertPMMeterReadingPortType.insertPMMeterReading
        ' ClientBase creates the channel on first use and opens the client automatically if it is
        ' not already open. The call blocks until the reply is deserialized.
        Return MyBase.Channel.insertPMMeterReading(request)
    End Function
    
    '''<remarks/>
    Public Function insertPMMeterReading(ByVal insertPMMeterReading1 As OnlineForms.QUADALIN.insertPMMeterReading) As OnlineForms.QUADALIN.success
        ' Wraps the caller's payload in the message contract, because the port-type interface
        ' accepts only the request object.
        Dim inValue As OnlineForms.QUADALIN.insertPMMeterReadingRequest = New OnlineForms.QUADALIN.insertPMMeterReadingRequest()
        inValue.insertPMMeterReading = insertPMMeterReading1
        ' The CType to the interface is required because the implementing function has a different
        ' public name. Calling through the interface routes to the explicit implementation above.
        ' Faults and communication errors from the channel propagate unchanged, since nothing here
        ' catches them.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.insertPMMeterReadingPortType).insertPMMeterReading(inValue)
        ' Only the success member of the reply is returned, and anything else the reply object
        ' carries is dropped. Callers that need the whole reply must use the request-based
        ' overload.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation. It returns the channel's task
    ''' without awaiting it, so the reply and any error are observed by whoever awaits that task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertPMMeterReadingPortType_insertPMMeterReadingAsync(ByVal request As OnlineForms.QUADALIN.insertPMMeterReadingRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertPMMeterReadingPortType.insertPMMeterReadingAsync
        Return MyBase.Channel.insertPMMeterReadingAsync(request)
    End Function
    
    '''<remarks/>
    Public Function insertPMMeterReadingAsync(ByVal insertPMMeterReading As OnlineForms.QUADALIN.insertPMMeterReading) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertPMMeterReadingRequest = New OnlineForms.QUADALIN.insertPMMeterReadingRequest()
        inValue.insertPMMeterReading = insertPMMeterReading
        ' Unlike the synchronous overload, this task yields the whole updateAePPhsPredResponse
        ' rather than its success member. The caller must read success after awaiting.
        Return CType(Me, OnlineForms.QUADALIN.insertPMMeterReadingPortType).insertPMMeterReadingAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAePPhsPred
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' aePPhsPred is written as the single child element, at Order 0. facade is written as an XML
    ''' attribute on the insertAePPhsPred element itself, not as a child element.
    ''' </summary>
    Private aePPhsPredField As AePPhsPredType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Companion flag for facade under the XmlSerializer Specified convention. The facade attribute
    ''' is emitted only while this flag is True. On reading, the flag is set True only when the
    ''' attribute was present in the XML.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' XmlIgnore keeps the flag itself out of the XML; it only controls whether facade is
            ' written. Setting it raises its own notification, separate from the notification for
            ' facade.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' The default facade is WORKMGT, but facadeSpecified stays False, so a fresh instance
        ' sends no facade attribute. A caller must set facadeSpecified to True for WORKMGT or any
        ' other value to reach the service. The field is assigned directly, so construction raises
        ' no PropertyChanged.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAePPhsPredRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePPhsPred As insertAePPhsPred
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAePPhsPred As insertAePPhsPred)
        MyBase.New
        ' Same unwrapped message-contract shape as the meter-reading request: this one body member
        ' is the SOAP body element, qualified by the namespace declared on the field.
        Me.insertAePPhsPred = insertAePPhsPred
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAePPhsPredPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAePPhsPredPortType)
    Implements OnlineForms.QUADALIN.insertAePPhsPredPortType
    
    '''<remarks/>
    Public Sub New()
        ' The construction options mirror the meter-reading client: the default endpoint, a named
        ' configuration, a named configuration plus an address, or a binding plus an address. Each
        ' option resolves against the insertAePPhsPredPortType contract.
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
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAePPhsPredPortType_insertAePPhsPred(ByVal request As OnlineForms.QUADALIN.insertAePPhsPredRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAePPhsPredPortType.insertAePPhsPred
        ' This operation and insertPMMeterReading both declare updateAePPhsPredResponse as their
        ' reply type, so replies to both clients deserialize into the same class.
        Return MyBase.Channel.insertAePPhsPred(request)
    End Function
    
    '''<remarks/>
    Public Function insertAePPhsPred(ByVal insertAePPhsPred1 As OnlineForms.QUADALIN.insertAePPhsPred) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAePPhsPredRequest = New OnlineForms.QUADALIN.insertAePPhsPredRequest()
        inValue.insertAePPhsPred = insertAePPhsPred1
        ' Example: insertAePPhsPred(payload) builds an insertAePPhsPredRequest with
        ' insertAePPhsPred set to payload and sends it through the interface. It receives an
        ' updateAePPhsPredResponse r and returns r.success. If the channel throws, nothing is
        ' returned and the exception reaches the caller.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me, OnlineForms.QUADALIN.insertAePPhsPredPortType).insertAePPhsPred(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAePPhsPredPortType_insertAePPhsPredAsync(ByVal request As OnlineForms.QUADALIN.insertAePPhsPredRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAePPhsPredPortType.insertAePPhsPredAsync
        ' Hands back the channel's task unawaited, like the meter-reading client does.
        Return MyBase.Channel.insertAePPhsPredAsync(request)
    End Function
    
    '''<remarks/>
    Public Function insertAePPhsPredAsync(ByVal insertAePPhsPred As OnlineForms.QUADALIN.insertAePPhsPred) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAePPhsPredRequest = New OnlineForms.QUADALIN.insertAePPhsPredRequest()
        inValue.insertAePPhsPred = insertAePPhsPred
        ' The result is the full response, not its success member, which differs from the
        ' synchronous insertAePPhsPred overload.
        Return CType(Me, OnlineForms.QUADALIN.insertAePPhsPredPortType).insertAePPhsPredAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class updateAeKacRequestE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' aeKacRequestE is the only child element. facade again travels as an attribute on the
    ''' enclosing element, gated by facadeFieldSpecified.
    ''' </summary>
    Private aeKacRequestEField As AeKacRequestEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeKacRequestE() As AeKacRequestEType
        Get
            Return Me.aeKacRequestEField
        End Get
        Set
            Me.aeKacRequestEField = value
            Me.RaisePropertyChanged("aeKacRequestE")
        End Set
    End Property
    
    '''<remarks/>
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
    
    '''<remarks/>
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Defaults facade to KEY rather than the WORKMGT used by insertAePPhsPred. As there, the
        ' value is sent only after facadeSpecified is set True, and this direct assignment raises
        ' no notification.
        Me.facadeField = FacadeType.KEY
    End Sub
    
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
Public Class AeKacRequestEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the anonymous types in this file, this is a named schema type in the service
    ''' namespace. Its record is split into an attributes element at Order 0 followed by a details
    ''' element at Order 1. XmlSerializer writes and expects the elements in that order, so swapping
    ''' the Order values changes the XML the service must accept.
    ''' </summary>
    Private attributesField As AeKacRequestETypeAttributes
    
    Private detailsField As AeKacRequestETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeKacRequestETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing the attributes object raises a notification here. Changes made inside the
            ' existing attributes object raise events only on that object, so a listener on this
            ' record does not see them.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeKacRequestETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
Public Class AeKacRequestETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing stores for nineteen AttributeType values, each serialized as an element named after
    ''' its property. Members left as Nothing are omitted from the XML rather than sent empty.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private longDescField As AttributeType
    
    Private dateNeededField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private ocCodeField As AttributeType
    
    Private requestorField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contactNameField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    ''' <summary>
    ''' contactName2 is a separate element from contactName. The serializer keys on the full
    ''' property name, so the two never share a value.
    ''' </summary>
    Private contactName2Field As AttributeType
    
    Private contactField As AttributeType
    
    Private nameField As AttributeType
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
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
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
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
    Public Property dateNeeded() As AttributeType
        Get
            Return Me.dateNeededField
        End Get
        Set
            Me.dateNeededField = value
            Me.RaisePropertyChanged("dateNeeded")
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
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property requestor() As AttributeType
        Get
            Return Me.requestorField
        End Get
        Set
            Me.requestorField = value
            Me.RaisePropertyChanged("requestor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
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
    Public Property contactName() As AttributeType
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
            Me.RaisePropertyChanged("contactName")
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
    Public Property contactName2() As AttributeType
        Get
            Return Me.contactName2Field
        End Get
        Set
            Me.contactName2Field = value
            Me.RaisePropertyChanged("contactName2")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contact() As AttributeType
        Get
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
            Me.RaisePropertyChanged("contact")
        End Set
    End Property
    
    '''<remarks/>
    Public Property name() As AttributeType
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
            Me.RaisePropertyChanged("name")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Sender is Me, so a handler subscribed to several records can tell which one changed. The
    ''' arguments carry no old or new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeKacRequestETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the nested line records as an array. Adding an item means building and assigning a new
    ''' array, and only that assignment raises PropertyChanged.
    ''' </summary>
    Private aeKacRequestDListField() As AeKacRequestDType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeKacRequestD", IsNullable:=false)>  _
    Public Property aeKacRequestDList() As AeKacRequestDType()
        Get
            ' Serialized as an aeKacRequestDList wrapper element whose children are each named
            ' aeKacRequestD. For example, two items produce a wrapper with two aeKacRequestD
            ' children. IsNullable false means Nothing entries are skipped rather than written as
            ' nil elements, and a Nothing array leaves out the wrapper entirely.
            Return Me.aeKacRequestDListField
        End Get
        Set
            ' The array reference is stored as is, so later writes the caller makes to its
            ' elements show up in the serialized output without any notification.
            Me.aeKacRequestDListField = value
            Me.RaisePropertyChanged("aeKacRequestDList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
Public Class AeKacRequestDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each entry of aeKacRequestDList is one of these records. It repeats the
    ''' attributes-then-details layout of AeKacRequestEType one level down, with its own attribute
    ''' and detail classes.
    ''' </summary>
    Private attributesField As AeKacRequestDTypeAttributes
    
    Private detailsField As AeKacRequestDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeKacRequestDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' As in the parent record, only replacing the attributes object notifies listeners on
            ' this record.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeKacRequestDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assigning details raises a notification named details. A listener on the enclosing
            ' AeKacRequestETypeDetails hears nothing, because that object only notifies when its
            ' whole array is replaced.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler  _
        Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same notification mechanism as every other class here: the name passed in must match a
        ' property for bound listeners to refresh the right value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
