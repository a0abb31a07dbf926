
''' <summary>
''' XML-serializable SOAP data classes and a WCF client proxy for two service calls: fetching an
''' AeCConE record by key, and a find-by-document query over AeCpPrjComp records with their nested
''' detail lists. A caller builds a findAeCConEByKey body, findAeCConEByKeyPortTypeClient wraps it
''' in findAeCConEByKeyRequest, sends it over the ClientBase channel, and unwraps the AeCConEType
''' from findAeCConEByKeyResponse. Every data class keeps each value in a private backing field and
''' raises PropertyChanged from its setter, so bound views refresh on assignment. Setters do no
''' validation and no equality check, so assigning the same value again still raises the event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCConEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for contractor; Nothing by default, and since the property is marked as an XML
    ''' attribute, XmlSerializer writes no contractor attribute while it stays Nothing.
    ''' </summary>
    Private contractorField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property contractor() As String
        Get
            ' Returns the stored reference directly; there is no lazy default, so a fresh instance
            ' yields Nothing here.
            Return Me.contractorField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads contractor
            ' during PropertyChanged already sees the new value.
            Me.contractorField = value
            ' The literal must match the property name exactly; binding frameworks match by this
            ' string, so a mismatch would leave bound controls showing the old value.
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    ''' <summary>
    ''' With no handlers attached, RaiseEvent in Visual Basic does nothing, so setting properties on
    ''' an unbound instance costs only the field write.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that a derived class can raise notifications for its own properties through the
    ''' same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously on the thread doing the assignment, including while
        ' XmlSerializer fills the object, since it assigns through the public setters.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCConEByKeyRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCConEByKey As MiviRa.findAeCConEByKey
    
    ''' <summary>
    ''' Leaves the body member Nothing; the caller assigns findAeCConEByKey before passing the
    ''' request to the channel.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' With IsWrapped set to false, the findAeCConEByKey member goes straight into the SOAP body,
    ''' with no extra element named after this class around it.
    ''' </summary>
    Public Sub New(ByVal findAeCConEByKey As MiviRa.findAeCConEByKey)
        MyBase.New
        ' Stores the caller's reference as is, so later changes to that object before the send are
        ' what gets serialized.
        Me.findAeCConEByKey = findAeCConEByKey
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCConEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCConE As MiviRa.AeCConEType
    
    ''' <summary>
    ''' Used when WCF builds the reply; aeCConE stays Nothing unless the body holds the matching
    ''' element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller or test build a response around an existing AeCConEType without going through
    ''' the channel.
    ''' </summary>
    Public Sub New(ByVal aeCConE As MiviRa.AeCConEType)
        MyBase.New
        ' This member is the only payload of the reply; the synchronous findAeCConEByKey on the
        ' client returns exactly this reference.
        Me.aeCConE = aeCConE
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCConEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.findAeCConEByKeyPortType)
    Implements MiviRa.findAeCConEByKeyPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for the findAeCConEByKeyPortType contract in the application
    ''' configuration; ClientBase throws when it cannot choose a single matching endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the endpoint element by its configured name, which is needed when several endpoints
    ''' serve the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding from the named configuration but sends to the given address string instead
    ''' of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but takes a ready EndpointAddress, which can also carry
    ''' identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code from the given binding and address, so no configuration
    ''' entry is read.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCConEByKeyPortType_findAeCConEByKey(ByVal request As MiviRa.findAeCConEByKeyRequest) As MiviRa.findAeCConEByKeyResponse Implements MiviRa.findAeCConEByKeyPortType.findAeCConEByKey
        ' Explicit implementation of the contract method; Implements lets it carry a longer name
        ' than the interface member. The call blocks until a reply arrives, and service faults,
        ' timeouts and transport errors surface as exceptions.
        Return MyBase.Channel.findAeCConEByKey(request)
    End Function
    
    ''' <summary>
    ''' Convenience form that hides the message wrappers: it takes the bare body and returns the
    ''' bare AeCConEType.
    ''' </summary>
    Public Function findAeCConEByKey(ByVal findAeCConEByKey1 As MiviRa.findAeCConEByKey) As MiviRa.AeCConEType
        ' A new request object is made per call, so concurrent calls on one client do not share
        ' request state here.
        Dim inValue As MiviRa.findAeCConEByKeyRequest = New MiviRa.findAeCConEByKeyRequest()
        inValue.findAeCConEByKey = findAeCConEByKey1
        ' The contract member is reached through the interface because its name on this class
        ' is MiviRa_findAeCConEByKeyPortType_findAeCConEByKey.
        Dim retVal As MiviRa.findAeCConEByKeyResponse = CType(Me,MiviRa.findAeCConEByKeyPortType).findAeCConEByKey(inValue)
        ' Unwraps the single body member; if the reply lacked it, this returns Nothing instead of
        ' throwing.
        Return retVal.aeCConE
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCConEByKeyPortType_findAeCConEByKeyAsync(ByVal request As MiviRa.findAeCConEByKeyRequest) As System.Threading.Tasks.Task(Of MiviRa.findAeCConEByKeyResponse) Implements MiviRa.findAeCConEByKeyPortType.findAeCConEByKeyAsync
        ' Returns the channel's task without awaiting it, so failures appear only when the caller
        ' awaits or reads the task's result.
        Return MyBase.Channel.findAeCConEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response wrapper; callers read
    ''' aeCConE from the completed task themselves.
    ''' </summary>
    Public Function findAeCConEByKeyAsync(ByVal findAeCConEByKey As MiviRa.findAeCConEByKey) As System.Threading.Tasks.Task(Of MiviRa.findAeCConEByKeyResponse)
        Dim inValue As MiviRa.findAeCConEByKeyRequest = New MiviRa.findAeCConEByKeyRequest()
        inValue.findAeCConEByKey = findAeCConEByKey
        ' Dispatches through the interface for the same reason as the synchronous path: the
        ' contract member on this class carries the prefixed name.
        Return CType(Me,MiviRa.findAeCConEByKeyPortType).findAeCConEByKeyAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCpPrjCompByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record object sent as the first child element (Order 0); when it is Nothing the element
    ''' is left out.
    ''' </summary>
    Private aeCpPrjCompField As MiviRa.AeCpPrjCompType
    
    ''' <summary>
    ''' Serialized as a "list" wrapper element whose children are "sortOrder" items; with IsNullable
    ''' false, Nothing entries are not written as nil elements, and a Nothing array drops the
    ''' wrapper entirely.
    ''' </summary>
    Private listField() As MiviRa.SortObjectType
    
    ''' <summary>
    ''' Written as an XML attribute rather than an element, so it takes no part in the Order
    ''' sequence used by the two elements.
    ''' </summary>
    Private facadeField As MiviRa.FacadeType
    
    ''' <summary>
    ''' Follows the XmlSerializer "Specified" pattern: the facade attribute is written only while
    ''' this flag is True, and it is set to True on reading when the attribute is present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The base-class constructor runs first, then the default facade is applied.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Gives facade the value CP but leaves facadeSpecified False, so a default instance sends
        ' no facade attribute; a caller that wants the attribute sent must set facadeSpecified to
        ' True as well.
        Me.facadeField = MiviRa.FacadeType.CP
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPrjComp() As MiviRa.AeCpPrjCompType
        Get
            ' Returns the record reference itself, so edits made through it change what this query
            ' object will serialize.
            Return Me.aeCpPrjCompField
        End Get
        Set
            Me.aeCpPrjCompField = value
            Me.RaisePropertyChanged("aeCpPrjComp")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As MiviRa.SortObjectType()
        Get
            ' Hands out the stored array itself; changing its elements in place raises no
            ' PropertyChanged, only assigning a new array does.
            Return Me.listField
        End Get
        Set
            ' The array is kept by reference, not copied, so the caller and this object share it
            ' after assignment.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As MiviRa.FacadeType
        Get
            ' Reads back CP on a new instance even though that value is not serialized until
            ' facadeSpecified is True.
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not set facadeSpecified, so a new value alone is still left
            ' out of the XML.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' False on a new instance, since the constructor does not touch this field.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting this True while facade still holds its default sends facade="CP" explicitly.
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First child element (Order 0); once Order is used on one element member, XmlSerializer
    ''' requires it on all element members of the class, which is why details carries Order 1.
    ''' </summary>
    Private attributesField As MiviRa.AeCpPrjCompTypeAttributes
    
    ''' <summary>
    ''' Holds the child lists; when Nothing, no details element is written and the record carries
    ''' attributes only.
    ''' </summary>
    Private detailsField As MiviRa.AeCpPrjCompTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As MiviRa.AeCpPrjCompTypeAttributes
        Get
            ' Returns the nested attributes object; there is no automatic creation, so callers
            ' assign a new AeCpPrjCompTypeAttributes before filling fields.
            Return Me.attributesField
        End Get
        Set
            ' Replacing the attributes object raises one notification for "attributes"; listeners
            ' attached to the old nested object are not moved to the new one.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As MiviRa.AeCpPrjCompTypeDetails
        Get
            ' Nothing on a new instance; readers of a reply check it before walking the lists.
            Return Me.detailsField
        End Get
        Set
            ' Notifies only about the details reference itself; changes inside the lists raise
            ' events on their own objects, not here.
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
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field is an AttributeType, including dates, budgets and percentages, so conversion to
    ''' numbers or dates happens outside this class. Fields left Nothing produce no XML element.
    ''' </summary>
    Private capitalProjectField As MiviRa.AttributeType
    
    ''' <summary>
    ''' componentId and component are separate fields; setting one never changes the other.
    ''' </summary>
    Private componentIdField As MiviRa.AttributeType
    
    Private componentField As MiviRa.AttributeType
    
    Private compTypeField As MiviRa.AttributeType
    
    Private componentGroupField As MiviRa.AttributeType
    
    Private statusCodeField As MiviRa.AttributeType
    
    Private descriptionField As MiviRa.AttributeType
    
    ''' <summary>
    ''' seqNo is stored as AttributeType, not as an integer, so nothing here orders records by it.
    ''' </summary>
    Private seqNoField As MiviRa.AttributeType
    
    Private planBudgetField As MiviRa.AttributeType
    
    ''' <summary>
    ''' planBudget and origBudget are independent; this class does no arithmetic or comparison
    ''' between them.
    ''' </summary>
    Private origBudgetField As MiviRa.AttributeType
    
    Private baseStartField As MiviRa.AttributeType
    
    ''' <summary>
    ''' The base, estimated and actual start and end values are not checked against each other, so
    ''' an end before a start passes through unchanged.
    ''' </summary>
    Private estStartField As MiviRa.AttributeType
    
    Private actStartField As MiviRa.AttributeType
    
    Private baseEndField As MiviRa.AttributeType
    
    Private estEndField As MiviRa.AttributeType
    
    Private actEndField As MiviRa.AttributeType
    
    ''' <summary>
    ''' No range is enforced; a value such as 150 is stored and sent as given.
    ''' </summary>
    Private percentCompleteField As MiviRa.AttributeType
    
    Private longDescField As MiviRa.AttributeType
    
    Private recordIdField As MiviRa.AttributeType
    
    Private linkTranxNumField As MiviRa.AttributeType
    
    Private defaultRateField As MiviRa.AttributeType
    
    Private assetTagField As MiviRa.AttributeType
    
    Private regionCodeField As MiviRa.AttributeType
    
    Private facIdField As MiviRa.AttributeType
    
    Private bldgField As MiviRa.AttributeType
    
    Private mgrCompanyIdField As MiviRa.AttributeType
    
    Private mgrDeptIdField As MiviRa.AttributeType
    
    Private mgrOcCodeField As MiviRa.AttributeType
    
    Private mgrEmployeeIdField As MiviRa.AttributeType
    
    ''' <summary>
    ''' entryDate, entryClerk, editDate and editClerk are plain fields like the others; nothing
    ''' updates them automatically when other properties change.
    ''' </summary>
    Private entryDateField As MiviRa.AttributeType
    
    Private entryClerkField As MiviRa.AttributeType
    
    Private editDateField As MiviRa.AttributeType
    
    Private editClerkField As MiviRa.AttributeType
    
    Private pmTimeTypeField As MiviRa.AttributeType
    
    '''<remarks/>
    Public Property capitalProject() As MiviRa.AttributeType
        Get
            ' No XmlElement attribute renames this property, so its element name is
            ' capitalProject, the property name itself.
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            ' Each setter passes its own property name, so a listener can tell which of the many
            ' fields changed from PropertyName alone.
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    '''<remarks/>
    Public Property componentId() As MiviRa.AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property component() As MiviRa.AttributeType
        Get
            ' Returns the field as stored; a getter never builds an empty AttributeType on demand.
            Return Me.componentField
        End Get
        Set
            Me.componentField = value
            Me.RaisePropertyChanged("component")
        End Set
    End Property
    
    '''<remarks/>
    Public Property compType() As MiviRa.AttributeType
        Get
            Return Me.compTypeField
        End Get
        Set
            Me.compTypeField = value
            Me.RaisePropertyChanged("compType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property componentGroup() As MiviRa.AttributeType
        Get
            Return Me.componentGroupField
        End Get
        Set
            Me.componentGroupField = value
            Me.RaisePropertyChanged("componentGroup")
        End Set
    End Property
    
    '''<remarks/>
    Public Property statusCode() As MiviRa.AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As MiviRa.AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seqNo() As MiviRa.AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            ' Like every setter here, Nothing is accepted and clears the value, which removes the
            ' element from the next serialized message.
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property planBudget() As MiviRa.AttributeType
        Get
            Return Me.planBudgetField
        End Get
        Set
            Me.planBudgetField = value
            Me.RaisePropertyChanged("planBudget")
        End Set
    End Property
    
    '''<remarks/>
    Public Property origBudget() As MiviRa.AttributeType
        Get
            Return Me.origBudgetField
        End Get
        Set
            Me.origBudgetField = value
            Me.RaisePropertyChanged("origBudget")
        End Set
    End Property
    
    '''<remarks/>
    Public Property baseStart() As MiviRa.AttributeType
        Get
            Return Me.baseStartField
        End Get
        Set
            Me.baseStartField = value
            Me.RaisePropertyChanged("baseStart")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estStart() As MiviRa.AttributeType
        Get
            Return Me.estStartField
        End Get
        Set
            Me.estStartField = value
            Me.RaisePropertyChanged("estStart")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actStart() As MiviRa.AttributeType
        Get
            Return Me.actStartField
        End Get
        Set
            Me.actStartField = value
            Me.RaisePropertyChanged("actStart")
        End Set
    End Property
    
    '''<remarks/>
    Public Property baseEnd() As MiviRa.AttributeType
        Get
            Return Me.baseEndField
        End Get
        Set
            Me.baseEndField = value
            Me.RaisePropertyChanged("baseEnd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estEnd() As MiviRa.AttributeType
        Get
            Return Me.estEndField
        End Get
        Set
            Me.estEndField = value
            Me.RaisePropertyChanged("estEnd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actEnd() As MiviRa.AttributeType
        Get
            Return Me.actEndField
        End Get
        Set
            Me.actEndField = value
            Me.RaisePropertyChanged("actEnd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property percentComplete() As MiviRa.AttributeType
        Get
            Return Me.percentCompleteField
        End Get
        Set
            ' Stored without rounding or clamping.
            Me.percentCompleteField = value
            Me.RaisePropertyChanged("percentComplete")
        End Set
    End Property
    
    '''<remarks/>
    Public Property longDesc() As MiviRa.AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property recordId() As MiviRa.AttributeType
        Get
            Return Me.recordIdField
        End Get
        Set
            ' Setting recordId changes only this field; nothing ties it to the other key fields
            ' such as capitalProject and componentId.
            Me.recordIdField = value
            Me.RaisePropertyChanged("recordId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property linkTranxNum() As MiviRa.AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property defaultRate() As MiviRa.AttributeType
        Get
            Return Me.defaultRateField
        End Get
        Set
            Me.defaultRateField = value
            Me.RaisePropertyChanged("defaultRate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property assetTag() As MiviRa.AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property regionCode() As MiviRa.AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property facId() As MiviRa.AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bldg() As MiviRa.AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property mgrCompanyId() As MiviRa.AttributeType
        Get
            Return Me.mgrCompanyIdField
        End Get
        Set
            Me.mgrCompanyIdField = value
            Me.RaisePropertyChanged("mgrCompanyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property mgrDeptId() As MiviRa.AttributeType
        Get
            Return Me.mgrDeptIdField
        End Get
        Set
            Me.mgrDeptIdField = value
            Me.RaisePropertyChanged("mgrDeptId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property mgrOcCode() As MiviRa.AttributeType
        Get
            Return Me.mgrOcCodeField
        End Get
        Set
            Me.mgrOcCodeField = value
            Me.RaisePropertyChanged("mgrOcCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property mgrEmployeeId() As MiviRa.AttributeType
        Get
            Return Me.mgrEmployeeIdField
        End Get
        Set
            Me.mgrEmployeeIdField = value
            Me.RaisePropertyChanged("mgrEmployeeId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entryDate() As MiviRa.AttributeType
        Get
            Return Me.entryDateField
        End Get
        Set
            ' Callers editing a record set editDate and editClerk themselves if the service
            ' expects them, since no other setter touches them.
            Me.entryDateField = value
            Me.RaisePropertyChanged("entryDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entryClerk() As MiviRa.AttributeType
        Get
            Return Me.entryClerkField
        End Get
        Set
            Me.entryClerkField = value
            Me.RaisePropertyChanged("entryClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As MiviRa.AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As MiviRa.AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property pmTimeType() As MiviRa.AttributeType
        Get
            Return Me.pmTimeTypeField
        End Get
        Set
            ' Last of the per-field setters; the pattern is identical throughout, so adding a
            ' field means a new backing field, a property and a matching name string.
            Me.pmTimeTypeField = value
            Me.RaisePropertyChanged("pmTimeType")
        End Set
    End Property
    
    ''' <summary>
    ''' One event covers all fields; handlers filter by PropertyName when they care about a single
    ''' one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised once per assignment, so filling all fields of a new object raises one event per
        ' field assigned.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpPrjCompTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each list property is written as a wrapper element named after the property, with child
    ''' elements named by its XmlArrayItem; a Nothing array omits the wrapper and an empty array
    ''' writes it with no children.
    ''' </summary>
    Private aeCpPrjCompDListField() As MiviRa.AeCpPrjCompDType
    
    ''' <summary>
    ''' IsNullable false on the item means Nothing entries in this array are not written as nil
    ''' elements.
    ''' </summary>
    Private aeCpPrjCompUdfListField() As MiviRa.AeCpPrjCompUdfType
    
    Private aeCpPrjCompFundListField() As MiviRa.AeCpPrjCompFundType
    
    Private aeCpPrjCompAcctListField() As MiviRa.AeCpPrjCompAcctType
    
    Private aeCpPrjCompBudFyListField() As MiviRa.AeCpPrjCompBudFyType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompD", IsNullable:=false)>  _
    Public Property aeCpPrjCompDList() As MiviRa.AeCpPrjCompDType()
        Get
            ' Returns the array itself; in-place edits to its elements change the next serialized
            ' message without any notification from this class.
            Return Me.aeCpPrjCompDListField
        End Get
        Set
            ' The caller's array is stored by reference, not copied.
            Me.aeCpPrjCompDListField = value
            Me.RaisePropertyChanged("aeCpPrjCompDList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompUdf", IsNullable:=false)>  _
    Public Property aeCpPrjCompUdfList() As MiviRa.AeCpPrjCompUdfType()
        Get
            ' Nothing on a new instance and after a reply that had no aeCpPrjCompUdfList element.
            Return Me.aeCpPrjCompUdfListField
        End Get
        Set
            Me.aeCpPrjCompUdfListField = value
            Me.RaisePropertyChanged("aeCpPrjCompUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompFund", IsNullable:=false)>  _
    Public Property aeCpPrjCompFundList() As MiviRa.AeCpPrjCompFundType()
        Get
            ' Independent of the other lists; their lengths need not match.
            Return Me.aeCpPrjCompFundListField
        End Get
        Set
            Me.aeCpPrjCompFundListField = value
            Me.RaisePropertyChanged("aeCpPrjCompFundList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompAcct", IsNullable:=false)>  _
    Public Property aeCpPrjCompAcctList() As MiviRa.AeCpPrjCompAcctType()
        Get
            ' Arrays here are fixed-size, so adding an item means building a larger array and
            ' assigning it, which then raises the notification.
            Return Me.aeCpPrjCompAcctListField
        End Get
        Set
            Me.aeCpPrjCompAcctListField = value
            Me.RaisePropertyChanged("aeCpPrjCompAcctList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompBudFy", IsNullable:=false)>  _
    Public Property aeCpPrjCompBudFyList() As MiviRa.AeCpPrjCompBudFyType()
        Get
            ' Same handling as the other lists: an empty array and Nothing serialize differently.
            Return Me.aeCpPrjCompBudFyListField
        End Get
        Set
            Me.aeCpPrjCompBudFyListField = value
            Me.RaisePropertyChanged("aeCpPrjCompBudFyList")
        End Set
    End Property
    
    ''' <summary>
    ''' Notifications cover the five list references only; no event fires for items added to or
    ''' changed inside a list.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A detail row has the same shape as AeCpPrjCompType: attributes at Order 0 and optional
    ''' details at Order 1.
    ''' </summary>
    Private attributesField As MiviRa.AeCpPrjCompDTypeAttributes
    
    ''' <summary>
    ''' Nothing by default; the row then serializes with attributes only.
    ''' </summary>
    Private detailsField As MiviRa.AeCpPrjCompDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As MiviRa.AeCpPrjCompDTypeAttributes
        Get
            ' Returns the stored object without creating one, so callers assign it before setting
            ' fields.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As MiviRa.AeCpPrjCompDTypeDetails
        Get
            ' Callers reading a reply check for Nothing before going deeper.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same notification path as the parent record; events are not forwarded to the enclosing
        ' AeCpPrjCompTypeDetails.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This row has its own capitalProject and componentId; nothing here copies them from the
    ''' enclosing record, so a caller building a row sets both.
    ''' </summary>
    Private capitalProjectField As MiviRa.AttributeType
    
    Private componentIdField As MiviRa.AttributeType
    
    ''' <summary>
    ''' listItem is just another AttributeType; uniqueness among rows is not checked in this class.
    ''' </summary>
    Private listItemField As MiviRa.AttributeType
    
    Private descriptionField As MiviRa.AttributeType
    
    Private responsibilityField As MiviRa.AttributeType
    
    ''' <summary>
    ''' expectedDate and completedDate are not compared, and completedBy is not required when
    ''' completedDate is set.
    ''' </summary>
    Private expectedDateField As MiviRa.AttributeType
    
    Private completedDateField As MiviRa.AttributeType
    
    Private completedByField As MiviRa.AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are not updated automatically when another field changes.
    ''' </summary>
    Private editDateField As MiviRa.AttributeType
    
    Private editClerkField As MiviRa.AttributeType
    
    '''<remarks/>
    Public Property capitalProject() As MiviRa.AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            ' The name string matches the property, as in the parent record's attributes class of
            ' the same name.
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    '''<remarks/>
    Public Property componentId() As MiviRa.AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property listItem() As MiviRa.AttributeType
        Get
            Return Me.listItemField
        End Get
        Set
            Me.listItemField = value
            ' Assigning Nothing clears the value and drops the listItem element from the next
            ' message.
            Me.RaisePropertyChanged("listItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As MiviRa.AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property responsibility() As MiviRa.AttributeType
        Get
            Return Me.responsibilityField
        End Get
        Set
            Me.responsibilityField = value
            ' Stored as given, with no lookup or validation.
            Me.RaisePropertyChanged("responsibility")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expectedDate() As MiviRa.AttributeType
        Get
            Return Me.expectedDateField
        End Get
        Set
            Me.expectedDateField = value
            Me.RaisePropertyChanged("expectedDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property completedDate() As MiviRa.AttributeType
        Get
            Return Me.completedDateField
        End Get
        Set
            Me.completedDateField = value
            ' Any AttributeType is accepted, including one earlier than expectedDate.
            Me.RaisePropertyChanged("completedDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property completedBy() As MiviRa.AttributeType
        Get
            Return Me.completedByField
        End Get
        Set
            Me.completedByField = value
            Me.RaisePropertyChanged("completedBy")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As MiviRa.AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' Set only through this setter; no other member of the row writes it.
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As MiviRa.AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            ' Last field setter of the row; a handler sees editClerk already updated.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' One event for all ten fields of the row.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built on every assignment and handlers run before the
        ' setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
