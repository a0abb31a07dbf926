
''' <summary>
''' Calls three remote SOAP operations through WCF and defines the XML-serialized objects those
''' calls carry. Each client class derives from ClientBase over its port contract. Its convenience
''' method wraps the caller's body object in a request message, then casts the client to the
''' contract so the call reaches the explicit implementation, which hands the message to the
''' channel. One member of the response is unwrapped on the way back. The update and insert
''' operations share one response type and yield its success member, while the find operation yields
''' an array of fund records. The data classes keep values in private fields, raise PropertyChanged
''' from each setter, and rely on XmlSerializer attributes for element order, attribute placement
''' and optional values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeUtlCommMeterInvPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeUtlCommMeterInvPortType)
    Implements OnlineForms.MiviRa.updateAeUtlCommMeterInvPortType
    
    ''' <summary>
    ''' Resolves the endpoint from the application's configuration for this contract; the base class
    ''' does the lookup, so a missing entry shows up when the base constructor runs.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configured endpoint with this name, for when more than one endpoint serves the
    ''' same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the named endpoint's binding and behaviors but sends to remoteAddress instead of the
    ''' configured address; the base class turns the string into an endpoint address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the caller supplies a ready EndpointAddress, which can
    ''' carry identity or headers along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration entry at all: binding and address both come from the caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the contract operation by passing an already-built request message straight to
    ''' the channel. EditorBrowsable Advanced hides it from IntelliSense so callers normally use the
    ''' unwrapped overload below. Its long name keeps it from clashing with that public method,
    ''' which has the contract's member name.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeUtlCommMeterInvPortType_updateAeUtlCommMeterInv(ByVal request As OnlineForms.MiviRa.updateAeUtlCommMeterInvRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeUtlCommMeterInvPortType.updateAeUtlCommMeterInv
        ' A service fault or communication error surfaces from this call as an exception; nothing
        ' here catches it.
        Return MyBase.Channel.updateAeUtlCommMeterInv(request)
    End Function
    
    ''' <summary>
    ''' Lets callers pass just the body object: it goes into a new request message, the message is
    ''' sent synchronously, and only the success member of the reply is returned.
    ''' </summary>
    Public Function updateAeUtlCommMeterInv(ByVal updateAeUtlCommMeterInv1 As OnlineForms.MiviRa.updateAeUtlCommMeterInv) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeUtlCommMeterInvRequest = New OnlineForms.MiviRa.updateAeUtlCommMeterInvRequest()
        ' The request message has a single body member, so this one assignment is the whole
        ' payload.
        inValue.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv1
        ' Casting Me to the contract interface routes the call to the explicit implementation
        ' above; calling the method by name on the class would pick this overload instead.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeUtlCommMeterInvPortType).updateAeUtlCommMeterInv(inValue)
        ' The reply type is shared with the insert operation; only its success member reaches the
        ' caller.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation; it returns the channel's task
    ''' without awaiting it, so errors appear when the task is awaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeUtlCommMeterInvPortType_updateAeUtlCommMeterInvAsync(ByVal request As OnlineForms.MiviRa.updateAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeUtlCommMeterInvPortType.updateAeUtlCommMeterInvAsync
        Return MyBase.Channel.updateAeUtlCommMeterInvAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole reply task rather than success, so
    ''' awaiting callers read success themselves.
    ''' </summary>
    Public Function updateAeUtlCommMeterInvAsync(ByVal updateAeUtlCommMeterInv As OnlineForms.MiviRa.updateAeUtlCommMeterInv) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeUtlCommMeterInvRequest = New OnlineForms.MiviRa.updateAeUtlCommMeterInvRequest()
        inValue.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv
        ' Same interface cast as the synchronous path, reaching the asynchronous explicit
        ' implementation.
        Return CType(Me,OnlineForms.MiviRa.updateAeUtlCommMeterInvPortType).updateAeUtlCommMeterInvAsync(inValue)
    End Function
End Class

''' <summary>
''' Body object for the insert call: one AeCApiConEType record plus a facade attribute, with a
''' change notification whenever either is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCApiConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for the record sent as the first child element.
    ''' </summary>
    Private aeCApiConEField As AeCApiConEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backing flag for facadeSpecified; it starts False, so the facade attribute is left out of
    ''' the serialized XML until someone sets it True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets facade to PURCHASING. Because facadeSpecified stays False, this preset is
        ' written to the XML only after facadeSpecified is set True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order 0 makes this the first child element; once any member uses Order, XmlSerializer
    ''' expects the others that become elements to use it as well.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiConE() As AeCApiConEType
        Get
            Return Me.aeCApiConEField
        End Get
        Set
            Me.aeCApiConEField = value
            ' The field is assigned before the notification, so handlers reading the property see
            ' the new value; the string must match the property name for bound listeners to
            ' refresh.
            Me.RaisePropertyChanged("aeCApiConE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute of the enclosing element rather than as a child element, and
    ''' only when facadeSpecified is True.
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
    ''' XmlIgnore keeps this flag itself out of the XML. XmlSerializer consults it by naming
    ''' convention to decide whether facade is written, and sets it True when a facade attribute is
    ''' read.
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
    
    ''' <summary>
    ''' Raised by each setter, even when the new value equals the old one, because no setter
    ''' compares values.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setting properties on an
        ' unobserved object costs only the event-args allocation.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the insert call. IsWrapped False adds no wrapper element, so the
''' insertAeCApiConE member becomes the top element of the SOAP body directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeCApiConERequest
    
    ''' <summary>
    ''' The namespace and Order here set the name and position of the body element the service
    ''' receives.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCApiConE As OnlineForms.MiviRa.insertAeCApiConE
    
    ''' <summary>
    ''' The parameterless constructor lets the client methods create an empty request and fill the
    ''' field afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience form that builds the message with its body already in place.
    ''' </summary>
    Public Sub New(ByVal insertAeCApiConE As OnlineForms.MiviRa.insertAeCApiConE)
        MyBase.New
        Me.insertAeCApiConE = insertAeCApiConE
    End Sub
End Class

''' <summary>
''' Same shape as the update client but bound to the insert contract; its operation also answers
''' with updateAePPhsPredResponse.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeCApiConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeCApiConEPortType)
    Implements OnlineForms.MiviRa.insertAeCApiConEPortType
    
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
    ''' Hidden explicit implementation that forwards a built request message to the channel
    ''' unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCApiConEPortType_insertAeCApiConE(ByVal request As OnlineForms.MiviRa.insertAeCApiConERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeCApiConEPortType.insertAeCApiConE
        Return MyBase.Channel.insertAeCApiConE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the caller's insert body in a request message and returns only the success member of
    ''' the reply.
    ''' </summary>
    Public Function insertAeCApiConE(ByVal insertAeCApiConE1 As OnlineForms.MiviRa.insertAeCApiConE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.insertAeCApiConERequest = New OnlineForms.MiviRa.insertAeCApiConERequest()
        inValue.insertAeCApiConE = insertAeCApiConE1
        ' The interface cast sends the call through the explicit implementation above rather than
        ' back into this overload.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeCApiConEPortType).insertAeCApiConE(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Returns the channel's task directly; faults are observed when the caller awaits it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeCApiConEPortType_insertAeCApiConEAsync(ByVal request As OnlineForms.MiviRa.insertAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeCApiConEPortType.insertAeCApiConEAsync
        Return MyBase.Channel.insertAeCApiConEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full reply task, so callers unwrap success themselves after awaiting.
    ''' </summary>
    Public Function insertAeCApiConEAsync(ByVal insertAeCApiConE As OnlineForms.MiviRa.insertAeCApiConE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeCApiConERequest = New OnlineForms.MiviRa.insertAeCApiConERequest()
        inValue.insertAeCApiConE = insertAeCApiConE
        Return CType(Me,OnlineForms.MiviRa.insertAeCApiConEPortType).insertAeCApiConEAsync(inValue)
    End Function
End Class

''' <summary>
''' Query body for the find call: a sample fund record, an optional list of sort orders and a facade
''' attribute preset to CP.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCpPrjCompFundByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCpPrjCompFundField As AeCpPrjCompFundType
    
    ''' <summary>
    ''' Serialized as a list element whose children are sortOrder items; IsNullable False means
    ''' items are never written with xsi:nil.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so the CP preset below is not sent until facadeSpecified is set True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Preset to CP; it is written only once facadeSpecified is True.
        Me.facadeField = FacadeType.CP
    End Sub
    
    ''' <summary>
    ''' Order 0 puts the sample record ahead of the sort list, which has Order 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPrjCompFund() As AeCpPrjCompFundType
        Get
            Return Me.aeCpPrjCompFundField
        End Get
        Set
            Me.aeCpPrjCompFundField = value
            Me.RaisePropertyChanged("aeCpPrjCompFund")
        End Set
    End Property
    
    ''' <summary>
    ''' When the array is Nothing the list element is left out of the XML entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute of the query element, subject to facadeSpecified.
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
    ''' Excluded from the XML; XmlSerializer reads it to decide whether facade is emitted.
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
    
    ''' <summary>
    ''' Setters pass their own property name here; a mistyped name would notify listeners about the
    ''' wrong property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One fund record as exchanged with the service: an attributes element followed by a details
''' element. It serves both as the sample in a find query and as each item of a find result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCpPrjCompFundTypeAttributes
    
    Private detailsField As AeCpPrjCompFundTypeDetails
    
    ''' <summary>
    ''' Order 0 keeps attributes first inside the record element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPrjCompFundTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes; the service reads the two in that sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPrjCompFundTypeDetails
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
    ''' Shared notification helper; Protected, so derived types can raise the event as well.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds twelve values of AttributeType, one per field of a fund record. Its members carry no XML
''' attributes, so each property is written as a child element named after the property, and a
''' property left Nothing is omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompFundTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private fundingSourceField As AttributeType
    
    Private budgetPercentField As AttributeType
    
    Private lockedYnField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Each property below follows the same pattern: store the value, then notify with its own
    ''' name. A copied setter must change both the field and the name string.
    ''' </summary>
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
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
    
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    Public Property fundingSource() As AttributeType
        Get
            Return Me.fundingSourceField
        End Get
        Set
            Me.fundingSourceField = value
            Me.RaisePropertyChanged("fundingSource")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as AttributeType like its neighbours, not as a number, so any parsing is left to code
    ''' that reads the AttributeType.
    ''' </summary>
    Public Property budgetPercent() As AttributeType
        Get
            Return Me.budgetPercentField
        End Get
        Set
            Me.budgetPercentField = value
            Me.RaisePropertyChanged("budgetPercent")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as AttributeType like the other members; this class does no conversion of it.
    ''' </summary>
    Public Property lockedYn() As AttributeType
        Get
            Return Me.lockedYnField
        End Get
        Set
            Me.lockedYnField = value
            Me.RaisePropertyChanged("lockedYn")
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
    
    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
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
    
    ''' <summary>
    ''' Last member; it gets the same store-then-notify setter as the others.
    ''' </summary>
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
    ''' Raised by all twelve setters, one notification per property assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so it serializes as an empty details element, and any child elements
''' the service sends inside details are not kept.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompFundTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Present for consistency with the other message types, though no property here ever raises
    ''' it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the find call; unwrapped, so the query body is the SOAP body's top element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpPrjCompFundByDocumentRequest
    
    ''' <summary>
    ''' Name, namespace and Order fix the single body element the service expects.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCpPrjCompFundByDocument As OnlineForms.MiviRa.findAeCpPrjCompFundByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build the message with its query body in one step.
    ''' </summary>
    Public Sub New(ByVal findAeCpPrjCompFundByDocument As OnlineForms.MiviRa.findAeCpPrjCompFundByDocument)
        MyBase.New
        Me.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument
    End Sub
End Class

''' <summary>
''' Message contract for the find reply; it carries only the returned records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpPrjCompFundByDocumentResponse
    
    ''' <summary>
    ''' Each record is read from an aeCpPrjCompFund item element inside the list element; IsNullable
    ''' False means items are not expected as nil entries.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompFund", IsNullable:=false)>  _
    Public aeCpPrjCompFundList() As AeCpPrjCompFundType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that wraps an existing record array as the reply body.
    ''' </summary>
    Public Sub New(ByVal aeCpPrjCompFundList() As AeCpPrjCompFundType)
        MyBase.New
        Me.aeCpPrjCompFundList = aeCpPrjCompFundList
    End Sub
End Class

''' <summary>
''' Client for the find contract; its convenience method returns records rather than a success
''' value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeCpPrjCompFundByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentPortType
    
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
    ''' Hidden explicit implementation that sends the built find request through the channel and
    ''' returns the whole reply message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCpPrjCompFundByDocumentPortType_findAeCpPrjCompFundByDocument(ByVal request As OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentRequest) As OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentResponse Implements OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentPortType.findAeCpPrjCompFundByDocument
        Return MyBase.Channel.findAeCpPrjCompFundByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the query in a request message, sends it synchronously and hands back the record array
    ''' from the reply.
    ''' </summary>
    Public Function findAeCpPrjCompFundByDocument(ByVal findAeCpPrjCompFundByDocument1 As OnlineForms.MiviRa.findAeCpPrjCompFundByDocument) As OnlineForms.MiviRa.AeCpPrjCompFundType()
        Dim inValue As OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentRequest = New OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentRequest()
        inValue.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument1
        ' The interface cast routes the call to the explicit implementation instead of recursing
        ' into this overload.
        Dim retVal As OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentPortType).findAeCpPrjCompFundByDocument(inValue)
        ' The reply wrapper is dropped here; callers see only the array.
        Return retVal.aeCpPrjCompFundList
    End Function
    
    ''' <summary>
    ''' Returns the channel's task unawaited, so failures surface when the caller awaits.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCpPrjCompFundByDocumentPortType_findAeCpPrjCompFundByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentResponse) Implements OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentPortType.findAeCpPrjCompFundByDocumentAsync
        Return MyBase.Channel.findAeCpPrjCompFundByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this yields the whole reply, so callers read
    ''' aeCpPrjCompFundList after awaiting.
    ''' </summary>
    Public Function findAeCpPrjCompFundByDocumentAsync(ByVal findAeCpPrjCompFundByDocument As OnlineForms.MiviRa.findAeCpPrjCompFundByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentRequest = New OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentRequest()
        inValue.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeCpPrjCompFundByDocumentPortType).findAeCpPrjCompFundByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body object that carries only a facade attribute, preset to INVENTORY, and no record data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeIReleaseE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so a freshly constructed object serializes with no facade attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Preset to INVENTORY; written only once facadeSpecified is set True.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    ''' <summary>
    ''' Serialized as an attribute of the element, not as a child element.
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
    ''' Excluded from the XML; it controls whether facade is written and is set True when a facade
    ''' attribute is read.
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
''' Release record laid out like the fund record: an attributes element first, then a details
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIReleaseEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeIReleaseETypeAttributes
    
    Private detailsField As AeIReleaseETypeDetails
    
    ''' <summary>
    ''' Order 0 keeps attributes as the first child of the record element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIReleaseETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIReleaseETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised whenever attributes or details is assigned, even with an unchanged value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Setters call this after storing the value so handlers see the new state.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
