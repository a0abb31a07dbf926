''' <summary>
''' Defines the XML-serializable payload classes, SOAP message contracts and WCF client proxies for
''' three web-service operations: updating an AeAAssetE record, inserting a UM meter reading, and
''' finding AeBLocD records by document. A caller fills a payload object such as
''' insertUMMeterReading and passes it to the matching PortTypeClient method. That method wraps the
''' payload in a Request message contract, sends it through the port-type interface to
''' ClientBase.Channel, and unwraps the reply. Every payload class implements INotifyPropertyChanged
''' the same way: each setter stores the value in its backing field, then raises PropertyChanged
''' with the property's name. The Attributes classes hold one AttributeType per named value, while
''' AeAAssetEClassType pairs an Attributes object with a Details object in a fixed element order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmAssetDistOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Every field in this class is an AttributeType reached only through its property. No
    ''' constructor sets them, so each stays Nothing until assigned, and XmlSerializer then writes
    ''' no element for it.
    ''' </summary>
    Private assetTagField As AttributeType

    Private seqField As AttributeType

    Private utilityTypeField As AttributeType

    Private offsetfundingCodeField As AttributeType

    Private offsetsubCodeField As AttributeType

    Private startDateField As AttributeType

    Private expireDateField As AttributeType

    Private lockedDistField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' The getter returns the backing field as is. The setter stores first and notifies second, so
    ''' a handler that reads assetTag inside PropertyChanged already sees the new value.
    ''' </summary>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            ' This string must match the property name exactly, because binding listeners compare
            ' it to decide what to refresh; renaming the property without changing this literal
            ' leaves bound views stale. The event fires on every assignment, even when the same
            ' value is set again.
            Me.RaisePropertyChanged("assetTag")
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

    Public Property utilityType() As AttributeType
        Get
            Return Me.utilityTypeField
        End Get
        Set
            Me.utilityTypeField = value
            Me.RaisePropertyChanged("utilityType")
        End Set
    End Property

    Public Property offsetfundingCode() As AttributeType
        Get
            Return Me.offsetfundingCodeField
        End Get
        Set
            Me.offsetfundingCodeField = value
            Me.RaisePropertyChanged("offsetfundingCode")
        End Set
    End Property

    Public Property offsetsubCode() As AttributeType
        Get
            Return Me.offsetsubCodeField
        End Get
        Set
            Me.offsetsubCodeField = value
            Me.RaisePropertyChanged("offsetsubCode")
        End Set
    End Property

    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property

    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            Me.expireDateField = value
            Me.RaisePropertyChanged("expireDate")
        End Set
    End Property

    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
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

    ''' <summary>
    ''' Declared to satisfy INotifyPropertyChanged; each setter in this class raises it through
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so a derived class can raise the notification for its own properties with the
    ''' same sender and argument shape.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' With no handlers attached, RaiseEvent does nothing, so setting properties on an unbound
        ' instance has no visible side effect beyond storing the value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AeUmAssetDistOffsetTypeDetails declares no data properties, so when a parent writes it, it
''' serializes as an element with no content. It carries only the PropertyChanged plumbing shared
''' with the other payload classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmAssetDistOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' This class has no setters, so nothing in it raises this event; it exists to satisfy
    ''' INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AeAAssetEClassType groups one AeAAssetEClassTypeAttributes and one AeAAssetEClassTypeDetails.
''' Unlike those two, it is a named XML type rather than an anonymous one, so the schema can refer
''' to it by name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEClassType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Both fields start as Nothing, and an unset part is left out of the serialized XML rather
    ''' than written empty.
    ''' </summary>
    Private attributesField As AeAAssetEClassTypeAttributes

    Private detailsField As AeAAssetEClassTypeDetails

    ''' <summary>
    ''' Order 0 and Order 1 put attributes before details in the XML. Once any element member uses
    ''' Order, XmlSerializer requires it on every element member, so a new property here needs an
    ''' Order as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetEClassTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 places details after attributes; renumbering these changes the element sequence the
    ''' service receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetEClassTypeDetails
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
''' AeAAssetEClassTypeAttributes holds an asset tag, a class standard, six level values and edit
''' stamps, each as an AttributeType. Because the type is anonymous, it serializes only as the
''' attributes element nested inside AeAAssetEClassType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEClassTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Like the other Attributes class, every field stays Nothing until its property is set, and an
    ''' unset field produces no element.
    ''' </summary>
    Private assetTagField As AttributeType

    Private classStandardField As AttributeType

    ''' <summary>
    ''' level1 through level6 are independent fields, and nothing checks that they are filled in
    ''' sequence; setting one never touches another.
    ''' </summary>
    Private level1Field As AttributeType

    Private level2Field As AttributeType

    Private level3Field As AttributeType

    Private level4Field As AttributeType

    Private level5Field As AttributeType

    Private level6Field As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' Each property here follows the store-then-notify pattern. The notified name is a literal in
    ''' the setter, not derived from the member, so it has to be kept in step by hand.
    ''' </summary>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property

    Public Property classStandard() As AttributeType
        Get
            Return Me.classStandardField
        End Get
        Set
            Me.classStandardField = value
            Me.RaisePropertyChanged("classStandard")
        End Set
    End Property

    Public Property level1() As AttributeType
        Get
            Return Me.level1Field
        End Get
        Set
            Me.level1Field = value
            Me.RaisePropertyChanged("level1")
        End Set
    End Property

    Public Property level2() As AttributeType
        Get
            Return Me.level2Field
        End Get
        Set
            Me.level2Field = value
            Me.RaisePropertyChanged("level2")
        End Set
    End Property

    Public Property level3() As AttributeType
        Get
            Return Me.level3Field
        End Get
        Set
            Me.level3Field = value
            Me.RaisePropertyChanged("level3")
        End Set
    End Property

    Public Property level4() As AttributeType
        Get
            Return Me.level4Field
        End Get
        Set
            Me.level4Field = value
            Me.RaisePropertyChanged("level4")
        End Set
    End Property

    Public Property level5() As AttributeType
        Get
            Return Me.level5Field
        End Get
        Set
            Me.level5Field = value
            Me.RaisePropertyChanged("level5")
        End Set
    End Property

    Public Property level6() As AttributeType
        Get
            Return Me.level6Field
        End Get
        Set
            Me.level6Field = value
            Me.RaisePropertyChanged("level6")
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
''' AeAAssetEClassTypeDetails, like the other Details class, declares no data members, so when set
''' it contributes only an empty element under AeAAssetEClassType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEClassTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' updateAeAAssetERequest is the message contract for the update call. IsWrapped:=false makes the
''' updateAeAAssetE member a direct child of the SOAP body instead of placing it inside an extra
''' operation wrapper element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeAAssetERequest

    ''' <summary>
    ''' This is a public field, not a property, so it raises no change notification. Order 0 places
    ''' it first in the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeAAssetE As updateAeAAssetE

    ''' <summary>
    ''' The parameterless constructor leaves the body member Nothing until the client assigns it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' This constructor stores the given payload reference directly.
    ''' </summary>
    Public Sub New(ByVal updateAeAAssetE As updateAeAAssetE)
        MyBase.New
        Me.updateAeAAssetE = updateAeAAssetE
    End Sub
End Class

''' <summary>
''' updateAeAAssetEPortTypeClient is the proxy for the update operation. ClientBase supplies the
''' channel, either from configuration or from the binding and address passed to a constructor, and
''' this class adds a plain method that hides the request and response wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeAAssetEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeAAssetEPortType)
    Implements OnlineForms.MiviRa.updateAeAAssetEPortType

    ''' <summary>
    ''' Uses the single client endpoint configured for the updateAeAAssetEPortType contract.
    ''' ClientBase throws at construction if the configuration has no such endpoint or has more than
    ''' one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Picks the configured endpoint element whose name matches endpointConfigurationName.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Takes the binding and behaviours from the named endpoint, but sends to remoteAddress, given
    ''' as a URI string, instead of the configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Same as the string overload, except that remoteAddress is a full EndpointAddress, which can
    ''' also carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Needs no configuration file, because the given binding and address fully define where
    ''' messages go and how they are sent.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' Explicit implementation of the interface operation, reached only through a cast to
    ''' updateAeAAssetEPortType. It forwards the whole request message to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAeAAssetEPortType_updateAeAAssetE(ByVal request As OnlineForms.MiviRa.updateAeAAssetERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeAAssetEPortType.updateAeAAssetE
        ' Channel is the typed proxy that ClientBase opens on first use. Faults and communication
        ' errors from the service surface here as exceptions.
        Return MyBase.Channel.updateAeAAssetE(request)
    End Function

    ''' <summary>
    ''' The parameter carries a 1 suffix because inside a VB Function the function's own name
    ''' denotes its return value, so a parameter with the same name would clash. The async method
    ''' below has a different name and needs no suffix.
    ''' </summary>
    Public Function updateAeAAssetE(ByVal updateAeAAssetE1 As OnlineForms.MiviRa.updateAeAAssetE) As OnlineForms.MiviRa.success
        ' For example, if a caller passes payload P, then inValue.updateAeAAssetE becomes P, the
        ' request goes out with P as the body's only element, and the reply's success member is
        ' returned.
        Dim inValue As OnlineForms.MiviRa.updateAeAAssetERequest = New OnlineForms.MiviRa.updateAeAAssetERequest()
        inValue.updateAeAAssetE = updateAeAAssetE1
        ' The cast routes the call through the interface, so it lands on the explicit
        ' implementation above, whose member name differs from the operation name. The reply type
        ' is updateAePPhsPredResponse, the same response type used by insertUMMeterReading.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeAAssetEPortType).updateAeAAssetE(inValue)
        ' Only the success member is returned, and any other content of the response message is
        ' dropped here.
        Return retVal.success
    End Function

    ''' <summary>
    ''' Task-based counterpart of the explicit implementation; it returns the channel's task without
    ''' awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAeAAssetEPortType_updateAeAAssetEAsync(ByVal request As OnlineForms.MiviRa.updateAeAAssetERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeAAssetEPortType.updateAeAAssetEAsync
        Return MyBase.Channel.updateAeAAssetEAsync(request)
    End Function

    ''' <summary>
    ''' Unlike the synchronous method, this returns the Task of the whole response, so callers must
    ''' read success from the awaited result themselves.
    ''' </summary>
    Public Function updateAeAAssetEAsync(ByVal updateAeAAssetE As OnlineForms.MiviRa.updateAeAAssetE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeAAssetERequest = New OnlineForms.MiviRa.updateAeAAssetERequest()
        inValue.updateAeAAssetE = updateAeAAssetE
        ' The returned task completes, faults or is cancelled exactly as the channel's task does;
        ' nothing here observes it.
        Return CType(Me,OnlineForms.MiviRa.updateAeAAssetEPortType).updateAeAAssetEAsync(inValue)
    End Function
End Class

''' <summary>
''' insertUMMeterReading is the payload for the meter-reading insert: one AeRMtrHType element plus
''' an optional facade XML attribute on the same element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertUMMeterReading
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Left Nothing until set; while it is Nothing, no aeRMtrH element is written.
    ''' </summary>
    Private aeRMtrHField As AeRMtrHType

    ''' <summary>
    ''' Given a value by the constructor, but whether that value reaches the wire depends on
    ''' facadeFieldSpecified.
    ''' </summary>
    Private facadeField As FacadeType

    ''' <summary>
    ''' Backing field for facadeSpecified. It defaults to False, which controls whether facade is
    ''' written at all.
    ''' </summary>
    Private facadeFieldSpecified As Boolean

    ''' <summary>
    ''' Sets facade to FacadeType.PM but leaves facadeSpecified False. Unless a caller sets
    ''' facadeSpecified to True, the facade attribute is not serialized and the service receives no
    ''' facade.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PM
    End Sub

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeRMtrH() As AeRMtrHType
        Get
            Return Me.aeRMtrHField
        End Get
        Set
            Me.aeRMtrHField = value
            Me.RaisePropertyChanged("aeRMtrH")
        End Set
    End Property

    ''' <summary>
    ''' XmlSerializer writes facade only when facadeSpecified is True, following its NameSpecified
    ''' convention. For example, facade = PM with facadeSpecified False yields no facade attribute,
    ''' while facadeSpecified True yields a facade attribute holding PM's enum text.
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
    ''' XmlIgnore keeps this flag out of the XML. When reading, the serializer sets it True if a
    ''' facade attribute was present, so after deserialization it tells whether facade came from the
    ''' message or from the constructor default.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting this flag raises its own notification, separate from facade's; changing
            ' facade alone does not flip it.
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
''' insertUMMeterReadingRequest is an unwrapped message contract, so insertUMMeterReading is the
''' body's direct and only member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertUMMeterReadingRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertUMMeterReading As insertUMMeterReading

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal insertUMMeterReading As insertUMMeterReading)
        MyBase.New
        Me.insertUMMeterReading = insertUMMeterReading
    End Sub
End Class

''' <summary>
''' insertUMMeterReadingPortTypeClient has the same shape as the update client: constructors choose
''' the endpoint, the explicit member forwards to the channel, and the public methods wrap the
''' payload and read the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertUMMeterReadingPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertUMMeterReadingPortType)
    Implements OnlineForms.MiviRa.insertUMMeterReadingPortType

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
    ''' Returns updateAePPhsPredResponse, the same response type the update operation uses.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertUMMeterReadingPortType_insertUMMeterReading(ByVal request As OnlineForms.MiviRa.insertUMMeterReadingRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertUMMeterReadingPortType.insertUMMeterReading
        Return MyBase.Channel.insertUMMeterReading(request)
    End Function

    ''' <summary>
    ''' The 1 suffix avoids a clash with the function name, which VB treats as the return variable
    ''' inside the body.
    ''' </summary>
    Public Function insertUMMeterReading(ByVal insertUMMeterReading1 As OnlineForms.MiviRa.insertUMMeterReading) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertUMMeterReadingRequest = New OnlineForms.MiviRa.insertUMMeterReadingRequest()
        inValue.insertUMMeterReading = insertUMMeterReading1
        ' A fault or transport error throws here before retVal is assigned, so no value is
        ' returned in that case.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertUMMeterReadingPortType).insertUMMeterReading(inValue)
        Return retVal.success
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_insertUMMeterReadingPortType_insertUMMeterReadingAsync(ByVal request As OnlineForms.MiviRa.insertUMMeterReadingRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertUMMeterReadingPortType.insertUMMeterReadingAsync
        Return MyBase.Channel.insertUMMeterReadingAsync(request)
    End Function

    ''' <summary>
    ''' Returns the Task of the whole response; the caller reads success after awaiting it.
    ''' </summary>
    Public Function insertUMMeterReadingAsync(ByVal insertUMMeterReading As OnlineForms.MiviRa.insertUMMeterReading) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertUMMeterReadingRequest = New OnlineForms.MiviRa.insertUMMeterReadingRequest()
        inValue.insertUMMeterReading = insertUMMeterReading
        Return CType(Me,OnlineForms.MiviRa.insertUMMeterReadingPortType).insertUMMeterReadingAsync(inValue)
    End Function
End Class

''' <summary>
''' findAeBLocDByDocument is the query payload: an AeBLocDType used as the search document, an
''' optional list of sort orders, and an optional facade attribute. The facade defaults to PROPERTY
''' but is written only when facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeBLocDByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Order 0 puts the search document ahead of the sort list.
    ''' </summary>
    Private aeBLocDField As AeBLocDType

    ''' <summary>
    ''' Nothing by default, in which case XmlSerializer writes no list element at all; an empty
    ''' array instead writes an empty list element.
    ''' </summary>
    Private listField() As SortObjectType

    Private facadeField As FacadeType

    Private facadeFieldSpecified As Boolean

    Public Sub New()
        MyBase.New
        ' As in insertUMMeterReading, this default is sent only if facadeSpecified is set to True.
        Me.facadeField = FacadeType.PROPERTY
    End Sub

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeBLocD() As AeBLocDType
        Get
            Return Me.aeBLocDField
        End Get
        Set
            Me.aeBLocDField = value
            Me.RaisePropertyChanged("aeBLocD")
        End Set
    End Property

    ''' <summary>
    ''' Serialized as a list element that wraps one sortOrder element per entry. IsNullable:=false
    ''' skips Nothing entries instead of writing them as nil: an array of three with the middle
    ''' entry Nothing yields two sortOrder elements. The setter keeps the caller's array reference,
    ''' so later edits to its entries raise no notification.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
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
''' findAeBLocDByDocumentRequest is an unwrapped request message whose body holds the query payload
''' directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeBLocDByDocumentRequest

    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeBLocDByDocument As findAeBLocDByDocument

    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal findAeBLocDByDocument As findAeBLocDByDocument)
        MyBase.New
        Me.findAeBLocDByDocument = findAeBLocDByDocument
    End Sub
End Class

''' <summary>
''' findAeBLocDByDocumentResponse is the reply message for the find operation. Its one body member
''' is the array of matching AeBLocDType records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeBLocDByDocumentResponse

    ''' <summary>
    ''' Each result arrives as an aeBLocD item element inside a wrapper element named after this
    ''' member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeBLocD", IsNullable:=false)>  _
    Public aeBLocDList() As AeBLocDType

    Public Sub New()
        MyBase.New
    End Sub

    ''' <summary>
    ''' Stores the caller's array reference as is.
    ''' </summary>
    Public Sub New(ByVal aeBLocDList() As AeBLocDType)
        MyBase.New
        Me.aeBLocDList = aeBLocDList
    End Sub
End Class

''' <summary>
''' findAeBLocDByDocumentPortTypeClient is the proxy for the find operation. Its synchronous method
''' returns the result array directly, while the async one returns the whole response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeBLocDByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeBLocDByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeBLocDByDocumentPortType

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
    ''' Explicit interface member: it forwards the request message to the channel and hands back the
    ''' raw response object.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeBLocDByDocumentPortType_findAeBLocDByDocument(ByVal request As OnlineForms.MiviRa.findAeBLocDByDocumentRequest) As OnlineForms.MiviRa.findAeBLocDByDocumentResponse Implements OnlineForms.MiviRa.findAeBLocDByDocumentPortType.findAeBLocDByDocument
        Return MyBase.Channel.findAeBLocDByDocument(request)
    End Function

    ''' <summary>
    ''' The 1 suffix avoids the clash with the function name. The method returns retVal.aeBLocDList,
    ''' so callers get the array without its message wrapper.
    ''' </summary>
    Public Function findAeBLocDByDocument(ByVal findAeBLocDByDocument1 As OnlineForms.MiviRa.findAeBLocDByDocument) As OnlineForms.MiviRa.AeBLocDType()
        Dim inValue As OnlineForms.MiviRa.findAeBLocDByDocumentRequest = New OnlineForms.MiviRa.findAeBLocDByDocumentRequest()
        inValue.findAeBLocDByDocument = findAeBLocDByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeBLocDByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeBLocDByDocumentPortType).findAeBLocDByDocument(inValue)
        ' For example, a reply carrying two aeBLocD items gives a two-element array in the order
        ' the items appeared.
        Return retVal.aeBLocDList
    End Function

    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeBLocDByDocumentPortType_findAeBLocDByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeBLocDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeBLocDByDocumentResponse) Implements OnlineForms.MiviRa.findAeBLocDByDocumentPortType.findAeBLocDByDocumentAsync
        Return MyBase.Channel.findAeBLocDByDocumentAsync(request)
    End Function

    ''' <summary>
    ''' Returns the task for the full findAeBLocDByDocumentResponse; callers read aeBLocDList from
    ''' the awaited result.
    ''' </summary>
    Public Function findAeBLocDByDocumentAsync(ByVal findAeBLocDByDocument As OnlineForms.MiviRa.findAeBLocDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeBLocDByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeBLocDByDocumentRequest = New OnlineForms.MiviRa.findAeBLocDByDocumentRequest()
        inValue.findAeBLocDByDocument = findAeBLocDByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeBLocDByDocumentPortType).findAeBLocDByDocumentAsync(inValue)
    End Function
End Class
