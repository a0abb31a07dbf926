' Defines the XML data classes, message wrappers and typed clients for a SOAP web service, and
' keeps data and calls separate. Each data class stores its values in private fields and raises
' PropertyChanged with the property's name on every set, so bound views or listeners learn of
' edits. Request classes wrap the single argument object and response classes wrap the single
' result; both are marked unwrapped, so that object is the message body itself. Each client's
' convenience method builds the request, calls through its interface implementation to the channel
' and, in the synchronous form, unwraps the response. The asynchronous form returns the task of
' the whole response instead.
Option Strict On
Option Explicit On



''' <summary>
''' Every member of this class is an AttributeType, so each value travels as a nested element rather
''' than a bare string. AnonymousType means this class has no named schema type of its own and
''' appears only inline inside the element that holds it. None of its properties carries an Order,
''' so the serializer keeps the order in which they are declared. Reordering the properties
''' therefore changes the element order on the wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompCostTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This key pair is shared with AeCpPrjCompBudFyTypeAttributes below. A field left as Nothing
    ''' is omitted from the XML, because no IsNullable is requested.
    ''' </summary>
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    ''' <summary>
    ''' The enc, exp and committed groups each hold four parallel values (labor, material,
    ''' equipment, contract). Setting one of them never updates the others, so any totals must be
    ''' kept consistent by the caller.
    ''' </summary>
    Private encLaborField As AttributeType
    
    Private encMaterialField As AttributeType
    
    Private encEquipmentField As AttributeType
    
    Private encContractField As AttributeType
    
    Private expLaborField As AttributeType
    
    Private expMaterialField As AttributeType
    
    Private expEquipmentField As AttributeType
    
    Private expContractField As AttributeType
    
    Private committedLaborField As AttributeType
    
    Private committedMaterialField As AttributeType
    
    Private committedEquipmentField As AttributeType
    
    Private committedContractField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are plain AttributeType holders like the rest, and nothing here fills
    ''' them in automatically.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads
            ' capitalProject inside PropertyChanged already sees the new value.
            Me.capitalProjectField = value
            ' No equality check is made, so assigning the same value again still raises
            ' PropertyChanged. Listeners must tolerate repeated notifications.
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    '''<remarks/>
    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            ' The string passed must match the property name exactly. Listeners compare names as
            ' text, and the compiler does not check them, so a rename must update both places.
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encLabor() As AttributeType
        Get
            Return Me.encLaborField
        End Get
        Set
            Me.encLaborField = value
            Me.RaisePropertyChanged("encLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encMaterial() As AttributeType
        Get
            Return Me.encMaterialField
        End Get
        Set
            Me.encMaterialField = value
            Me.RaisePropertyChanged("encMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encEquipment() As AttributeType
        Get
            Return Me.encEquipmentField
        End Get
        Set
            Me.encEquipmentField = value
            Me.RaisePropertyChanged("encEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encContract() As AttributeType
        Get
            Return Me.encContractField
        End Get
        Set
            Me.encContractField = value
            Me.RaisePropertyChanged("encContract")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expLabor() As AttributeType
        Get
            Return Me.expLaborField
        End Get
        Set
            Me.expLaborField = value
            Me.RaisePropertyChanged("expLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expMaterial() As AttributeType
        Get
            Return Me.expMaterialField
        End Get
        Set
            Me.expMaterialField = value
            Me.RaisePropertyChanged("expMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expEquipment() As AttributeType
        Get
            Return Me.expEquipmentField
        End Get
        Set
            Me.expEquipmentField = value
            Me.RaisePropertyChanged("expEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expContract() As AttributeType
        Get
            Return Me.expContractField
        End Get
        Set
            Me.expContractField = value
            Me.RaisePropertyChanged("expContract")
        End Set
    End Property
    
    '''<remarks/>
    Public Property committedLabor() As AttributeType
        Get
            Return Me.committedLaborField
        End Get
        Set
            Me.committedLaborField = value
            Me.RaisePropertyChanged("committedLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property committedMaterial() As AttributeType
        Get
            Return Me.committedMaterialField
        End Get
        Set
            Me.committedMaterialField = value
            Me.RaisePropertyChanged("committedMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property committedEquipment() As AttributeType
        Get
            Return Me.committedEquipmentField
        End Get
        Set
            Me.committedEquipmentField = value
            Me.RaisePropertyChanged("committedEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property committedContract() As AttributeType
        Get
            Return Me.committedContractField
        End Get
        Set
            Me.committedContractField = value
            Me.RaisePropertyChanged("committedContract")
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
    ''' Nothing is attached to this event until some code subscribes. VB's RaiseEvent skips the call
    ''' when there are no handlers, so setters work on an object that nobody observes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This method is shared by every setter in the class and is Protected so that derived classes
    ''' can raise notifications with their own property names. The sender passed to handlers is
    ''' always this instance.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is allocated on each call, even when no handler is
        ' attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjCompCostTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class declares no data members, so it serializes as an empty element. Nothing in the
    ''' class calls RaisePropertyChanged; the event exists only to satisfy INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpPrjCompBudFyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Once one member carries an XmlElement Order, the serializer requires every serialized member
    ''' to carry one. Here attributes is written and expected first (Order 0) and details second
    ''' (Order 1).
    ''' </summary>
    Private attributesField As AeCpPrjCompBudFyTypeAttributes
    
    ''' <summary>
    ''' This field's type has no properties, so its element carries no content.
    ''' </summary>
    Private detailsField As AeCpPrjCompBudFyTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPrjCompBudFyTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing the attributes object raises a notification for attributes only. Changes
            ' made later inside the new object raise events on that inner object, not on this one.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPrjCompBudFyTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Setting details to Nothing also raises the event and drops the details element from
            ' the output.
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
Public Class AeCpPrjCompBudFyTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class holds the same capitalProject and componentId key pair as
    ''' AeCpPrjCompCostTypeAttributes, plus fiscalYear and planBudget. It serializes inline inside
    ''' AeCpPrjCompBudFyType.attributes.
    ''' </summary>
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    ''' <summary>
    ''' fiscalYear and planBudget are AttributeType objects, not numbers. Any arithmetic or range
    ''' check must read their content first, and the class itself enforces no range.
    ''' </summary>
    Private fiscalYearField As AttributeType
    
    Private planBudgetField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    '''<remarks/>
    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fiscalYear() As AttributeType
        Get
            Return Me.fiscalYearField
        End Get
        Set
            Me.fiscalYearField = value
            Me.RaisePropertyChanged("fiscalYear")
        End Set
    End Property
    
    '''<remarks/>
    Public Property planBudget() As AttributeType
        Get
            Return Me.planBudgetField
        End Get
        Set
            ' As in the other setters, the field changes before listeners are told, and an
            ' unchanged value still triggers the event.
            Me.planBudgetField = value
            Me.RaisePropertyChanged("planBudget")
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
    ''' This class sees the same event behaviour as the other data classes: with no subscriber,
    ''' RaisePropertyChanged does nothing visible.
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
Public Class AeCpPrjCompBudFyTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeCpPrjCompBudFyTypeDetails is empty like AeCpPrjCompCostTypeDetails, so
    ''' AeCpPrjCompBudFyType.details always serializes without child elements.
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
Public Class findAeCpPrjCompByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCpPrjCompByDocument As findAeCpPrjCompByDocument
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless constructor lets the framework or a caller create an empty request and
        ' assign the public field afterwards. The field stays Nothing until then.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeCpPrjCompByDocument As findAeCpPrjCompByDocument)
        MyBase.New
        ' The argument is stored as given, without a null check or a copy. Later changes to that
        ' object are visible through the request until it is sent.
        Me.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpPrjCompByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjComp", IsNullable:=false)>  _
    Public aeCpPrjCompList() As AeCpPrjCompType
    
    '''<remarks/>
    Public Sub New()
        ' With this constructor the result list stays Nothing until it is filled. The list is also
        ' Nothing when a reply carries no list element, so callers should check before iterating.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeCpPrjCompList() As AeCpPrjCompType)
        ' Each array entry is written as an element named aeCpPrjComp inside the list element,
        ' because of the XmlArrayItem setting on the field.
        MyBase.New
        Me.aeCpPrjCompList = aeCpPrjCompList
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeCpPrjCompByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType
    
    '''<remarks/>
    Public Sub New()
        ' With no arguments, the base class reads the endpoint from application configuration. It
        ' fails at construction if none, or more than one, matching endpoint exists.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' The name selects one endpoint entry from configuration by its name attribute.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' The address string replaces the configured address while the binding and behaviours
        ' still come from the named configuration entry.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' With a binding and an address, no configuration is read at all, so every channel setting
        ' must be on the binding object.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCpPrjCompByDocumentPortType_findAeCpPrjCompByDocument(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest) As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse Implements OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType.findAeCpPrjCompByDocument
        ' This is the real interface member, hidden from IntelliSense by EditorBrowsable. It sends
        ' the request on the base class's Channel, and communication errors or service faults
        ' surface as exceptions here.
        Return MyBase.Channel.findAeCpPrjCompByDocument(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCpPrjCompByDocument(ByVal findAeCpPrjCompByDocument1 As OnlineForms.QUADALIN.findAeCpPrjCompByDocument) As OnlineForms.QUADALIN.AeCpPrjCompType()
        ' The convenience overload hides the message wrapper: the caller passes only the inner
        ' argument, and it is wrapped here.
        Dim inValue As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest = New OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest()
        inValue.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument1
        ' The cast to the interface is needed because the interface method is implemented under a
        ' different public name. This call therefore goes through the member above, which sends
        ' the request on the channel.
        Dim retVal As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType).findAeCpPrjCompByDocument(inValue)
        ' Only the array is returned, so any other content of the response object is discarded.
        ' The result can be Nothing, as noted on the response class.
        Return retVal.aeCpPrjCompList
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCpPrjCompByDocumentPortType_findAeCpPrjCompByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType.findAeCpPrjCompByDocumentAsync
        ' The channel's task is returned directly without awaiting, so the request is already in
        ' progress when this method returns.
        Return MyBase.Channel.findAeCpPrjCompByDocumentAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCpPrjCompByDocumentAsync(ByVal findAeCpPrjCompByDocument As OnlineForms.QUADALIN.findAeCpPrjCompByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCpPrjCompByDocumentResponse)
        ' Unlike the synchronous overload, this one returns the whole response task. The caller
        ' must read aeCpPrjCompList from the result after awaiting.
        Dim inValue As OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest = New OnlineForms.QUADALIN.findAeCpPrjCompByDocumentRequest()
        inValue.findAeCpPrjCompByDocument = findAeCpPrjCompByDocument
        ' The cast routes the call through the async interface member above.
        Return CType(Me,OnlineForms.QUADALIN.findAeCpPrjCompByDocumentPortType).findAeCpPrjCompByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeSAdjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A new instance already holds FINANCE. That default is not sent, however, because
    ''' facadeFieldSpecified starts as False.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.FINANCE
    
    ''' <summary>
    ''' This flag follows the serializer's Specified convention: the facade attribute is written
    ''' only while it is True. Setting facade does not set the flag, so a caller who wants the value
    ''' sent must set facadeSpecified to True as well.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' The getter returns the stored value whether or not it will be serialized, so reading
            ' FINANCE here does not mean it reaches the service.
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            ' This raises a notification for facade only. facadeSpecified keeps its old value and
            ' raises nothing.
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
            ' Turning the flag off keeps the facade value but suppresses the attribute on the next
            ' serialization.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' This class follows the same event pattern as the data classes above.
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
Public Class templateAeSAdjERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeSAdjE As templateAeSAdjE
    
    '''<remarks/>
    Public Sub New()
        ' An empty request leaves templateAeSAdjE as Nothing; the shown code never replaces it
        ' with a default instance.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal templateAeSAdjE As templateAeSAdjE)
        MyBase.New
        ' The template object is referenced, not copied, so later edits to its facade or
        ' facadeSpecified change what this request sends.
        Me.templateAeSAdjE = templateAeSAdjE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeSAdjEResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeSAdjE As AeSAdjEType
    
    '''<remarks/>
    Public Sub New()
        ' aeSAdjE starts as Nothing and is filled from the reply body.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeSAdjE As AeSAdjEType)
        MyBase.New
        ' The result object is stored as given, without a copy or validation.
        Me.aeSAdjE = aeSAdjE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeSAdjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeSAdjEPortType)
    Implements OnlineForms.QUADALIN.templateAeSAdjEPortType
    
    '''<remarks/>
    Public Sub New()
        ' The constructors match those of findAeCpPrjCompByDocumentPortTypeClient. The
        ' parameterless one reads the single configured endpoint for this contract.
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
        ' With a binding and an address, this client needs no configuration entry.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeSAdjEPortType_templateAeSAdjE(ByVal request As OnlineForms.QUADALIN.templateAeSAdjERequest) As OnlineForms.QUADALIN.templateAeSAdjEResponse Implements OnlineForms.QUADALIN.templateAeSAdjEPortType.templateAeSAdjE
        ' The hidden interface member is the only place that talks to the channel. Both
        ' convenience methods reach it through an interface cast.
        Return MyBase.Channel.templateAeSAdjE(request)
    End Function
    
    '''<remarks/>
    Public Function templateAeSAdjE(ByVal templateAeSAdjE1 As OnlineForms.QUADALIN.templateAeSAdjE) As OnlineForms.QUADALIN.AeSAdjEType
        ' The caller's template is wrapped in a new request on every call, and nothing is cached
        ' between calls.
        Dim inValue As OnlineForms.QUADALIN.templateAeSAdjERequest = New OnlineForms.QUADALIN.templateAeSAdjERequest()
        inValue.templateAeSAdjE = templateAeSAdjE1
        ' The call is cast to the interface because the method above implements it under another
        ' name.
        Dim retVal As OnlineForms.QUADALIN.templateAeSAdjEResponse = CType(Me,OnlineForms.QUADALIN.templateAeSAdjEPortType).templateAeSAdjE(inValue)
        ' Only the AeSAdjEType inside the response is returned, and it can be Nothing if the reply
        ' omitted it.
        Return retVal.aeSAdjE
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeSAdjEPortType_templateAeSAdjEAsync(ByVal request As OnlineForms.QUADALIN.templateAeSAdjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeSAdjEResponse) Implements OnlineForms.QUADALIN.templateAeSAdjEPortType.templateAeSAdjEAsync
        ' The channel's task is returned unawaited, like the other async members.
        Return MyBase.Channel.templateAeSAdjEAsync(request)
    End Function
    
    '''<remarks/>
    Public Function templateAeSAdjEAsync(ByVal templateAeSAdjE As OnlineForms.QUADALIN.templateAeSAdjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeSAdjEResponse)
        ' This method returns the whole response task; callers read aeSAdjE after awaiting it.
        Dim inValue As OnlineForms.QUADALIN.templateAeSAdjERequest = New OnlineForms.QUADALIN.templateAeSAdjERequest()
        inValue.templateAeSAdjE = templateAeSAdjE
        Return CType(Me,OnlineForms.QUADALIN.templateAeSAdjEPortType).templateAeSAdjEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeCPrjConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The default here is CONTRACT rather than FINANCE, but it is still omitted from the XML until
    ''' facadeSpecified is set to True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.CONTRACT
    
    ''' <summary>
    ''' This flag starts False, as in templateAeSAdjE, so the attribute is absent by default.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade alone does not make it appear on the wire; facadeSpecified must
            ' also be True.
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
            ' This flag gates only serialization; the stored facade value is unaffected.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The event pattern is the same as in templateAeSAdjE.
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
Public Class templateAeCPrjConERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCPrjConE As templateAeCPrjConE
    
    '''<remarks/>
    Public Sub New()
        ' An empty request leaves templateAeCPrjConE as Nothing until it is assigned.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal templateAeCPrjConE As templateAeCPrjConE)
        MyBase.New
        ' The request keeps a reference to the caller's template object rather than a copy.
        Me.templateAeCPrjConE = templateAeCPrjConE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCPrjConEResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCPrjConE As AeCPrjConEType
    
    '''<remarks/>
    Public Sub New()
        ' aeCPrjConE stays Nothing until a reply fills it.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeCPrjConE As AeCPrjConEType)
        MyBase.New
        ' The result object is stored as passed, with no check.
        Me.aeCPrjConE = aeCPrjConE
    End Sub
End Class
