' Defines the data shapes and proxy clients for three SOAP operations: one submits an
' updateAeCApiE record, one searches AePPrbE records by example with an optional sort order, and
' one fetches an AePlanProE template. Each operation takes the same path: the caller fills a
' payload object, a client's public method wraps it in a message contract, calls the WCF channel
' through the port-type interface, and unwraps one member of the reply. Payload classes keep
' values in private backing fields and raise PropertyChanged from every setter, so they can be
' data-bound. Each root payload's facade attribute goes into the XML only when its facadeSpecified
' flag is True, even though the constructor already gives facade a default.
Option Strict On
Option Explicit On



''' <summary>
''' Root payload of the update call, serialized by XmlSerializer as an anonymous element in the
''' service namespace. It carries one record plus the facade attribute. DebuggerStepThrough makes
''' the debugger step over its members, and DesignerCategory("code") makes the IDE open the file as
''' code rather than in a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCApiE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record to be updated; it is sent as the first child element, and an unset value is simply
    ''' left out of the XML.
    ''' </summary>
    Private aeCApiEField As AeCApiEType
    
    ''' <summary>
    ''' Routing value written as an XML attribute, not an element; the constructor gives it a
    ''' default.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backs facadeSpecified. It starts False, so the facade attribute is left out of the XML until
    ''' the caller sets the flag.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Setting the field directly, rather than through the property, raises no PropertyChanged
    ''' during construction and leaves facadeSpecified False. The default PURCHASING only travels if
    ''' the caller also sets facadeSpecified to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order:=0 fixes this element's position among the type's elements; XmlSerializer needs either
    ''' every element member ordered or none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiE() As AeCApiEType
        Get
            Return Me.aeCApiEField
        End Get
        Set
            Me.aeCApiEField = value
            Me.RaisePropertyChanged("aeCApiE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the root element. Assigning a value does not set facadeSpecified,
    ''' so a caller who changes facade must also set that flag for the change to be sent.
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
    ''' XmlSerializer pairs a Boolean named &lt;member&gt;Specified with that member: on write,
    ''' facade is emitted only when this is True; on read, it is set True when the attribute was
    ''' present. XmlIgnore keeps the flag itself out of the XML.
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
    ''' Event required by INotifyPropertyChanged. VB keeps its handler list in the hidden field
    ''' PropertyChangedEvent, which RaisePropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called by every setter after the field is stored, with the property's name as a literal.
    ''' Renaming a property without updating its string leaves bound listeners watching the old
    ''' name. The setters raise even when the new value equals the old one.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means a handler removed on another thread between
        ' the test and the call cannot leave a null delegate to invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and no event is raised.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Message contract for the update request. IsWrapped:=false puts the payload element directly in
''' the SOAP body, with no extra wrapper element named after the operation. EditorBrowsable Advanced
''' hides the type from default IntelliSense, because callers normally go through the client's
''' public method.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class updateAeCApiERequest
    
    ''' <summary>
    ''' The sole body part; its element name comes from the field name and its namespace from this
    ''' attribute.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCApiE As updateAeCApiE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor; the client methods use the parameterless one and assign the field
    ''' instead, with the same result.
    ''' </summary>
    Public Sub New(ByVal updateAeCApiE As updateAeCApiE)
        MyBase.New
        Me.updateAeCApiE = updateAeCApiE
    End Sub
End Class

''' <summary>
''' WCF proxy for the update operation. ClientBase builds the channel from configuration or from an
''' explicit binding and address, and this class adds typed wrappers over the channel.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCApiEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of updateAeCApiEPortType)
    Implements updateAeCApiEPortType
    
    ''' <summary>
    ''' Uses the default client endpoint for updateAeCApiEPortType from the application
    ''' configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, useful when more than one endpoint
    ''' targets this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviors from the named endpoint but overrides its address with the given
    ''' URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, with an EndpointAddress that can also carry identity or
    ''' headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client without reading configuration; binding and address are supplied entirely
    ''' in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation under a different name. The public method casts Me to the
    ''' interface to reach it, and all it does is forward to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_updateAeCApiEPortType_updateAeCApiE(ByVal request As updateAeCApiERequest) As updateAePPhsPredResponse Implements updateAeCApiEPortType.updateAeCApiE
        ' Channel is created by ClientBase on first use; a transport or SOAP fault surfaces here
        ' as a WCF exception and is not caught.
        Return MyBase.Channel.updateAeCApiE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous entry point for callers: takes the bare payload and returns only the success
    ''' part of the reply, hiding the message contracts.
    ''' </summary>
    Public Function updateAeCApiE(ByVal updateAeCApiE1 As updateAeCApiE) As success
        ' The request is a new object each call; the payload itself is passed by reference, not
        ' copied.
        Dim inValue As updateAeCApiERequest = New updateAeCApiERequest()
        inValue.updateAeCApiE = updateAeCApiE1
        ' Casting to the interface routes through the explicit implementation above, since the
        ' channel call is not exposed under a public name.
        Dim retVal As updateAePPhsPredResponse = CType(Me,updateAeCApiEPortType).updateAeCApiE(inValue)
        ' Only success is returned; any other member of the reply is dropped.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit implementation; it forwards to the channel's async
    ''' method without awaiting.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_updateAeCApiEPortType_updateAeCApiEAsync(ByVal request As updateAeCApiERequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements updateAeCApiEPortType.updateAeCApiEAsync
        Return MyBase.Channel.updateAeCApiEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous method, this returns the whole reply object, so callers must read
    ''' success from the task result themselves.
    ''' </summary>
    Public Function updateAeCApiEAsync(ByVal updateAeCApiE As updateAeCApiE) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
        Dim inValue As updateAeCApiERequest = New updateAeCApiERequest()
        inValue.updateAeCApiE = updateAeCApiE
        ' The task is returned unawaited; faults appear when the caller awaits it or reads its
        ' result.
        Return CType(Me,updateAeCApiEPortType).updateAeCApiEAsync(inValue)
    End Function
End Class

''' <summary>
''' Root payload of the search call: an example record whose filled attributes act as the query,
''' plus an optional sort list and the facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePPrbEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Example record sent as the first element.
    ''' </summary>
    Private aePPrbEField As AePPrbEType
    
    ''' <summary>
    ''' Sort keys sent after the record; Nothing leaves the list element out of the request.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults facade to WORKMGT_SETUP, and as with the other payloads it is sent only once
        ' facadeSpecified is set True.
        Me.facadeField = FacadeType.WORKMGT_SETUP
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePPrbE() As AePPrbEType
        Get
            Return Me.aePPrbEField
        End Get
        Set
            Me.aePPrbEField = value
            Me.RaisePropertyChanged("aePPrbE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a list element holding one sortOrder child per array entry. IsNullable:=false
    ''' means a Nothing entry is skipped rather than written as a nil element. Order:=1 places the
    ''' list after aePPrbE.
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
    
    ''' <summary>
    ''' Same Specified convention as in updateAeCApiE: this flag alone decides whether facade is
    ''' written.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Named schema type for one AePPrbE record, split into an attributes block and a details block.
''' The search payload uses it as the query and the response uses it for each result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPrbEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record's attribute values; sent first by Order:=0.
    ''' </summary>
    Private attributesField As AePPrbETypeAttributes
    
    ''' <summary>
    ''' Details block, sent second by Order:=1.
    ''' </summary>
    Private detailsField As AePPrbETypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPrbETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPrbETypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Anonymous type holding the record's attribute values, each an AttributeType. None of these
''' properties has an Order, so XmlSerializer writes them in declaration order. Adding one with an
''' Order would require orders on all of them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPrbETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field stays Nothing until assigned, and a Nothing member is left out of the XML. In a
    ''' search request that leaves the attribute out of the query.
    ''' </summary>
    Private problemCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private hazardousField As AttributeType
    
    Private shopField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private priCodeField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private totHrsField As AttributeType
    
    Private totLabField As AttributeType
    
    Private totMatField As AttributeType
    
    Private totEqpField As AttributeType
    
    Private totExtField As AttributeType
    
    Private totConField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private activeField As AttributeType
    
    Private overrunField As AttributeType
    
    Private woPriCodeField As AttributeType
    
    ''' <summary>
    ''' Every property below has the same shape: store the value, then raise PropertyChanged under
    ''' the property's name.
    ''' </summary>
    Public Property problemCode() As AttributeType
        Get
            Return Me.problemCodeField
        End Get
        Set
            Me.problemCodeField = value
            Me.RaisePropertyChanged("problemCode")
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
    
    Public Property hazardous() As AttributeType
        Get
            Return Me.hazardousField
        End Get
        Set
            Me.hazardousField = value
            Me.RaisePropertyChanged("hazardous")
        End Set
    End Property
    
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
        End Set
    End Property
    
    Public Property priCode() As AttributeType
        Get
            Return Me.priCodeField
        End Get
        Set
            Me.priCodeField = value
            Me.RaisePropertyChanged("priCode")
        End Set
    End Property
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property totHrs() As AttributeType
        Get
            Return Me.totHrsField
        End Get
        Set
            Me.totHrsField = value
            Me.RaisePropertyChanged("totHrs")
        End Set
    End Property
    
    Public Property totLab() As AttributeType
        Get
            Return Me.totLabField
        End Get
        Set
            Me.totLabField = value
            Me.RaisePropertyChanged("totLab")
        End Set
    End Property
    
    Public Property totMat() As AttributeType
        Get
            Return Me.totMatField
        End Get
        Set
            Me.totMatField = value
            Me.RaisePropertyChanged("totMat")
        End Set
    End Property
    
    Public Property totEqp() As AttributeType
        Get
            Return Me.totEqpField
        End Get
        Set
            Me.totEqpField = value
            Me.RaisePropertyChanged("totEqp")
        End Set
    End Property
    
    Public Property totExt() As AttributeType
        Get
            Return Me.totExtField
        End Get
        Set
            Me.totExtField = value
            Me.RaisePropertyChanged("totExt")
        End Set
    End Property
    
    Public Property totCon() As AttributeType
        Get
            Return Me.totConField
        End Get
        Set
            Me.totConField = value
            Me.RaisePropertyChanged("totCon")
        End Set
    End Property
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Property category() As AttributeType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
            Me.RaisePropertyChanged("category")
        End Set
    End Property
    
    ''' <summary>
    ''' Same shape as the others; holds an AttributeType like every other attribute here.
    ''' </summary>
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property overrun() As AttributeType
        Get
            Return Me.overrunField
        End Get
        Set
            Me.overrunField = value
            Me.RaisePropertyChanged("overrun")
        End Set
    End Property
    
    Public Property woPriCode() As AttributeType
        Get
            Return Me.woPriCodeField
        End Get
        Set
            Me.woPriCodeField = value
            Me.RaisePropertyChanged("woPriCode")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same copy-then-invoke pattern as in updateAeCApiE.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Details block with no data members, so it serializes as an empty element; only the
''' change-notification plumbing is present.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPrbETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing in this class raises the event, since it has no setters.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped request contract for the search; the payload element sits directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePPrbEByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPrbEByDocument As findAePPrbEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAePPrbEByDocument As findAePPrbEByDocument)
        MyBase.New
        Me.findAePPrbEByDocument = findAePPrbEByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped response contract for the search, carrying the matching records as one array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePPrbEByDocumentResponse
    
    ''' <summary>
    ''' Read as an array element whose children are named aePPrbE. IsNullable:=false means entries
    ''' are not expected as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePPrbE", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePPrbEList() As AePPrbEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor; WCF fills the field through deserialization, not through this
    ''' constructor.
    ''' </summary>
    Public Sub New(ByVal aePPrbEList() As AePPrbEType)
        MyBase.New
        Me.aePPrbEList = aePPrbEList
    End Sub
End Class

''' <summary>
''' WCF proxy for the search operation, with constructors and wrappers shaped like those of the
''' update client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePPrbEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of findAePPrbEByDocumentPortType)
    Implements findAePPrbEByDocumentPortType
    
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
    
    ''' <summary>
    ''' Configuration-free construction, as in the update client.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface member reached only through a cast to findAePPrbEByDocumentPortType.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAePPrbEByDocumentPortType_findAePPrbEByDocument(ByVal request As findAePPrbEByDocumentRequest) As findAePPrbEByDocumentResponse Implements findAePPrbEByDocumentPortType.findAePPrbEByDocument
        Return MyBase.Channel.findAePPrbEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Sends the example record and sort list, and returns the matching records.
    ''' </summary>
    Public Function findAePPrbEByDocument(ByVal findAePPrbEByDocument1 As findAePPrbEByDocument) As AePPrbEType()
        Dim inValue As findAePPrbEByDocumentRequest = New findAePPrbEByDocumentRequest()
        inValue.findAePPrbEByDocument = findAePPrbEByDocument1
        ' Blocks until the reply arrives or a WCF exception is thrown.
        Dim retVal As findAePPrbEByDocumentResponse = CType(Me,findAePPrbEByDocumentPortType).findAePPrbEByDocument(inValue)
        ' Returns the array as deserialized. Callers should check for Nothing before counting or
        ' looping over results.
        Return retVal.aePPrbEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAePPrbEByDocumentPortType_findAePPrbEByDocumentAsync(ByVal request As findAePPrbEByDocumentRequest) As System.Threading.Tasks.Task(Of findAePPrbEByDocumentResponse) Implements findAePPrbEByDocumentPortType.findAePPrbEByDocumentAsync
        Return MyBase.Channel.findAePPrbEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full response task; callers read aePPrbEList from its result themselves.
    ''' </summary>
    Public Function findAePPrbEByDocumentAsync(ByVal findAePPrbEByDocument As findAePPrbEByDocument) As System.Threading.Tasks.Task(Of findAePPrbEByDocumentResponse)
        Dim inValue As findAePPrbEByDocumentRequest = New findAePPrbEByDocumentRequest()
        inValue.findAePPrbEByDocument = findAePPrbEByDocument
        ' Forwards to the explicit async member through the interface cast, as the synchronous
        ' wrapper does.
        Return CType(Me,findAePPrbEByDocumentPortType).findAePPrbEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Root payload of the template call. Its only data is the facade attribute, so the request asks
''' for a template with no record-specific input.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAePlanProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to WORKMGT in the constructor; sent only when facadeSpecified is True, so by
    ''' default the request element goes out with no attributes.
    ''' </summary>
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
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
    ''' Same XmlSerializer Specified convention as the other payloads.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped request contract holding the template payload as the sole body element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePlanProERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePlanProE As templateAePlanProE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAePlanProE As templateAePlanProE)
        MyBase.New
        Me.templateAePlanProE = templateAePlanProE
    End Sub
End Class

''' <summary>
''' Unwrapped response contract carrying one AePlanProEType record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAePlanProEResponse
    
    ''' <summary>
    ''' The template record; the client's synchronous method returns just this member.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePlanProE As AePlanProEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePlanProE As AePlanProEType)
        MyBase.New
        Me.aePlanProE = aePlanProE
    End Sub
End Class

''' <summary>
''' WCF proxy for the template operation, following the same pattern as the other two clients.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePlanProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of templateAePlanProEPortType)
    Implements templateAePlanProEPortType
    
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
    
    ''' <summary>
    ''' Configuration-free construction from an explicit binding and address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation that only forwards to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_templateAePlanProEPortType_templateAePlanProE(ByVal request As templateAePlanProERequest) As templateAePlanProEResponse Implements templateAePlanProEPortType.templateAePlanProE
        Return MyBase.Channel.templateAePlanProE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, calls the channel synchronously, and returns only the template record
    ''' from the reply.
    ''' </summary>
    Public Function templateAePlanProE(ByVal templateAePlanProE1 As templateAePlanProE) As AePlanProEType
        Dim inValue As templateAePlanProERequest = New templateAePlanProERequest()
        inValue.templateAePlanProE = templateAePlanProE1
        ' Blocks on the service call; faults propagate to the caller as WCF exceptions.
        Dim retVal As templateAePlanProEResponse = CType(Me,templateAePlanProEPortType).templateAePlanProE(inValue)
        Return retVal.aePlanProE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_templateAePlanProEPortType_templateAePlanProEAsync(ByVal request As templateAePlanProERequest) As System.Threading.Tasks.Task(Of templateAePlanProEResponse) Implements templateAePlanProEPortType.templateAePlanProEAsync
        Return MyBase.Channel.templateAePlanProEAsync(request)
    End Function
    
    ''' <summary>
    ''' Async form, returning the full response task rather than the unwrapped record.
    ''' </summary>
    Public Function templateAePlanProEAsync(ByVal templateAePlanProE As templateAePlanProE) As System.Threading.Tasks.Task(Of templateAePlanProEResponse)
        Dim inValue As templateAePlanProERequest = New templateAePlanProERequest()
        inValue.templateAePlanProE = templateAePlanProE
        ' Returns the task unawaited; the caller reads aePlanProE from its result after awaiting.
        Return CType(Me,templateAePlanProEPortType).templateAePlanProEAsync(inValue)
    End Function
End Class
