' Defines the XML-serialized request and response shapes and the client proxies for a set of SOAP
' operations: three finds, a template call and an insert. A caller fills a find or insert object,
' and a client's public overload wraps it in a Request message, sends it over the ServiceModel
' channel and unwraps the Response message into an array or a single object. Every data class
' raises PropertyChanged from each setter so that bound forms can follow edits. Each operation
' object carries its own default facade value, but XmlSerializer writes the facade attribute only
' when the matching facadeSpecified flag is True.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class findAeXSubEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record for the first child element (Order 0). It is serialized before the list
    ''' array because XmlSerializer follows the Order values.
    ''' </summary>
    Private aeXSubEField As AeXSubEType
    
    ''' <summary>
    ''' Holds the sort entries. They are written inside a list element with one sortOrder child per
    ''' entry. When this is Nothing, no list element is written at all.
    ''' </summary>
    Private listField As SortObjectType()
    
    ''' <summary>
    ''' Starts as SYSADMIN through the constructor. It is sent only as the facade XML attribute, and
    ''' only while facadeFieldSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Stays False until the caller sets facadeSpecified. While it is False, XmlSerializer leaves
    ''' the facade attribute out, whatever facadeField holds.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Gives facade a default, but leaves facadeSpecified False. A new instance therefore
    ''' serializes with no facade attribute until a caller opts in.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Setting the field directly raises no PropertyChanged event, so nothing is listening yet
        ' when the object is built.
        Me.facadeField = FacadeType.SYSADMIN
    End Sub
    
    ''' <summary>
    ''' Element order 0 puts this record ahead of the list element inside the operation element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeXSubE() As AeXSubEType
        Get
            Return Me.aeXSubEField
        End Get
        Set
            Me.aeXSubEField = value
            ' Fires after the field is stored, so a handler that reads the property sees the new
            ' value. It fires on every set, even when the value is unchanged.
            Me.RaisePropertyChanged("aeXSubE")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray names the wrapper element list. XmlArrayItem names each child sortOrder, and
    ''' IsNullable False means a null entry gets no xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            ' Fires when the array reference is replaced. Changing an element of the existing
            ' array raises no event.
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute on the operation element, not as a child element. It is written
    ''' only when facadeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not set facadeSpecified. A caller who wants the value sent
            ' must set both properties.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer still reads it, by the
    ''' Specified naming rule, to decide whether facade is written. On deserialization it becomes
    ''' True when the attribute is present.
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
    ''' Data-binding code subscribes here. With no subscribers, RaiseEvent in Visual Basic does
    ''' nothing and does not throw.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Passes Me as the sender, so a shared handler can tell which instance changed. Protected, so
    ''' partial or derived code can report extra properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeXSubEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the first child of the record (Order 0). It is written before details.
    ''' </summary>
    Private attributesField As AeXSubETypeAttributes
    
    ''' <summary>
    ''' Holds the second child (Order 1). Its class has no data members, so it serializes as an
    ''' empty element when set and as nothing when Nothing.
    ''' </summary>
    Private detailsField As AeXSubETypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeXSubETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Fires when the attributes object is replaced. Edits inside it raise that object's
            ' own event, not this one.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeXSubETypeDetails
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeXSubETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field holds an AttributeType. The element names come straight from the property names
    ''' because no XmlElement attribute renames them.
    ''' </summary>
    Private subCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private activeField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' This class gives no Order values, so its child elements are written in declaration order:
    ''' subCode, description, editDate, active, editClerk.
    ''' </summary>
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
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
    
    ''' <summary>
    ''' The date travels inside an AttributeType like the other fields, so any date format is
    ''' decided by that type, not here.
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeXSubETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The event is declared even though the class has no properties to raise it for.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class findAeXSubEByDocumentRequest
    
    ''' <summary>
    ''' IsWrapped False on the message contract makes this object's element the direct child of the
    ''' SOAP body, with no extra wrapper. The namespace set here qualifies that element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeXSubEByDocument As findAeXSubEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets the client overload build the message in one step. Passing Nothing sends a body with no
    ''' operation element.
    ''' </summary>
    Public Sub New(ByVal findAeXSubEByDocument As findAeXSubEByDocument)
        MyBase.New
        Me.findAeXSubEByDocument = findAeXSubEByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class findAeXSubEByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is read and written as an aeXSubE element. IsNullable False means null
    ''' entries get no xsi:nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeXSubE", IsNullable:=false)>  _
    Public aeXSubEList() As AeXSubEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as given; the elements are not copied.
    ''' </summary>
    Public Sub New(ByVal aeXSubEList() As AeXSubEType)
        MyBase.New
        Me.aeXSubEList = aeXSubEList
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class findAeXSubEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeXSubEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeXSubEByDocumentPortType
    
    ''' <summary>
    ''' Reads the endpoint for this contract from the application configuration. ClientBase expects
    ''' one matching endpoint there when no name is given.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the named endpoint element from configuration, taking both its binding and its
    ''' address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the configured binding but sends to this address instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file, because the binding and the address are both supplied in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the contract operation under a long name and hides it from IntelliSense. It hands
    ''' the Request message to the channel, which does the serialization and the network call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeXSubEByDocumentPortType_findAeXSubEByDocument(ByVal request As OnlineForms.QUADALIN.findAeXSubEByDocumentRequest) As OnlineForms.QUADALIN.findAeXSubEByDocumentResponse Implements OnlineForms.QUADALIN.findAeXSubEByDocumentPortType.findAeXSubEByDocument
        ' Reading Channel from ClientBase creates the inner channel if it does not exist yet.
        ' Failures from the call surface here as ServiceModel exceptions.
        Return MyBase.Channel.findAeXSubEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Public entry point for callers. It takes the bare operation object and returns just the
    ''' result array, hiding the message classes.
    ''' </summary>
    Public Overloads Function findAeXSubEByDocument(ByVal findAeXSubEByDocument1 As OnlineForms.QUADALIN.findAeXSubEByDocument) As OnlineForms.QUADALIN.AeXSubEType()
        Dim inValue As OnlineForms.QUADALIN.findAeXSubEByDocumentRequest = New OnlineForms.QUADALIN.findAeXSubEByDocumentRequest
        inValue.findAeXSubEByDocument = findAeXSubEByDocument1
        ' The cast is needed because the interface method is implemented by the differently named
        ' function above, so calling through the interface reaches that function.
        Dim retVal As OnlineForms.QUADALIN.findAeXSubEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeXSubEByDocumentPortType).findAeXSubEByDocument(inValue)
        ' Drops the rest of the response. The result is Nothing when the reply carries no list, so
        ' callers should test for Nothing as well as for zero length.
        Return retVal.aeXSubEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeXSubEByDocumentPortType_findAeXSubEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeXSubEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeXSubEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeXSubEByDocumentPortType.findAeXSubEByDocumentAsync
        ' Returns the channel's task unchanged. Exceptions surface when the task is awaited, not
        ' when this call is made.
        Return MyBase.Channel.findAeXSubEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole Response message. Callers read
    ''' aeXSubEList from the finished task themselves.
    ''' </summary>
    Public Function findAeXSubEByDocumentAsync(ByVal findAeXSubEByDocument As OnlineForms.QUADALIN.findAeXSubEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeXSubEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeXSubEByDocumentRequest = New OnlineForms.QUADALIN.findAeXSubEByDocumentRequest
        inValue.findAeXSubEByDocument = findAeXSubEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeXSubEByDocumentPortType).findAeXSubEByDocumentAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeAAssetEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record written first (Order 0) in the operation element, ahead of the sort list.
    ''' </summary>
    Private aeAAssetEField As AeAAssetEType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default here is ASSETMGT rather than SYSADMIN. As elsewhere, it reaches the XML only
        ' after facadeSpecified is set True.
        Me.facadeField = FacadeType.ASSETMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeAAssetE() As AeAAssetEType
        Get
            Return Me.aeAAssetEField
        End Get
        Set
            Me.aeAAssetEField = value
            Me.RaisePropertyChanged("aeAAssetE")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapping as the other find: a list element that holds one sortOrder element per entry.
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
    ''' Controls whether facade is written, through XmlSerializer's Specified naming rule. XmlIgnore
    ''' keeps the flag itself out of the XML.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class findAeAAssetEByDocumentRequest
    
    ''' <summary>
    ''' Because IsWrapped is False, this object's element sits directly in the SOAP body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeAAssetEByDocument As findAeAAssetEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeAAssetEByDocument As findAeAAssetEByDocument)
        MyBase.New
        Me.findAeAAssetEByDocument = findAeAAssetEByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class findAeAAssetEByDocumentResponse
    
    ''' <summary>
    ''' Entries are read from aeAAssetE child elements. The namespace here must match the service's
    ''' reply, or the array stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetE", IsNullable:=false)>  _
    Public aeAAssetEList() As AeAAssetEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeAAssetEList() As AeAAssetEType)
        MyBase.New
        Me.aeAAssetEList = aeAAssetEList
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class findAeAAssetEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType
    
    ''' <summary>
    ''' With no arguments, the single configured endpoint for this contract is used.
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
    
    ''' <summary>
    ''' Builds the client entirely in code, from an explicit binding and address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeAAssetEByDocumentPortType_findAeAAssetEByDocument(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest) As OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse Implements OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType.findAeAAssetEByDocument
        ' Forwards the message unchanged to the ServiceModel channel, which performs the SOAP
        ' call.
        Return MyBase.Channel.findAeAAssetEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the argument in a Request, calls through the interface, and returns only
    ''' aeAAssetEList.
    ''' </summary>
    Public Overloads Function findAeAAssetEByDocument(ByVal findAeAAssetEByDocument1 As OnlineForms.QUADALIN.findAeAAssetEByDocument) As OnlineForms.QUADALIN.AeAAssetEType()
        Dim inValue As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest = New OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest
        inValue.findAeAAssetEByDocument = findAeAAssetEByDocument1
        ' Goes through the interface cast so that the call reaches the explicit implementation
        ' above, and from there the channel.
        Dim retVal As OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType).findAeAAssetEByDocument(inValue)
        Return retVal.aeAAssetEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeAAssetEByDocumentPortType_findAeAAssetEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType.findAeAAssetEByDocumentAsync
        Return MyBase.Channel.findAeAAssetEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the whole Response task, so callers unwrap aeAAssetEList after awaiting it.
    ''' </summary>
    Public Function findAeAAssetEByDocumentAsync(ByVal findAeAAssetEByDocument As OnlineForms.QUADALIN.findAeAAssetEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeAAssetEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest = New OnlineForms.QUADALIN.findAeAAssetEByDocumentRequest
        inValue.findAeAAssetEByDocument = findAeAAssetEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeAAssetEByDocumentPortType).findAeAAssetEByDocumentAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class templateAeCApiEResponse
    
    ''' <summary>
    ''' This reply carries a single object rather than an array, and it is the direct body child
    ''' because IsWrapped is False.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCApiE As AeCApiEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCApiE As AeCApiEType)
        MyBase.New
        Me.aeCApiE = aeCApiE
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class templateAeCApiEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeCApiEPortType)
    Implements OnlineForms.QUADALIN.templateAeCApiEPortType
    
    ''' <summary>
    ''' Reads the endpoint for the template contract from configuration.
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
    Function QUADALIN_templateAeCApiEPortType_templateAeCApiE(ByVal request As OnlineForms.QUADALIN.templateAeCApiERequest) As OnlineForms.QUADALIN.templateAeCApiEResponse Implements OnlineForms.QUADALIN.templateAeCApiEPortType.templateAeCApiE
        ' Passes the Request message to the channel and returns its reply message as is.
        Return MyBase.Channel.templateAeCApiE(request)
    End Function
    
    ''' <summary>
    ''' Returns the single AeCApiEType from the reply. This is Nothing when the reply body holds no
    ''' aeCApiE element.
    ''' </summary>
    Public Overloads Function templateAeCApiE(ByVal templateAeCApiE1 As OnlineForms.QUADALIN.templateAeCApiE) As OnlineForms.QUADALIN.AeCApiEType
        Dim inValue As OnlineForms.QUADALIN.templateAeCApiERequest = New OnlineForms.QUADALIN.templateAeCApiERequest
        inValue.templateAeCApiE = templateAeCApiE1
        ' Calling through the interface routes the call to the explicit implementation, which uses
        ' the channel.
        Dim retVal As OnlineForms.QUADALIN.templateAeCApiEResponse = CType(Me,OnlineForms.QUADALIN.templateAeCApiEPortType).templateAeCApiE(inValue)
        Return retVal.aeCApiE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_templateAeCApiEPortType_templateAeCApiEAsync(ByVal request As OnlineForms.QUADALIN.templateAeCApiERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiEResponse) Implements OnlineForms.QUADALIN.templateAeCApiEPortType.templateAeCApiEAsync
        Return MyBase.Channel.templateAeCApiEAsync(request)
    End Function
    
    ''' <summary>
    ''' Gives the full Response task rather than the unwrapped object, unlike the synchronous
    ''' overload.
    ''' </summary>
    Public Function templateAeCApiEAsync(ByVal templateAeCApiE As OnlineForms.QUADALIN.templateAeCApiE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiEResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAeCApiERequest = New OnlineForms.QUADALIN.templateAeCApiERequest
        inValue.templateAeCApiE = templateAeCApiE
        Return CType(Me,OnlineForms.QUADALIN.templateAeCApiEPortType).templateAeCApiEAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class insertAePWkaE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record to insert. It is the only child element, and this operation has no sort
    ''' list.
    ''' </summary>
    Private aePWkaEField As AePWkaEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default here is WORKMGT. As with the find operations, the facade attribute is
        ' written only after facadeSpecified is set True.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaE() As AePWkaEType
        Get
            Return Me.aePWkaEField
        End Get
        Set
            Me.aePWkaEField = value
            Me.RaisePropertyChanged("aePWkaE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the insert element, and only while facadeSpecified is True.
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
    ''' XmlSerializer reads this flag by the Specified naming rule to decide whether facade is sent.
    ''' It is never written as XML itself.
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class insertAePWkaERequest
    
    ''' <summary>
    ''' Because IsWrapped is False, the insert element is placed directly in the SOAP body under
    ''' this namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePWkaE As insertAePWkaE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given object as the message body. Passing Nothing yields a body with no insert
    ''' element.
    ''' </summary>
    Public Sub New(ByVal insertAePWkaE As insertAePWkaE)
        MyBase.New
        Me.insertAePWkaE = insertAePWkaE
    End Sub
End Class
