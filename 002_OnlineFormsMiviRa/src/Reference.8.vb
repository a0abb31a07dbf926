' Defines the XML payload classes and the WCF client for the insertPMMeterReading operation, plus
' the request and record shapes used by a findAeIPoeEByKey lookup. A caller fills an AeRMtrHType,
' whose attributes block holds one AttributeType per column, wraps it in insertPMMeterReading, and
' passes that to insertPMMeterReadingPortTypeClient. The client packs it into an unwrapped
' insertPMMeterReadingRequest message and sends it over the ClientBase channel. Every payload
' class keeps its state in private backing fields and raises PropertyChanged from each setter. The
' XmlSerializer attributes fix element order, which members become XML attributes, and the shared
' service namespace, so renaming or reordering members changes the wire format the server sees.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' AnonymousType means the serializer treats this class as the inline type of its root element
''' rather than a named schema type. The Namespace places its content in the service namespace,
''' which has to match what the server expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class insertPMMeterReading
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Payload record for the insert. XmlElement leaves IsNullable at False, so a Nothing value is
    ''' left out of the XML rather than sent as an empty element.
    ''' </summary>
    Private aeRMtrHField As AeRMtrHType
    
    ''' <summary>
    ''' Written as an XML attribute on the root element, but only while facadeFieldSpecified is
    ''' True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Follows XmlSerializer's Specified convention. False, the default, suppresses the facade
    ''' attribute on write, and on read the serializer sets it to True only when the attribute was
    ''' present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Defaults facade to PM. facadeSpecified still starts False, so this default is not
        ' written to the XML until a caller sets facadeSpecified to True.
        Me.facadeField = FacadeType.PM
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeRMtrH() As AeRMtrHType
        Get
            Return Me.aeRMtrHField
        End Get
        Set
            Me.aeRMtrHField = value
            ' The notification fires after the store and even when the new value equals the old
            ' one, so listeners cannot use it alone to detect a real change.
            Me.RaisePropertyChanged("aeRMtrH")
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
            ' Assigning facade does not touch facadeSpecified, so both must be set for a
            ' non-default or default value to be sent.
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself; it only steers whether facade is
            ' emitted or was received.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' When no handler is attached, RaiseEvent does nothing, so the setters behave the same with or
    ''' without listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the thread that called the setter and finish before the
        ' setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeRMtrHType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order 0 and 1 make the attributes element precede details. The serializer writes them in
    ''' that sequence and expects it on read, so the two must keep distinct, ascending Order values.
    ''' </summary>
    Private attributesField As AeRMtrHTypeAttributes
    
    Private detailsField As AeRMtrHTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeRMtrHTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeRMtrHTypeDetails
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeRMtrHTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each column is wrapped in AttributeType rather than a primitive, so its XML form is whatever
    ''' AttributeType defines. With no XmlElement attributes here, each property becomes an element
    ''' named after the property, and a property left as Nothing is omitted.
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
    
    Private initialReadingField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property meterId() As AttributeType
        Get
            Return Me.meterIdField
        End Get
        Set
            Me.meterIdField = value
            ' Every setter in these classes follows this store-then-notify pattern. The string
            ' passed must match the property name exactly, or bound listeners miss the update.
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
    Public Property initialReading() As AttributeType
        Get
            Return Me.initialReadingField
        End Get
        Set
            Me.initialReadingField = value
            Me.RaisePropertyChanged("initialReading")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeRMtrHTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Has no data members, so it serializes as an empty details element. Nothing in this class
    ''' calls RaisePropertyChanged, so its event stays silent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    Public insertPMMeterReading As OnlineForms.MiviRa.insertPMMeterReading
    
    '''<remarks/>
    Public Sub New()
        ' IsWrapped False means the body member is written directly as the SOAP body's child
        ' element in the service namespace, with no extra wrapper. This constructor leaves that
        ' member Nothing until the caller assigns it.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertPMMeterReading As OnlineForms.MiviRa.insertPMMeterReading)
        MyBase.New
        ' Holds the caller's object by reference, so changes made to the payload before the send
        ' are reflected in the message.
        Me.insertPMMeterReading = insertPMMeterReading
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertPMMeterReadingPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertPMMeterReadingPortType)
    Implements OnlineForms.MiviRa.insertPMMeterReadingPortType
    
    '''<remarks/>
    Public Sub New()
        ' Uses the one endpoint configured for this contract in the application configuration.
        ' ClientBase throws if it finds none, or more than one without a name to choose between
        ' them.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Selects a named endpoint element from configuration, taking its binding, address and
        ' behaviors.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Takes binding and behaviors from the named configuration endpoint but replaces its
        ' address with the given URI string.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Builds the channel entirely from code, so no configuration entry is needed for this
        ' client.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract operation, hidden from normal IntelliSense. It hands
    ''' the full request message to the channel, which ClientBase opens on first use if the client
    ''' was not opened beforehand.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertPMMeterReadingPortType_insertPMMeterReading(ByVal request As OnlineForms.MiviRa.insertPMMeterReadingRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertPMMeterReadingPortType.insertPMMeterReading
        Return MyBase.Channel.insertPMMeterReading(request)
    End Function
    
    '''<remarks/>
    Public Function insertPMMeterReading(ByVal insertPMMeterReading1 As OnlineForms.MiviRa.insertPMMeterReading) As OnlineForms.MiviRa.success
        ' Convenience wrapper that builds the message contract around the caller's payload, so
        ' callers never handle insertPMMeterReadingRequest themselves.
        Dim inValue As OnlineForms.MiviRa.insertPMMeterReadingRequest = New OnlineForms.MiviRa.insertPMMeterReadingRequest()
        inValue.insertPMMeterReading = insertPMMeterReading1
        ' The cast is needed because on this class the contract method is reachable only through
        ' the interface; its public name here is the prefixed one.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertPMMeterReadingPortType).insertPMMeterReading(inValue)
        ' Only the success member of the response reaches the caller. SOAP faults and
        ' communication failures surface as exceptions from the call above, not as a return value.
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertPMMeterReadingPortType_insertPMMeterReadingAsync(ByVal request As OnlineForms.MiviRa.insertPMMeterReadingRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertPMMeterReadingPortType.insertPMMeterReadingAsync
        ' Returns the channel's task directly; nothing in this class runs when it completes.
        Return MyBase.Channel.insertPMMeterReadingAsync(request)
    End Function
    
    '''<remarks/>
    Public Function insertPMMeterReadingAsync(ByVal insertPMMeterReading As OnlineForms.MiviRa.insertPMMeterReading) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        ' Unlike the synchronous wrapper, this returns the whole response task rather than
        ' unwrapping success, so awaiting callers read success themselves.
        Dim inValue As OnlineForms.MiviRa.insertPMMeterReadingRequest = New OnlineForms.MiviRa.insertPMMeterReadingRequest()
        inValue.insertPMMeterReading = insertPMMeterReading
        Return CType(Me,OnlineForms.MiviRa.insertPMMeterReadingPortType).insertPMMeterReadingAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findAeIPoeEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key sent as the first child element. Its poCode travels as an XML attribute of that element.
    ''' </summary>
    Private aeIPoeEKeyField As AeIPoeEKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Same Specified convention as the insert request: facade is written only while this flag is
    ''' True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Defaults facade to PURCHASING, subject to the same rule. With facadeSpecified left
        ' False, this default never reaches the XML.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    '''<remarks/>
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            ' Does not set facadeSpecified. A caller changing the facade must also set that flag
            ' for the change to be sent.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeIPoeEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as an attribute of the key element. A Nothing value leaves the attribute out
    ''' entirely, while an empty string writes it with no content.
    ''' </summary>
    Private poCodeField As String
    
    '''<remarks/>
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeIPoeEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Named schema type with the same attributes-then-details layout as AeRMtrHType, kept in that
    ''' sequence by Order 0 and 1. Either child left as Nothing is omitted from the XML.
    ''' </summary>
    Private attributesField As AeIPoeETypeAttributes
    
    Private detailsField As AeIPoeETypeDetails
    
    '''<remarks/>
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
    
    '''<remarks/>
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
        ' Uses the same synchronous, unconditional notification as the other classes, so handlers
        ' see every assignment to attributes or details.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
