' Defines the XML data shapes and a WCF client for a "find AeSFndC by document" service call, plus
' the data classes of an AePPstC record with its nested AePPstD and AePPstEmail lists. A caller
' fills a findAeSFndCByDocument query object (the record, an optional sort list and a facade
' attribute) and passes it to findAeSFndCByDocumentPortTypeClient. The client wraps the query in
' an unwrapped request message, sends it over the ClientBase channel, and gives back the
' AeSFndCType array from the response. Every data class implements INotifyPropertyChanged, and
' each setter stores its value before raising PropertyChanged. Element Order values fix the
' element sequence in the XML, and facadeSpecified decides whether the facade attribute is written
' at all.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' Query object for the AeSFndC lookup. AnonymousType:=true maps it to an element's inline schema
''' type rather than a named one, and Serializable also allows binary serialization of an instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSFndCByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record sent as the first child element (Order 0). While it is Nothing the serializer writes
    ''' no element for it.
    ''' </summary>
    Private aeSFndCField As AeSFndCType
    
    ''' <summary>
    ''' Sort entries. They are written inside a "list" wrapper element, one "sortOrder" child per
    ''' item, and no wrapper is written while the array is Nothing.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backs facadeSpecified and starts False. The facade attribute therefore stays out of the XML
    ''' until a caller sets it to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default facade is FINANCE, but because facadeFieldSpecified stays False, this
        ' default is not sent unless facadeSpecified is also set to True.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
    ''' <summary>
    ''' Once one member of a class uses Order, XmlSerializer requires Order on every element member
    ''' of that class, so aeSFndC (0) and list (1) must keep their numbers consistent.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFndC() As AeSFndCType
        Get
            Return Me.aeSFndCField
        End Get
        Set
            Me.aeSFndCField = value
            ' The event is raised after the store, so handlers read the new value. It is raised
            ' even when the same value is assigned again.
            Me.RaisePropertyChanged("aeSFndC")
        End Set
    End Property
    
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
    ''' Serialized as an XML attribute of the query element rather than a child element, which is
    ''' why it carries no Order.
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
    ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer pairs a
    ''' "&lt;name&gt;Specified" Boolean with its member: it writes facade only when the flag is
    ''' True, and sets the flag to True when the attribute is read.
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
    ''' Shared by every setter. VB's RaiseEvent does nothing when no handler is attached, so no null
    ''' check is needed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for the operation. IsWrapped:=false puts the body member directly into the SOAP
''' body, with no extra wrapper element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFndCByDocumentRequest
    
    ''' <summary>
    ''' The only body part. It is written under the service namespace as the first and only body
    ''' element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSFndCByDocument As findAeSFndCByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used by the client's convenience methods to carry the caller's query object unchanged.
    ''' </summary>
    Public Sub New(ByVal findAeSFndCByDocument As findAeSFndCByDocument)
        MyBase.New
        Me.findAeSFndCByDocument = findAeSFndCByDocument
    End Sub
End Class

''' <summary>
''' Response message, also unwrapped, so the array element sits directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFndCByDocumentResponse
    
    ''' <summary>
    ''' Returned records. Each item is read from an "aeSFndC" element inside the array element. If
    ''' that element is absent, the deserializer leaves the field as Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSFndC", IsNullable:=false)>  _
    Public aeSFndCList() As AeSFndCType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeSFndCList() As AeSFndCType)
        MyBase.New
        Me.aeSFndCList = aeSFndCList
    End Sub
End Class

''' <summary>
''' Client proxy. ClientBase creates and owns the channel, and the constructor overloads only choose
''' how the endpoint and binding are found.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSFndCByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of findAeSFndCByDocumentPortType)
    Implements findAeSFndCByDocumentPortType
    
    ''' <summary>
    ''' Takes the endpoint for this contract from the application configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named configuration entry but replaces its address with remoteAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the endpoint entirely in code from the given binding and address, without reading
    ''' configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the interface method under a different public name and is hidden from normal
    ''' IntelliSense. It forwards the full request message to the channel, which serializes it and
    ''' performs the call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSFndCByDocumentPortType_findAeSFndCByDocument(ByVal request As findAeSFndCByDocumentRequest) As findAeSFndCByDocumentResponse Implements findAeSFndCByDocumentPortType.findAeSFndCByDocument
        Return MyBase.Channel.findAeSFndCByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience call. It wraps the query in a request, sends it synchronously, and returns only
    ''' the response's record array. The array is returned as is, without a Nothing check, and any
    ''' channel or fault exception propagates to the caller.
    ''' </summary>
    Public Function findAeSFndCByDocument(ByVal findAeSFndCByDocument1 As findAeSFndCByDocument) As AeSFndCType()
        Dim inValue As findAeSFndCByDocumentRequest = New findAeSFndCByDocumentRequest()
        inValue.findAeSFndCByDocument = findAeSFndCByDocument1
        ' The cast to the interface is needed because the implementing method has a different name
        ' on this class; calling through the interface reaches the message-level method above.
        Dim retVal As findAeSFndCByDocumentResponse = CType(Me,findAeSFndCByDocumentPortType).findAeSFndCByDocument(inValue)
        Return retVal.aeSFndCList
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the message-level call. The returned Task completes when the
    ''' channel receives the response.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeSFndCByDocumentPortType_findAeSFndCByDocumentAsync(ByVal request As findAeSFndCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse) Implements findAeSFndCByDocumentPortType.findAeSFndCByDocumentAsync
        Return MyBase.Channel.findAeSFndCByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous version, this returns a Task of the whole response message, so the
    ''' caller reads aeSFndCList from the completed result. The request is built before the Task is
    ''' created.
    ''' </summary>
    Public Function findAeSFndCByDocumentAsync(ByVal findAeSFndCByDocument As findAeSFndCByDocument) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse)
        Dim inValue As findAeSFndCByDocumentRequest = New findAeSFndCByDocumentRequest()
        inValue.findAeSFndCByDocument = findAeSFndCByDocument
        Return CType(Me,findAeSFndCByDocumentPortType).findAeSFndCByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Query object for an AePPstC lookup, with the same layout as findAeSFndCByDocument: record at
''' Order 0, sort list at Order 1, and an optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePPstCByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record written as the first child element. It is omitted while Nothing.
    ''' </summary>
    Private aePPstCField As AePPstCType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so the STATUS default below is not written until facadeSpecified is set to
    ''' True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The default facade here is STATUS, where the AeSFndC query defaults to FINANCE. In both
        ' cases the value only reaches the XML when its Specified flag is True.
        Me.facadeField = FacadeType.STATUS
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePPstC() As AePPstCType
        Get
            Return Me.aePPstCField
        End Get
        Set
            Me.aePPstCField = value
            Me.RaisePropertyChanged("aePPstC")
        End Set
    End Property
    
    ''' <summary>
    ''' Same sort-list shape as in the AeSFndC query: a "list" wrapper holding "sortOrder" items.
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
''' AePPstC record with a named schema type (no AnonymousType). It holds scalar values in
''' attributes, written first, and child lists in details, written second.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record's flat values. It is written as an "attributes" element at Order 0 and
    ''' omitted while Nothing.
    ''' </summary>
    Private attributesField As AePPstCTypeAttributes
    
    ''' <summary>
    ''' Holds the record's child collections. It is written as a "details" element at Order 1 and
    ''' omitted while Nothing.
    ''' </summary>
    Private detailsField As AePPstCTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPstCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPstCTypeDetails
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
''' Scalar values of an AePPstC record. Each of its 25 properties holds an AttributeType instead of
''' a primitive. None of them declares an Order, which is allowed because no member of this class
''' uses Order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field starts as Nothing, and a field left Nothing produces no element in the XML, so a
    ''' caller can send only the values it sets.
    ''' </summary>
    Private statusCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private actCodeField As AttributeType
    
    Private minCodeField As AttributeType
    
    Private maxCodeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private noDaysField As AttributeType
    
    Private completeYnField As AttributeType
    
    Private apReadyYnField As AttributeType
    
    Private escalateTextField As AttributeType
    
    Private parentMessageField As AttributeType
    
    Private pageField As AttributeType
    
    Private faxField As AttributeType
    
    Private emailField As AttributeType
    
    Private lockPhsEstYnField As AttributeType
    
    Private editBudgetYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private seqField As AttributeType
    
    Private activeField As AttributeType
    
    Private workQueueField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private jumpstartDownloadField As AttributeType
    
    Private assetOfflineYnField As AttributeType
    
    Private editFundSourceYnField As AttributeType
    
    ''' <summary>
    ''' With no XmlElement attribute, the element name is taken from the property name, so renaming
    ''' a property changes the XML element name.
    ''' </summary>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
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
    
    Public Property actCode() As AttributeType
        Get
            Return Me.actCodeField
        End Get
        Set
            Me.actCodeField = value
            Me.RaisePropertyChanged("actCode")
        End Set
    End Property
    
    Public Property minCode() As AttributeType
        Get
            Return Me.minCodeField
        End Get
        Set
            Me.minCodeField = value
            Me.RaisePropertyChanged("minCode")
        End Set
    End Property
    
    Public Property maxCode() As AttributeType
        Get
            Return Me.maxCodeField
        End Get
        Set
            Me.maxCodeField = value
            Me.RaisePropertyChanged("maxCode")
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
    
    Public Property noDays() As AttributeType
        Get
            Return Me.noDaysField
        End Get
        Set
            Me.noDaysField = value
            Me.RaisePropertyChanged("noDays")
        End Set
    End Property
    
    Public Property completeYn() As AttributeType
        Get
            Return Me.completeYnField
        End Get
        Set
            Me.completeYnField = value
            Me.RaisePropertyChanged("completeYn")
        End Set
    End Property
    
    Public Property apReadyYn() As AttributeType
        Get
            Return Me.apReadyYnField
        End Get
        Set
            Me.apReadyYnField = value
            Me.RaisePropertyChanged("apReadyYn")
        End Set
    End Property
    
    Public Property escalateText() As AttributeType
        Get
            Return Me.escalateTextField
        End Get
        Set
            Me.escalateTextField = value
            Me.RaisePropertyChanged("escalateText")
        End Set
    End Property
    
    Public Property parentMessage() As AttributeType
        Get
            Return Me.parentMessageField
        End Get
        Set
            Me.parentMessageField = value
            Me.RaisePropertyChanged("parentMessage")
        End Set
    End Property
    
    Public Property page() As AttributeType
        Get
            Return Me.pageField
        End Get
        Set
            Me.pageField = value
            Me.RaisePropertyChanged("page")
        End Set
    End Property
    
    Public Property fax() As AttributeType
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
            Me.RaisePropertyChanged("fax")
        End Set
    End Property
    
    Public Property email() As AttributeType
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            Me.RaisePropertyChanged("email")
        End Set
    End Property
    
    Public Property lockPhsEstYn() As AttributeType
        Get
            Return Me.lockPhsEstYnField
        End Get
        Set
            Me.lockPhsEstYnField = value
            Me.RaisePropertyChanged("lockPhsEstYn")
        End Set
    End Property
    
    Public Property editBudgetYn() As AttributeType
        Get
            Return Me.editBudgetYnField
        End Get
        Set
            Me.editBudgetYnField = value
            Me.RaisePropertyChanged("editBudgetYn")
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
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    ''' <summary>
    ''' Its element name "seq" is taken directly from the property name, as with the other
    ''' properties of this class.
    ''' </summary>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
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
    
    Public Property workQueue() As AttributeType
        Get
            Return Me.workQueueField
        End Get
        Set
            Me.workQueueField = value
            Me.RaisePropertyChanged("workQueue")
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
    
    Public Property jumpstartDownload() As AttributeType
        Get
            Return Me.jumpstartDownloadField
        End Get
        Set
            Me.jumpstartDownloadField = value
            Me.RaisePropertyChanged("jumpstartDownload")
        End Set
    End Property
    
    Public Property assetOfflineYn() As AttributeType
        Get
            Return Me.assetOfflineYnField
        End Get
        Set
            Me.assetOfflineYnField = value
            Me.RaisePropertyChanged("assetOfflineYn")
        End Set
    End Property
    
    Public Property editFundSourceYn() As AttributeType
        Get
            Return Me.editFundSourceYnField
        End Get
        Set
            Me.editFundSourceYnField = value
            Me.RaisePropertyChanged("editFundSourceYn")
        End Set
    End Property
    
    ''' <summary>
    ''' The setters of this class each raise PropertyChanged with their own property name, so a
    ''' handler can tell which value changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Child collections of an AePPstC record: a list of AePPstD entries and a list of AePPstEmail
''' entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as an "aePPstDList" wrapper element with one "aePPstD" child per entry. No wrapper
    ''' is written while the array is Nothing.
    ''' </summary>
    Private aePPstDListField() As AePPstDType
    
    ''' <summary>
    ''' Written as an "aePPstEmailList" wrapper element with one "aePPstEmail" child per entry. No
    ''' wrapper is written while the array is Nothing.
    ''' </summary>
    Private aePPstEmailListField() As AePPstEmailType
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aePPstD", IsNullable:=false)>  _
    Public Property aePPstDList() As AePPstDType()
        Get
            ' Returns the array itself, so changes made to its elements do not raise
            ' PropertyChanged. Only assigning a new array through the setter does.
            Return Me.aePPstDListField
        End Get
        Set
            Me.aePPstDListField = value
            Me.RaisePropertyChanged("aePPstDList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aePPstEmail", IsNullable:=false)>  _
    Public Property aePPstEmailList() As AePPstEmailType()
        Get
            Return Me.aePPstEmailListField
        End Get
        Set
            Me.aePPstEmailListField = value
            Me.RaisePropertyChanged("aePPstEmailList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Child record of AePPstCTypeDetails. It repeats the attributes-then-details layout, written with
''' Order 0 and 1.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePPstDTypeAttributes
    
    Private detailsField As AePPstDTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPstDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPstDTypeDetails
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
''' Scalar values of one AePPstD entry. It has six AttributeType properties, each omitted from the
''' XML while Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Shares the orderType, statusCode, category, editDate and editClerk names with the parent
    ''' record's attributes, but it is a separate value owned by this entry.
    ''' </summary>
    Private orderTypeField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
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
''' Has no data members, so an instance is written as an empty "details" element. Its
''' RaisePropertyChanged is never called inside the class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Email child record of AePPstCTypeDetails. It follows the same attributes (Order 0) and details
''' (Order 1) layout as the other record types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstEmailType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePPstEmailTypeAttributes
    
    Private detailsField As AePPstEmailTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPstEmailTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPstEmailTypeDetails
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
