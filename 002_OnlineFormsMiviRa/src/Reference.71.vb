' Defines XML-serialized data classes, SOAP message wrappers and channel clients for two service
' operations, plus a lookup request shape. The data classes nest: AeIReleaseDType pairs an
' AeIReleaseDTypeAttributes with an AeIReleaseDTypeDetails, and AeIReleaseETypeDetails holds an
' array of AeIReleaseDType. Every data class keeps its values in private fields, and each setter
' stores the value before raising PropertyChanged, so listeners see the new value. Each request
' class wraps one argument and each response class carries one result. A client's plain method
' builds the request, sends it through the channel via the interface member, and unwraps the
' reply, while its Async method returns the whole response task. templateAeCpExtE and
' findAeCConEByKey preset a facade value that reaches the XML only when its Specified flag is set.
Option Strict On
Option Explicit On



'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIReleaseETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field here starts as Nothing. The XmlSerializer leaves out the element for a property
    ''' that is Nothing, so an unset value produces no element rather than an empty one.
    ''' </summary>
    Private transNumField As AttributeType
    
    Private transDateField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private entryClerkField As AttributeType
    
    Private warehouseField As AttributeType
    
    Private fromPersonField As AttributeType
    
    Private toPersonField As AttributeType
    
    Private refNoField As AttributeType
    
    Private releaseDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    '''<remarks/>
    Public Property transNum() As AttributeType
        Get
            ' The getter returns the stored reference itself, so a caller that changes the
            ' returned AttributeType alters this object without any PropertyChanged being raised.
            Return Me.transNumField
        End Get
        Set
            Me.transNumField = value
            ' The store comes before the event, so a handler reading transNum inside the event
            ' gets the new value. There is no equality check, so assigning the same reference
            ' again still raises the event.
            Me.RaisePropertyChanged("transNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property transDate() As AttributeType
        Get
            Return Me.transDateField
        End Get
        Set
            Me.transDateField = value
            ' The string must match the property name exactly. A listener that filters by name,
            ' such as data binding, would miss the change if this literal drifted from the
            ' property name after a rename.
            Me.RaisePropertyChanged("transDate")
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
    Public Property entryClerk() As AttributeType
        Get
            Return Me.entryClerkField
        End Get
        Set
            Me.entryClerkField = value
            Me.RaisePropertyChanged("entryClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            ' Assigning Nothing is accepted and still notifies. The warehouse element then drops
            ' out of the serialized XML.
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromPerson() As AttributeType
        Get
            Return Me.fromPersonField
        End Get
        Set
            Me.fromPersonField = value
            Me.RaisePropertyChanged("fromPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property toPerson() As AttributeType
        Get
            Return Me.toPersonField
        End Get
        Set
            Me.toPersonField = value
            Me.RaisePropertyChanged("toPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property refNo() As AttributeType
        Get
            Return Me.refNoField
        End Get
        Set
            Me.refNoField = value
            Me.RaisePropertyChanged("refNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property releaseDate() As AttributeType
        Get
            Return Me.releaseDateField
        End Get
        Set
            Me.releaseDateField = value
            Me.RaisePropertyChanged("releaseDate")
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
    
    ''' <summary>
    ''' With no subscribers, RaiseEvent does nothing, so the setters also work on objects nobody
    ''' listens to, such as those the serializer fills through the setters while reading a reply.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can announce its own changes. Each call allocates a fresh
    ''' PropertyChangedEventArgs, and the sender is this instance.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIReleaseETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing and a zero-length array are different states. The serializer omits the list element
    ''' for Nothing but writes an empty wrapper element for a zero-length array.
    ''' </summary>
    Private aeIReleaseDListField() As AeIReleaseDType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIReleaseD", IsNullable:=false)>  _
    Public Property aeIReleaseDList() As AeIReleaseDType()
        Get
            ' The array itself is returned, so an assignment like aeIReleaseDList(0) = x changes
            ' the content without passing through the setter and raises no PropertyChanged.
            Return Me.aeIReleaseDListField
        End Get
        Set
            ' Only replacing the whole array notifies. Because the item attribute has
            ' IsNullable:=false, Nothing entries are skipped when serializing rather than written
            ' as nil, so a three-slot array holding one Nothing yields two aeIReleaseD elements.
            Me.aeIReleaseDListField = value
            Me.RaisePropertyChanged("aeIReleaseDList")
        End Set
    End Property
    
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIReleaseDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Either attributes or details may be left as Nothing. The missing part is then simply absent
    ''' from the XML for that row.
    ''' </summary>
    Private attributesField As AeIReleaseDTypeAttributes
    
    Private detailsField As AeIReleaseDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIReleaseDTypeAttributes
        Get
            ' Order:=0 and Order:=1 make the serializer write attributes before details.
            ' XmlSerializer requires that once one element member of a type uses Order, all of
            ' them do, so a new element property here needs its own Order value.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIReleaseDTypeDetails
        Get
            ' details is typed AeIReleaseDTypeDetails, which declares no data properties. Its
            ' element therefore carries no child content from this side.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' This raises only when the whole details object is replaced. Nothing inside
            ' AeIReleaseDTypeDetails can report a change through this property.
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIReleaseDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' transNum appears both here and in AeIReleaseETypeAttributes. Nothing in this code links the
    ''' header value to each row's value, so keeping them in agreement is left to whoever fills the
    ''' objects.
    ''' </summary>
    Private transNumField As AttributeType
    
    Private transItemField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private partField As AttributeType
    
    Private eqpTagIdField As AttributeType
    
    Private binLocationField As AttributeType
    
    ''' <summary>
    ''' Quantities, like costs and dates below, are held as AttributeType rather than numeric or
    ''' date types. This class therefore does no arithmetic, parsing or range checking on them.
    ''' </summary>
    Private transQtyField As AttributeType
    
    Private invCostField As AttributeType
    
    Private dateNeededField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private pickTicketNumField As AttributeType
    
    Private pickTicketItemField As AttributeType
    
    ''' <summary>
    ''' No relation between returnedQty and transQty is enforced. Either can be set, or left
    ''' Nothing, independently of the other.
    ''' </summary>
    Private returnedQtyField As AttributeType
    
    Private orgTransItemField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private returnedByField As AttributeType
    
    Private returnedToField As AttributeType
    
    Private assetTagField As AttributeType
    
    Private returnDateField As AttributeType
    
    '''<remarks/>
    Public Property transNum() As AttributeType
        Get
            ' As in the header class, the stored reference is handed out directly, and no copy is
            ' made.
            Return Me.transNumField
        End Get
        Set
            Me.transNumField = value
            Me.RaisePropertyChanged("transNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property transItem() As AttributeType
        Get
            Return Me.transItemField
        End Get
        Set
            Me.transItemField = value
            Me.RaisePropertyChanged("transItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property part() As AttributeType
        Get
            Return Me.partField
        End Get
        Set
            Me.partField = value
            Me.RaisePropertyChanged("part")
        End Set
    End Property
    
    '''<remarks/>
    Public Property eqpTagId() As AttributeType
        Get
            Return Me.eqpTagIdField
        End Get
        Set
            Me.eqpTagIdField = value
            Me.RaisePropertyChanged("eqpTagId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property binLocation() As AttributeType
        Get
            Return Me.binLocationField
        End Get
        Set
            Me.binLocationField = value
            Me.RaisePropertyChanged("binLocation")
        End Set
    End Property
    
    '''<remarks/>
    Public Property transQty() As AttributeType
        Get
            Return Me.transQtyField
        End Get
        Set
            Me.transQtyField = value
            ' Every setter in this class follows the same sequence of storing and then raising the
            ' event, with the property's own name as the literal.
            Me.RaisePropertyChanged("transQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invCost() As AttributeType
        Get
            Return Me.invCostField
        End Get
        Set
            Me.invCostField = value
            ' A cost set here is sent exactly as given. No rounding or currency handling happens
            ' in this class.
            Me.RaisePropertyChanged("invCost")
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
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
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
    Public Property pickTicketNum() As AttributeType
        Get
            Return Me.pickTicketNumField
        End Get
        Set
            Me.pickTicketNumField = value
            Me.RaisePropertyChanged("pickTicketNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property pickTicketItem() As AttributeType
        Get
            Return Me.pickTicketItemField
        End Get
        Set
            Me.pickTicketItemField = value
            Me.RaisePropertyChanged("pickTicketItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property returnedQty() As AttributeType
        Get
            Return Me.returnedQtyField
        End Get
        Set
            Me.returnedQtyField = value
            Me.RaisePropertyChanged("returnedQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property orgTransItem() As AttributeType
        Get
            Return Me.orgTransItemField
        End Get
        Set
            Me.orgTransItemField = value
            Me.RaisePropertyChanged("orgTransItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjTranxNo() As AttributeType
        Get
            Return Me.adjTranxNoField
        End Get
        Set
            Me.adjTranxNoField = value
            Me.RaisePropertyChanged("adjTranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property returnedBy() As AttributeType
        Get
            Return Me.returnedByField
        End Get
        Set
            Me.returnedByField = value
            Me.RaisePropertyChanged("returnedBy")
        End Set
    End Property
    
    '''<remarks/>
    Public Property returnedTo() As AttributeType
        Get
            Return Me.returnedToField
        End Get
        Set
            Me.returnedToField = value
            Me.RaisePropertyChanged("returnedTo")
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
    Public Property returnDate() As AttributeType
        Get
            Return Me.returnDateField
        End Get
        Set
            Me.returnDateField = value
            ' returnDate is the last property, and none of the properties in this class carries an
            ' Order attribute, unlike AeIReleaseDType.
            Me.RaisePropertyChanged("returnDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners subscribe per instance. Each row's attributes object in an array raises its own
    ''' events, and none of them reach the containing AeIReleaseDType.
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
Public Class AeIReleaseDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class declares only the change event and its raiser. With no properties, an instance
    ''' serializes as an empty details element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Nothing in this class calls this method, so it fires only if a derived class calls it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIReleaseERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeIReleaseE As templateAeIReleaseE
    
    ''' <summary>
    ''' The parameterless form leaves templateAeIReleaseE as Nothing so that the public field can be
    ''' filled afterwards. The client helpers below use this route.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' With IsWrapped:=false, the single body member is written straight into the SOAP body with no
    ''' wrapper element around it.
    ''' </summary>
    Public Sub New(ByVal templateAeIReleaseE As templateAeIReleaseE)
        MyBase.New
        Me.templateAeIReleaseE = templateAeIReleaseE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeIReleaseEResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeIReleaseE As AeIReleaseEType
    
    ''' <summary>
    ''' An empty response whose aeIReleaseE field stays Nothing until assigned. A reply lacking that
    ''' body element leaves it unset.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This only stores the given result. No check is made on whether it is Nothing.
    ''' </summary>
    Public Sub New(ByVal aeIReleaseE As AeIReleaseEType)
        MyBase.New
        Me.aeIReleaseE = aeIReleaseE
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeIReleaseEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.templateAeIReleaseEPortType)
    Implements MiviRa.templateAeIReleaseEPortType
    
    ''' <summary>
    ''' The constructors only forward to ClientBase. This parameterless one relies on the
    ''' configuration holding the endpoint for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This picks a named endpoint from configuration, so the string must match a configured
    ''' endpoint name.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' This uses the named endpoint's binding and settings but sends to the given address instead
    ''' of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Binding and address are supplied directly, so no configuration entry is needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_templateAeIReleaseEPortType_templateAeIReleaseE(ByVal request As MiviRa.templateAeIReleaseERequest) As MiviRa.templateAeIReleaseEResponse Implements MiviRa.templateAeIReleaseEPortType.templateAeIReleaseE
        ' This is the interface's own implementation. The channel serializes the request, sends it
        ' and deserializes the reply, and transport or fault errors surface as exceptions from
        ' this call.
        Return MyBase.Channel.templateAeIReleaseE(request)
    End Function
    
    ''' <summary>
    ''' The parameter has a 1 suffix because in Visual Basic a function's own name acts as its
    ''' return variable inside the body, so a parameter with that name would clash. For the same
    ''' reason the type is written as MiviRa.templateAeIReleaseE.
    ''' </summary>
    Function templateAeIReleaseE(ByVal templateAeIReleaseE1 As MiviRa.templateAeIReleaseE) As MiviRa.AeIReleaseEType
        Dim inValue As MiviRa.templateAeIReleaseERequest = New MiviRa.templateAeIReleaseERequest()
        inValue.templateAeIReleaseE = templateAeIReleaseE1
        ' Casting Me to the interface sends the call to the implementation above instead of back
        ' to this same-named method. From the whole response, only aeIReleaseE is returned, which
        ' is Nothing when the reply lacks that element.
        Dim retVal As MiviRa.templateAeIReleaseEResponse = CType(Me,MiviRa.templateAeIReleaseEPortType).templateAeIReleaseE(inValue)
        Return retVal.aeIReleaseE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_templateAeIReleaseEPortType_templateAeIReleaseEAsync(ByVal request As MiviRa.templateAeIReleaseERequest) As System.Threading.Tasks.Task(Of MiviRa.templateAeIReleaseEResponse) Implements MiviRa.templateAeIReleaseEPortType.templateAeIReleaseEAsync
        ' This returns the channel's task directly, without awaiting it, so errors appear when the
        ' task is awaited.
        Return MyBase.Channel.templateAeIReleaseEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous helper, this returns the task of the whole response, so the caller
    ''' reads aeIReleaseE after awaiting. The parameter keeps the plain name because the function's
    ''' name ends in Async.
    ''' </summary>
    Function templateAeIReleaseEAsync(ByVal templateAeIReleaseE As MiviRa.templateAeIReleaseE) As System.Threading.Tasks.Task(Of MiviRa.templateAeIReleaseEResponse)
        Dim inValue As MiviRa.templateAeIReleaseERequest = New MiviRa.templateAeIReleaseERequest()
        inValue.templateAeIReleaseE = templateAeIReleaseE
        ' The interface cast plays the same role here as in the synchronous helper.
        Return CType(Me,MiviRa.templateAeIReleaseEPortType).templateAeIReleaseEAsync(inValue)
    End Function
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCpExtE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The constructor presets this to FacadeType.CP, but the serializer writes the facade
    ''' attribute only when facadeFieldSpecified is True, so a fresh object sends no facade
    ''' attribute.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' This is the serializer's Specified companion for facade. It defaults to False, and on
    ''' reading it becomes True only when the attribute is present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Because of this default, an object read from XML without a facade attribute still
        ' reports CP, and facadeSpecified False tells that case apart from an explicit CP.
        Me.facadeField = FacadeType.CP
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not switch facadeSpecified on. To send a value, set both, for
            ' example facade = FacadeType.CONTRACT and facadeSpecified = True.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. The serializer only uses it as the
            ' switch for facade.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The facade and facadeSpecified setters raise separately, so setting both produces two
    ''' notifications in the order they were assigned.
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
Public Class templateAeCpExtERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCpExtE As templateAeCpExtE
    
    ''' <summary>
    ''' This starts with templateAeCpExtE as Nothing. The client helper assigns it after
    ''' construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeCpExtE As templateAeCpExtE)
        MyBase.New
        ' The body member carries an Order of 0 and, because the contract is unwrapped, it sits
        ' directly in the SOAP body.
        Me.templateAeCpExtE = templateAeCpExtE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCpExtEResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCpExtE As AeCpExtEType
    
    ''' <summary>
    ''' aeCpExtE stays Nothing until assigned or read from a reply that contains it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCpExtE As AeCpExtEType)
        MyBase.New
        ' This stores the result as given, with no validation.
        Me.aeCpExtE = aeCpExtE
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeCpExtEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.templateAeCpExtEPortType)
    Implements MiviRa.templateAeCpExtEPortType
    
    ''' <summary>
    ''' This is the same set of forwarding constructors as templateAeIReleaseEPortTypeClient, bound
    ''' to the templateAeCpExtEPortType contract.
    ''' </summary>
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
    Function MiviRa_templateAeCpExtEPortType_templateAeCpExtE(ByVal request As MiviRa.templateAeCpExtERequest) As MiviRa.templateAeCpExtEResponse Implements MiviRa.templateAeCpExtEPortType.templateAeCpExtE
        ' The call is delegated to the channel, so serialization, transport and faults are handled
        ' there.
        Return MyBase.Channel.templateAeCpExtE(request)
    End Function
    
    ''' <summary>
    ''' The 1 suffix avoids a clash with the function name, which serves as the return variable in
    ''' Visual Basic.
    ''' </summary>
    Function templateAeCpExtE(ByVal templateAeCpExtE1 As MiviRa.templateAeCpExtE) As MiviRa.AeCpExtEType
        Dim inValue As MiviRa.templateAeCpExtERequest = New MiviRa.templateAeCpExtERequest()
        inValue.templateAeCpExtE = templateAeCpExtE1
        ' The interface cast selects the implementation above, and only aeCpExtE is passed back to
        ' the caller.
        Dim retVal As MiviRa.templateAeCpExtEResponse = CType(Me,MiviRa.templateAeCpExtEPortType).templateAeCpExtE(inValue)
        Return retVal.aeCpExtE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_templateAeCpExtEPortType_templateAeCpExtEAsync(ByVal request As MiviRa.templateAeCpExtERequest) As System.Threading.Tasks.Task(Of MiviRa.templateAeCpExtEResponse) Implements MiviRa.templateAeCpExtEPortType.templateAeCpExtEAsync
        ' This returns the channel's pending task without awaiting it.
        Return MyBase.Channel.templateAeCpExtEAsync(request)
    End Function
    
    Function templateAeCpExtEAsync(ByVal templateAeCpExtE As MiviRa.templateAeCpExtE) As System.Threading.Tasks.Task(Of MiviRa.templateAeCpExtEResponse)
        Dim inValue As MiviRa.templateAeCpExtERequest = New MiviRa.templateAeCpExtERequest()
        inValue.templateAeCpExtE = templateAeCpExtE
        ' The caller receives the task of the whole templateAeCpExtEResponse and must read
        ' aeCpExtE from it.
        Return CType(Me,MiviRa.templateAeCpExtEPortType).templateAeCpExtEAsync(inValue)
    End Function
    
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCConEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The key is an element at Order:=0 and is Nothing until set. While it is Nothing, the element
    ''' is omitted and the request carries only the optional facade attribute.
    ''' </summary>
    Private aeCConEKeyField As AeCConEKeyType
    
    ''' <summary>
    ''' Here the default is CONTRACT rather than CP as in templateAeCpExtE. The same Specified rule
    ''' decides whether it is sent.
    ''' </summary>
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' facade is an XML attribute, so it takes no part in element ordering and needs no Order
        ' value next to aeCConEKey.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCConEKey() As AeCConEKeyType
        Get
            Return Me.aeCConEKeyField
        End Get
        Set
            Me.aeCConEKeyField = value
            ' This raises only when the key object is replaced. Changes made inside the
            ' AeCConEKeyType are not reported here.
            Me.RaisePropertyChanged("aeCConEKey")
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
            ' Changing facade alone leaves facadeSpecified False, so the new value stays out of
            ' the XML until the flag is set.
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
            ' Setting this to True while facade still holds its constructor default sends CONTRACT
            ' explicitly.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This raises for the instance only. Listeners must subscribe to each object separately.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
