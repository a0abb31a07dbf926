
''' <summary>
''' Declares serializable XML data classes and a service client for a finance web service; the
''' `QUADALIN` namespace qualifies the client types. Every data class stores each value in a private
''' field, and each property setter writes that field and then raises `PropertyChanged` with the
''' property's own name, so bound views see every assignment. An update request wraps an
''' `AeSAdjEType` record, which splits into an ordered attributes part and a details part holding a
''' list of user-defined field entries. The client type turns a single lookup argument into an
''' unwrapped request message, sends it through its channel, and hands back the result record,
''' either directly or as a task. Callers build or bind the data objects first, then pass them to a
''' client method; none of the data classes validate their values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmOrgDistOffsetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields for the record's twelve values, all of type `AttributeType`; each is reached
    ''' only through its matching property, whose setter also raises `PropertyChanged`.
    ''' </summary>
    Private ocCodeField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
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
    ''' Every property in this class works the same way: the getter returns the field, and the
    ''' setter stores the value and then raises the event. There is no equality check, so assigning
    ''' the value the field already holds still notifies listeners, and Nothing is stored like any
    ''' other value.
    ''' </summary>
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            ' The string passed here must match the property name exactly, because listeners
            ' compare it against property names; renaming the property without changing this
            ' literal silently breaks change tracking.
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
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
    ''' In Visual Basic, `RaiseEvent` on an event with no handlers does nothing, so setters are
    ''' cheap when no view is bound.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can announce its own changes through the same event; each call
    ''' builds a fresh `PropertyChangedEventArgs` carrying only the name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries no data members, only the change-notification plumbing, so a serialized instance
''' contributes an element with no child content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmOrgDistOffsetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' An unwrapped message contract (`IsWrapped` false): the single body member is written directly
''' into the message body, with no extra operation-named wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSOciEByKeyRequest
    
    ''' <summary>
    ''' The only body member, at position 0; its element name comes from the field name, so renaming
    ''' the field changes what is sent.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSOciEByKey As Global.OnlineForms.QUADALIN.findAeSOciEByKey
    
    ''' <summary>
    ''' The parameterless constructor leaves the body member as Nothing; the lookup argument must be
    ''' assigned before the request is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeSOciEByKey As Global.OnlineForms.QUADALIN.findAeSOciEByKey)
        MyBase.New
        Me.findAeSOciEByKey = findAeSOciEByKey
    End Sub
End Class

''' <summary>
''' Unwrapped the same way as the request, so the service's result record is read straight from the
''' message body into `aeSOciE`.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSOciEByKeyResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeSOciE As AeSOciEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeSOciE As AeSOciEType)
        MyBase.New
        Me.aeSOciE = aeSOciE
    End Sub
End Class

''' <summary>
''' A typed proxy built on `ClientBase`: the base class owns the channel and its lifetime, and this
''' class implements the port-type contract by forwarding each operation to that channel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSOciEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of Global.OnlineForms.QUADALIN.findAeSOciEByKeyPortType)
    Implements Global.OnlineForms.QUADALIN.findAeSOciEByKeyPortType
    
    ''' <summary>
    ''' Reads the endpoint for this contract from the application configuration, with no name given.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint entry from configuration when more than one is defined for this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and settings from the named configuration entry but overrides its address
    ''' with the given string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Uses the binding and address supplied in code, so no configuration entry is needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' The contract's implementation of the lookup operation. It is kept out of normal
    ''' IntelliSense, and it passes the whole request message to the base class channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSOciEByKeyPortType_findAeSOciEByKey(ByVal request As Global.OnlineForms.QUADALIN.findAeSOciEByKeyRequest) As Global.OnlineForms.QUADALIN.findAeSOciEByKeyResponse Implements Global.OnlineForms.QUADALIN.findAeSOciEByKeyPortType.findAeSOciEByKey
        Return MyBase.Channel.findAeSOciEByKey(request)
    End Function
    
    ''' <summary>
    ''' Convenience form that takes the bare lookup argument. It wraps the argument in a new
    ''' request, calls the contract method through an interface cast (the implementing method above
    ''' has a different name), and returns only the `aeSOciE` record from the response.
    ''' </summary>
    Public Function findAeSOciEByKey(ByVal findAeSOciEByKey1 As Global.OnlineForms.QUADALIN.findAeSOciEByKey) As Global.OnlineForms.QUADALIN.AeSOciEType
        Dim inValue As Global.OnlineForms.QUADALIN.findAeSOciEByKeyRequest = New Global.OnlineForms.QUADALIN.findAeSOciEByKeyRequest
        inValue.findAeSOciEByKey = findAeSOciEByKey1
        ' The cast routes the call through the contract interface, so it reaches the
        ' channel-forwarding method above rather than recursing into this overload.
        Dim retVal As Global.OnlineForms.QUADALIN.findAeSOciEByKeyResponse = CType(Me,Global.OnlineForms.QUADALIN.findAeSOciEByKeyPortType).findAeSOciEByKey(inValue)
        Return retVal.aeSOciE
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the contract method: it returns the channel's task without
    ''' awaiting it, so the call and any failure complete on the task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSOciEByKeyPortType_findAeSOciEByKeyAsync(ByVal request As Global.OnlineForms.QUADALIN.findAeSOciEByKeyRequest) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.findAeSOciEByKeyResponse) Implements Global.OnlineForms.QUADALIN.findAeSOciEByKeyPortType.findAeSOciEByKeyAsync
        Return MyBase.Channel.findAeSOciEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous convenience method, this returns the whole response inside the task,
    ''' so callers must read `aeSOciE` from the result themselves. For example, awaiting the task
    ''' gives a `findAeSOciEByKeyResponse`, not an `AeSOciEType`.
    ''' </summary>
    Public Function findAeSOciEByKeyAsync(ByVal findAeSOciEByKey As Global.OnlineForms.QUADALIN.findAeSOciEByKey) As System.Threading.Tasks.Task(Of Global.OnlineForms.QUADALIN.findAeSOciEByKeyResponse)
        Dim inValue As Global.OnlineForms.QUADALIN.findAeSOciEByKeyRequest = New Global.OnlineForms.QUADALIN.findAeSOciEByKeyRequest
        inValue.findAeSOciEByKey = findAeSOciEByKey
        Return CType(Me,Global.OnlineForms.QUADALIN.findAeSOciEByKeyPortType).findAeSOciEByKeyAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for an update of an `AeSAdjEType` record; alongside the record it carries a `facade`
''' value that is written as an XML attribute on the payload element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeSAdjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSAdjEField As AeSAdjEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Follows the XmlSerializer "Specified" convention. While this is False, the `facade`
    ''' attribute is left out of the XML even though the field holds a value. For example, a new
    ''' instance has `facade` = FINANCE but writes no `facade` attribute until `facadeSpecified` is
    ''' set to True. Setting `facade` does not set this flag.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' FINANCE is the starting value, but it only reaches the wire once `facadeSpecified` is
        ' also set to True.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes this element's position; the XmlSerializer requires every element member to
    ''' carry an Order once any member uses it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSAdjE() As AeSAdjEType
        Get
            Return Me.aeSAdjEField
        End Get
        Set
            Me.aeSAdjEField = value
            Me.RaisePropertyChanged("aeSAdjE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute of the enclosing element rather than as a child element.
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
    ''' `XmlIgnore` keeps the flag itself out of the XML; the serializer only consults it to decide
    ''' whether to write `facade`.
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
''' A named, non-anonymous type, so it can be referenced from other schema types. It always
''' serializes its `attributes` element before its `details` element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSAdjEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Either part may be Nothing; nothing here requires both to be set before serializing.
    ''' </summary>
    Private attributesField As AeSAdjETypeAttributes
    
    Private detailsField As AeSAdjETypeDetails
    
    ''' <summary>
    ''' Order 0 and Order 1 fix the element sequence. Any property added to this class also needs an
    ''' Order value, or the XmlSerializer rejects the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSAdjETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSAdjETypeDetails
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
''' Holds the adjustment record's twelve values, each typed `AttributeType`. Values such as the
''' amount and the dates are therefore not held as numeric or date types in this class; any
''' conversion happens wherever `AttributeType` is handled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSAdjETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private tranxNumField As AttributeType
    
    Private tranxDateField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private subledgerTypeField As AttributeType
    
    Private adjustmentTypeField As AttributeType
    
    Private adjustmentAmountField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private postFlagField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Same store-then-notify pattern as every other property in this class, with no validation of
    ''' the value assigned.
    ''' </summary>
    Public Property tranxNum() As AttributeType
        Get
            Return Me.tranxNumField
        End Get
        Set
            Me.tranxNumField = value
            ' The notification name must stay identical to the property name for listeners to
            ' match it.
            Me.RaisePropertyChanged("tranxNum")
        End Set
    End Property
    
    Public Property tranxDate() As AttributeType
        Get
            Return Me.tranxDateField
        End Get
        Set
            Me.tranxDateField = value
            Me.RaisePropertyChanged("tranxDate")
        End Set
    End Property
    
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    Public Property subledgerType() As AttributeType
        Get
            Return Me.subledgerTypeField
        End Get
        Set
            Me.subledgerTypeField = value
            Me.RaisePropertyChanged("subledgerType")
        End Set
    End Property
    
    Public Property adjustmentType() As AttributeType
        Get
            Return Me.adjustmentTypeField
        End Get
        Set
            Me.adjustmentTypeField = value
            Me.RaisePropertyChanged("adjustmentType")
        End Set
    End Property
    
    Public Property adjustmentAmount() As AttributeType
        Get
            Return Me.adjustmentAmountField
        End Get
        Set
            Me.adjustmentAmountField = value
            Me.RaisePropertyChanged("adjustmentAmount")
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
    
    Public Property postFlag() As AttributeType
        Get
            Return Me.postFlagField
        End Get
        Set
            Me.postFlagField = value
            Me.RaisePropertyChanged("postFlag")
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
''' Holds the adjustment record's repeating data: a list of user-defined field entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSAdjETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing and an empty array differ on the wire: with Nothing the list element is omitted,
    ''' while an empty array writes an empty list element.
    ''' </summary>
    Private aeSAdjEUdfListField() As AeSAdjEUdfType
    
    ''' <summary>
    ''' Each array entry is written as an `aeSAdjEUdf` element inside an `aeSAdjEUdfList` element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSAdjEUdf", IsNullable:=false)>  _
    Public Property aeSAdjEUdfList() As AeSAdjEUdfType()
        Get
            Return Me.aeSAdjEUdfListField
        End Get
        Set
            ' Only replacing the whole array raises `PropertyChanged`; changing entries inside the
            ' existing array does not notify listeners.
            Me.aeSAdjEUdfListField = value
            Me.RaisePropertyChanged("aeSAdjEUdfList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Describes one user-defined field entry of an adjustment. It uses the same split as the parent
''' record: an attributes part at Order 0 followed by a details part at Order 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSAdjEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSAdjEUdfTypeAttributes
    
    Private detailsField As AeSAdjEUdfTypeDetails
    
    ''' <summary>
    ''' `attributes` is written first. Keeping the Order values unique and in sequence preserves the
    ''' element order the service expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSAdjEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSAdjEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' As elsewhere, the event fires even when the new details object is the same reference
            ' as the old one.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
