' Defines XML-serializable data classes for an asset and report service, plus a WCF client for one
' of its operations. Every data class keeps its values in private fields behind properties. Each
' setter stores the value and then raises PropertyChanged with the property's name, so bindings
' see each assignment. The request and response message classes each carry one body member. The
' client's public methods wrap an argument in a request, send it through the contract channel, and
' unwrap the reply. Report data nests: AeReportType holds attributes and details, details hold
' arrays of authorization and screen entries, and each authorization entry nests attributes and
' details again.
Imports System.ServiceModel



''' <summary>
''' This is an anonymous XML type in the service namespace. It has no schema type name of its own
''' and is serialized inline as the content of its parent element. Every member is an AttributeType
''' and none carries an Order, so the serializer writes each one as a child element named after its
''' property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEClassTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields are meant to be changed only through the matching properties. Assigning a
    ''' field directly skips the change notification, so observers would not learn of the new value.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private classStandardField As AttributeType
    
    Private level1Field As AttributeType
    
    Private level2Field As AttributeType
    
    Private level3Field As AttributeType
    
    Private level4Field As AttributeType
    
    Private level5Field As AttributeType
    
    Private level6Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every property in these classes follows one pattern. The getter returns the field as is, and
    ''' the setter assigns first and notifies second, so a handler that reads the property during
    ''' the event already sees the new value. Notification fires on every assignment, even when the
    ''' value is unchanged.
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
    
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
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
    
    ''' <summary>
    ''' This explicitly implements the INotifyPropertyChanged event. In Visual Basic, RaiseEvent
    ''' with no subscribers does nothing, so setters behave the same whether or not anything
    ''' listens.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in the class shares this helper. It is Protected so a subclass can notify for
    ''' its own members. The name passed must match the property name exactly, including for
    ''' keyword-named properties, or listeners that filter by name will not match it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sends Me as the sender and creates fresh event args on each call. Handlers run
        ' synchronously on the setter's thread and finish before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Uses the same anonymous XML type setup as the attributes class but has no data members. An
''' instance therefore serializes as an element with no content, and only the change event plumbing
''' remains.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEClassTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the request. IsWrapped false means the single body member is written
''' directly as the SOAP body element, with no extra wrapper element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeAAssetERequest
    
    ''' <summary>
    ''' The namespace here must match the service's body element for the payload to be recognised.
    ''' Order 0 places this member first, which matters only if more body members are added, because
    ''' body members are sorted by Order.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeAAssetE As templateAeAAssetE
    
    ''' <summary>
    ''' This form leaves the body member Nothing. The client's convenience methods use it and fill
    ''' the field afterward.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the body member in one step, for callers that build the message contract themselves and
    ''' use the contract-level method.
    ''' </summary>
    Public Sub New(ByVal templateAeAAssetE As templateAeAAssetE)
        MyBase.New
        Me.templateAeAAssetE = templateAeAAssetE
    End Sub
End Class

''' <summary>
''' Response counterpart of the request contract, also unwrapped: the reply's body element maps
''' straight onto the aeAAssetE field.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeAAssetEResponse
    
    ''' <summary>
    ''' Order 0 and the service namespace must match the reply's body element for WCF to bind it to
    ''' this field.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeAAssetE As AeAAssetEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeAAssetE As AeAAssetEType)
        MyBase.New
        Me.aeAAssetE = aeAAssetE
    End Sub
End Class

''' <summary>
''' WCF client proxy for the templateAeAAssetE operation. ClientBase supplies channel creation,
''' opening and closing, and this class only forwards calls. An instance holds a channel, so it
''' should be closed or aborted when done rather than left to garbage collection.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeAAssetEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of QUADALIN.templateAeAAssetEPortType)
    Implements QUADALIN.templateAeAAssetEPortType
    
    ''' <summary>
    ''' Uses the single client endpoint configured for this contract in the application
    ''' configuration. ClientBase throws if no such endpoint exists, or if more than one matches and
    ''' none is named.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, for when several endpoints share this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and behaviors from the named configuration entry but replaces its address
    ''' with the given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string form, but an EndpointAddress can also carry endpoint identity and address
    ''' headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Bypasses configuration for binding and address entirely; both come from code, so config file
    ''' endpoint entries do not affect this client.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' This is the explicit implementation of the service contract and is hidden from editor member
    ''' lists. Both synchronous callers reach the channel through it, because the wrapper below
    ''' casts to the interface.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeAAssetEPortType_templateAeAAssetE(ByVal request As QUADALIN.templateAeAAssetERequest) As QUADALIN.templateAeAAssetEResponse Implements QUADALIN.templateAeAAssetEPortType.templateAeAAssetE
        ' ClientBase creates the channel on first use. Communication failures and service faults
        ' surface here as exceptions thrown from the channel call.
        Return MyBase.Channel.templateAeAAssetE(request)
    End Function
    
    ''' <summary>
    ''' This synchronous wrapper hides the message contract: callers pass the payload and get the
    ''' reply payload back.
    ''' </summary>
    Public Function templateAeAAssetE(ByVal templateAeAAssetE1 As QUADALIN.templateAeAAssetE) As QUADALIN.AeAAssetEType
        ' A new request object is built per call, so separate calls share no request state.
        Dim inValue As QUADALIN.templateAeAAssetERequest = New QUADALIN.templateAeAAssetERequest()
        inValue.templateAeAAssetE = templateAeAAssetE1
        ' The interface member is implemented under a different public name, so casting Me to the
        ' contract interface is how this wrapper reaches it.
        Dim retVal As QUADALIN.templateAeAAssetEResponse = CType(Me, QUADALIN.templateAeAAssetEPortType).templateAeAAssetE(inValue)
        ' Only the payload leaves this method; the response wrapper object is discarded.
        Return retVal.aeAAssetE
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation; it returns the channel's task
    ''' without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeAAssetEPortType_templateAeAAssetEAsync(ByVal request As QUADALIN.templateAeAAssetERequest) As System.Threading.Tasks.Task(Of QUADALIN.templateAeAAssetEResponse) Implements QUADALIN.templateAeAAssetEPortType.templateAeAAssetEAsync
        Return MyBase.Channel.templateAeAAssetEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns a task of the whole response object. Callers
    ''' must read aeAAssetE from the awaited result themselves.
    ''' </summary>
    Public Function templateAeAAssetEAsync(ByVal templateAeAAssetE As QUADALIN.templateAeAAssetE) As System.Threading.Tasks.Task(Of QUADALIN.templateAeAAssetEResponse)
        Dim inValue As QUADALIN.templateAeAAssetERequest = New QUADALIN.templateAeAAssetERequest()
        inValue.templateAeAAssetE = templateAeAAssetE
        ' The request is built before the task starts. The returned task completes or faults when
        ' the channel's asynchronous call does, and nothing here awaits it.
        Return CType(Me, QUADALIN.templateAeAAssetEPortType).templateAeAAssetEAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for looking up a report by key: one key element plus an optional facade XML
''' attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeReportByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeReportKeyField As AeReportKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' This is the companion flag for the XML serializer's Specified convention. While it is False,
    ''' facade is left out of the output. When reading, the serializer sets it True if the attribute
    ''' is present. Its initial value is False.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' facade defaults to REPORT, but facadeFieldSpecified stays False, so the default is not
        ' sent. A caller who wants the attribute on the wire must also set facadeSpecified to
        ' True. Example: a new instance with only aeReportKey assigned serializes with the key
        ' element and no facade attribute.
        Me.facadeField = FacadeType.REPORT
    End Sub
    
    ''' <summary>
    ''' Order 0 makes this the first child element. Once any element member of a class uses Order,
    ''' the serializer requires Order on every element member of that class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeReportKey() As AeReportKeyType
        Get
            Return Me.aeReportKeyField
        End Get
        Set
            Me.aeReportKeyField = value
            Me.RaisePropertyChanged("aeReportKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute of the findAeReportByKey element rather than a child element,
    ''' so it takes no Order.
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
    ''' Setting it raises its own change notification, like the data properties.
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
''' Named, not anonymous, XML type, so the schema can refer to it from several places. It carries
''' only the report id, as an XML attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idField As String
    
    ''' <summary>
    ''' DataType integer maps to the unbounded XML Schema integer type, which is why the value is
    ''' kept as a String. Values beyond the range of Long are held as text with no numeric
    ''' conversion in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Top-level report record; its attributes element comes first and its details element second, as
''' their Order values require.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeReportTypeAttributes
    
    Private detailsField As AeReportTypeDetails
    
    ''' <summary>
    ''' Order values 0 and 1 fix attributes before details in the XML. Changing the Order values
    ''' changes the element sequence the serializer writes and expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeReportTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeReportTypeDetails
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
''' Anonymous type holding the report's flat attribute set; each member is an AttributeType element
''' named after its property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private idField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private workmgtField As AttributeType
    
    Private propertyField As AttributeType
    
    Private assetmgtField As AttributeType
    
    Private sysadmnField As AttributeType
    
    Private financeField As AttributeType
    
    Private hrField As AttributeType
    
    Private contractField As AttributeType
    
    Private purchasingField As AttributeType
    
    Private inventoryField As AttributeType
    
    Private workdeskField As AttributeType
    
    Private budgetmgtField As AttributeType
    
    Private timemgtField As AttributeType
    
    Private custserviceField As AttributeType
    
    Private leavemgtField As AttributeType
    
    Private apField As AttributeType
    
    Private globalField As AttributeType
    
    Private projmgtField As AttributeType
    
    Private pmField As AttributeType
    
    Private spacemgtField As AttributeType
    
    Private titleField As AttributeType
    
    Private docIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private utilityField As AttributeType
    
    Private leaseField As AttributeType
    
    Private fcaField As AttributeType
    
    Private estimateField As AttributeType
    
    Private kacField As AttributeType
    
    Private ehsField As AttributeType
    
    Private flagField As AttributeType
    
    Private greenField As AttributeType
    
    Private mpField As AttributeType
    
    Private aimportField As AttributeType
    
    Private farmField As AttributeType
    
    Private cpField As AttributeType
    
    Private umField As AttributeType
    
    Private pnaField As AttributeType
    
    Public Property id() As AttributeType
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
            Me.RaisePropertyChanged("id")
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
    
    Public Property workmgt() As AttributeType
        Get
            Return Me.workmgtField
        End Get
        Set
            Me.workmgtField = value
            Me.RaisePropertyChanged("workmgt")
        End Set
    End Property
    
    ''' <summary>
    ''' Brackets escape the Visual Basic keyword Property. The serializer and the change
    ''' notification both use the bare name property.
    ''' </summary>
    Public Property [property]() As AttributeType
        Get
            Return Me.propertyField
        End Get
        Set
            Me.propertyField = value
            Me.RaisePropertyChanged("property")
        End Set
    End Property
    
    Public Property assetmgt() As AttributeType
        Get
            Return Me.assetmgtField
        End Get
        Set
            Me.assetmgtField = value
            Me.RaisePropertyChanged("assetmgt")
        End Set
    End Property
    
    Public Property sysadmn() As AttributeType
        Get
            Return Me.sysadmnField
        End Get
        Set
            Me.sysadmnField = value
            Me.RaisePropertyChanged("sysadmn")
        End Set
    End Property
    
    Public Property finance() As AttributeType
        Get
            Return Me.financeField
        End Get
        Set
            Me.financeField = value
            Me.RaisePropertyChanged("finance")
        End Set
    End Property
    
    Public Property hr() As AttributeType
        Get
            Return Me.hrField
        End Get
        Set
            Me.hrField = value
            Me.RaisePropertyChanged("hr")
        End Set
    End Property
    
    Public Property contract() As AttributeType
        Get
            Return Me.contractField
        End Get
        Set
            Me.contractField = value
            Me.RaisePropertyChanged("contract")
        End Set
    End Property
    
    Public Property purchasing() As AttributeType
        Get
            Return Me.purchasingField
        End Get
        Set
            Me.purchasingField = value
            Me.RaisePropertyChanged("purchasing")
        End Set
    End Property
    
    Public Property inventory() As AttributeType
        Get
            Return Me.inventoryField
        End Get
        Set
            Me.inventoryField = value
            Me.RaisePropertyChanged("inventory")
        End Set
    End Property
    
    Public Property workdesk() As AttributeType
        Get
            Return Me.workdeskField
        End Get
        Set
            Me.workdeskField = value
            Me.RaisePropertyChanged("workdesk")
        End Set
    End Property
    
    Public Property budgetmgt() As AttributeType
        Get
            Return Me.budgetmgtField
        End Get
        Set
            Me.budgetmgtField = value
            Me.RaisePropertyChanged("budgetmgt")
        End Set
    End Property
    
    Public Property timemgt() As AttributeType
        Get
            Return Me.timemgtField
        End Get
        Set
            Me.timemgtField = value
            Me.RaisePropertyChanged("timemgt")
        End Set
    End Property
    
    Public Property custservice() As AttributeType
        Get
            Return Me.custserviceField
        End Get
        Set
            Me.custserviceField = value
            Me.RaisePropertyChanged("custservice")
        End Set
    End Property
    
    Public Property leavemgt() As AttributeType
        Get
            Return Me.leavemgtField
        End Get
        Set
            Me.leavemgtField = value
            Me.RaisePropertyChanged("leavemgt")
        End Set
    End Property
    
    Public Property ap() As AttributeType
        Get
            Return Me.apField
        End Get
        Set
            Me.apField = value
            Me.RaisePropertyChanged("ap")
        End Set
    End Property
    
    ''' <summary>
    ''' Same escaping for the keyword Global; the XML element and the notified name are both global.
    ''' </summary>
    Public Property [global]() As AttributeType
        Get
            Return Me.globalField
        End Get
        Set
            Me.globalField = value
            Me.RaisePropertyChanged("global")
        End Set
    End Property
    
    Public Property projmgt() As AttributeType
        Get
            Return Me.projmgtField
        End Get
        Set
            Me.projmgtField = value
            Me.RaisePropertyChanged("projmgt")
        End Set
    End Property
    
    Public Property pm() As AttributeType
        Get
            Return Me.pmField
        End Get
        Set
            Me.pmField = value
            Me.RaisePropertyChanged("pm")
        End Set
    End Property
    
    Public Property spacemgt() As AttributeType
        Get
            Return Me.spacemgtField
        End Get
        Set
            Me.spacemgtField = value
            Me.RaisePropertyChanged("spacemgt")
        End Set
    End Property
    
    Public Property title() As AttributeType
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
            Me.RaisePropertyChanged("title")
        End Set
    End Property
    
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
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
    
    Public Property utility() As AttributeType
        Get
            Return Me.utilityField
        End Get
        Set
            Me.utilityField = value
            Me.RaisePropertyChanged("utility")
        End Set
    End Property
    
    Public Property lease() As AttributeType
        Get
            Return Me.leaseField
        End Get
        Set
            Me.leaseField = value
            Me.RaisePropertyChanged("lease")
        End Set
    End Property
    
    Public Property fca() As AttributeType
        Get
            Return Me.fcaField
        End Get
        Set
            Me.fcaField = value
            Me.RaisePropertyChanged("fca")
        End Set
    End Property
    
    Public Property estimate() As AttributeType
        Get
            Return Me.estimateField
        End Get
        Set
            Me.estimateField = value
            Me.RaisePropertyChanged("estimate")
        End Set
    End Property
    
    Public Property kac() As AttributeType
        Get
            Return Me.kacField
        End Get
        Set
            Me.kacField = value
            Me.RaisePropertyChanged("kac")
        End Set
    End Property
    
    Public Property ehs() As AttributeType
        Get
            Return Me.ehsField
        End Get
        Set
            Me.ehsField = value
            Me.RaisePropertyChanged("ehs")
        End Set
    End Property
    
    Public Property flag() As AttributeType
        Get
            Return Me.flagField
        End Get
        Set
            Me.flagField = value
            Me.RaisePropertyChanged("flag")
        End Set
    End Property
    
    Public Property green() As AttributeType
        Get
            Return Me.greenField
        End Get
        Set
            Me.greenField = value
            Me.RaisePropertyChanged("green")
        End Set
    End Property
    
    Public Property mp() As AttributeType
        Get
            Return Me.mpField
        End Get
        Set
            Me.mpField = value
            Me.RaisePropertyChanged("mp")
        End Set
    End Property
    
    Public Property aimport() As AttributeType
        Get
            Return Me.aimportField
        End Get
        Set
            Me.aimportField = value
            Me.RaisePropertyChanged("aimport")
        End Set
    End Property
    
    Public Property farm() As AttributeType
        Get
            Return Me.farmField
        End Get
        Set
            Me.farmField = value
            Me.RaisePropertyChanged("farm")
        End Set
    End Property
    
    Public Property cp() As AttributeType
        Get
            Return Me.cpField
        End Get
        Set
            Me.cpField = value
            Me.RaisePropertyChanged("cp")
        End Set
    End Property
    
    Public Property um() As AttributeType
        Get
            Return Me.umField
        End Get
        Set
            Me.umField = value
            Me.RaisePropertyChanged("um")
        End Set
    End Property
    
    Public Property pna() As AttributeType
        Get
            Return Me.pnaField
        End Get
        Set
            Me.pnaField = value
            Me.RaisePropertyChanged("pna")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Collection part of a report, serialized as two wrapped lists, one of authorization entries and
''' one of screen entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These are arrays, so adding an entry means building and assigning a new array. That
    ''' assignment raises the change notification; replacing an element inside the existing array
    ''' raises none.
    ''' </summary>
    Private aeReportAuthzListField() As AeReportAuthzType
    
    Private aeReportScreenListField() As AeReportScreenType
    
    ''' <summary>
    ''' The list is serialized as an aeReportAuthzList wrapper element with one aeReportAuthz child
    ''' per entry. IsNullable false means null entries are not written with an xsi:nil marker.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeReportAuthz", IsNullable:=false)>  _
    Public Property aeReportAuthzList() As AeReportAuthzType()
        Get
            Return Me.aeReportAuthzListField
        End Get
        Set
            Me.aeReportAuthzListField = value
            Me.RaisePropertyChanged("aeReportAuthzList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapping for screens: an aeReportScreenList element containing one aeReportScreen child
    ''' per entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeReportScreen", IsNullable:=false)>  _
    Public Property aeReportScreenList() As AeReportScreenType()
        Get
            Return Me.aeReportScreenListField
        End Get
        Set
            Me.aeReportScreenListField = value
            Me.RaisePropertyChanged("aeReportScreenList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One authorization entry within a report's details. Like AeReportType itself, it has an
''' attributes part and a details part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeReportAuthzType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeReportAuthzTypeAttributes
    
    Private detailsField As AeReportAuthzTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeReportAuthzTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes in each aeReportAuthz element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeReportAuthzTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Nested objects raise only their own events. A change inside attributes or details therefore
    ''' does not notify this entry's listeners; only replacing the whole attributes or details
    ''' object does.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
