' Defines the XML message shapes and WCF clients for two operations on a SOAP service: finding
' zone code records by a query object, and inserting a record. The data classes map to XML through
' XmlSerializer attributes, and each property setter raises INotifyPropertyChanged. A caller
' builds the operation's argument object and passes it to the client's public method. That method
' wraps the argument in an unwrapped message-contract request, sends it over the ClientBase
' channel and unwraps the reply. The two argument classes that carry a facade preset it in their
' constructor, but the value only reaches the XML once the matching Specified flag is set.
Imports System.ServiceModel
Imports System.Xml.Serialization



''' <summary>
''' Holds eleven AttributeType values describing one zone code record. AnonymousType means
''' XmlSerializer treats this class as an inline type nested under its parent element rather than as
''' a named schema type, so it is only meaningful inside that parent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodePTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private zoneTypeField As AttributeType
    
    Private zoneCodeField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private workCodeField As AttributeType
    
    Private shopField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private altShopPersonField As AttributeType
    
    Private assignFlagField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property zoneType() As AttributeType
        Get
            Return Me.zoneTypeField
        End Get
        Set
            ' Stores the value before raising the event, so a PropertyChanged handler that reads
            ' zoneType back sees the new value. Like every setter in this document, it raises the
            ' event on each assignment, even when the new value equals the old one.
            Me.zoneTypeField = value
            Me.RaisePropertyChanged("zoneType")
        End Set
    End Property
    
    Public Property zoneCode() As AttributeType
        Get
            Return Me.zoneCodeField
        End Get
        Set
            Me.zoneCodeField = value
            Me.RaisePropertyChanged("zoneCode")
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
    
    Public Property workCode() As AttributeType
        Get
            Return Me.workCodeField
        End Get
        Set
            Me.workCodeField = value
            Me.RaisePropertyChanged("workCode")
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
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property altShopPerson() As AttributeType
        Get
            Return Me.altShopPersonField
        End Get
        Set
            Me.altShopPersonField = value
            Me.RaisePropertyChanged("altShopPerson")
        End Set
    End Property
    
    Public Property assignFlag() As AttributeType
        Get
            Return Me.assignFlagField
        End Get
        Set
            Me.assignFlagField = value
            Me.RaisePropertyChanged("assignFlag")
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
    ''' Listeners such as data bindings subscribe here; the event carries only the property name,
    ''' never the old or new value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter funnels through this helper with its own property name as a string, so renaming
    ''' a property without also changing that literal leaves listeners hearing a stale name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so objects filled by XmlSerializer
        ' without listeners simply store their values.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, so XmlSerializer writes it as an empty element. When reading, it skips any
''' child content it finds, raising only its unknown-node events. The class keeps only the
''' change-notification plumbing shared by the other types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodePTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named XML type that pairs an attributes block with a details block for one zone code entry.
''' Either part may be Nothing, in which case its element is left out of the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeBZoneCodeCTypeAttributes
    
    Private detailsField As AeBZoneCodeCTypeDetails
    
    ''' <summary>
    ''' attributes is element 0 and details is element 1. XmlSerializer writes them in that sequence
    ''' and expects it when reading. Once any member of a class has an Order, every serialized
    ''' element member of that class needs one, so a new property added here must also get an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBZoneCodeCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBZoneCodeCTypeDetails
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
''' Holds nine AttributeType values for a zone code's contact entry. It shares the zoneType,
''' zoneCode, editDate and editClerk names with the other attributes class but is a separate
''' anonymous type, so instances of one cannot be assigned to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private zoneTypeField As AttributeType
    
    Private zoneCodeField As AttributeType
    
    Private contactIdField As AttributeType
    
    Private contactTypeField As AttributeType
    
    Private activeField As AttributeType
    
    Private primaryYnField As AttributeType
    
    Private defaultYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property zoneType() As AttributeType
        Get
            Return Me.zoneTypeField
        End Get
        Set
            Me.zoneTypeField = value
            Me.RaisePropertyChanged("zoneType")
        End Set
    End Property
    
    Public Property zoneCode() As AttributeType
        Get
            Return Me.zoneCodeField
        End Get
        Set
            Me.zoneCodeField = value
            Me.RaisePropertyChanged("zoneCode")
        End Set
    End Property
    
    Public Property contactId() As AttributeType
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
            Me.RaisePropertyChanged("contactId")
        End Set
    End Property
    
    Public Property contactType() As AttributeType
        Get
            Return Me.contactTypeField
        End Get
        Set
            Me.contactTypeField = value
            Me.RaisePropertyChanged("contactType")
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
    
    Public Property primaryYn() As AttributeType
        Get
            Return Me.primaryYnField
        End Get
        Set
            Me.primaryYnField = value
            Me.RaisePropertyChanged("primaryYn")
        End Set
    End Property
    
    Public Property defaultYn() As AttributeType
        Get
            Return Me.defaultYnField
        End Get
        Set
            Me.defaultYnField = value
            Me.RaisePropertyChanged("defaultYn")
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
''' Empty like the other details class: it serializes as an empty element and drops any child
''' content on read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The argument object for the insert operation. It carries the AeCApiEType payload as a child
''' element and facade as an XML attribute on its own element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCApiE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCApiEField As AeCApiEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backs facadeSpecified and starts False, because the constructor does not touch it.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to PURCHASING but leaves facadeSpecified False, so a freshly built object
    ''' sends no facade attribute at all. A caller who wants PURCHASING, or any other value, to
    ''' appear in the XML must also set facadeSpecified to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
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
    ''' Serialized as an attribute of the insertAeCApiE element, not as a child element, so it takes
    ''' no part in the Order sequence.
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
    ''' XmlSerializer recognises the name-plus-Specified pattern. On write it emits facade only when
    ''' this flag is True, and on read it sets the flag True when the attribute was present.
    ''' XmlIgnore keeps the flag itself out of the XML. For example, a new object with facade =
    ''' PURCHASING and the flag False sends no attribute; after facadeSpecified = True the attribute
    ''' is written. Assigning facade does not change this flag.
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
''' The argument object for a cost document query. woCostDocument carries the criteria, list carries
''' optional sort entries, and facade is an attribute that defaults to DOCUMENT.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findWoCostDocumentByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private woCostDocumentField As WoCostDocumentType
    
    ''' <summary>
    ''' Nothing by default, which leaves the sort wrapper out of the request entirely.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Presets facade to DOCUMENT with facadeSpecified still False, so the attribute is only sent
    ''' once the caller sets facadeSpecified to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.DOCUMENT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property woCostDocument() As WoCostDocumentType
        Get
            Return Me.woCostDocumentField
        End Get
        Set
            Me.woCostDocumentField = value
            Me.RaisePropertyChanged("woCostDocument")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a list wrapper element holding one sortOrder element per array entry, in array
    ''' order, after woCostDocument because of Order 1. IsNullable False means a Nothing entry in
    ''' the array produces no element instead of an xsi:nil one. A Nothing array omits the wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1), _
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
    ''' Follows the same Specified pattern as in insertAeCApiE: facade is written only while this is
    ''' True, and reading a message with the attribute sets it.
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
''' A named XML type with a single components element. Inside a query object it serves as the
''' criteria shape.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class WoCostDocumentType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private componentsField As WoCostDocumentTypeComponents
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property components() As WoCostDocumentTypeComponents
        Get
            Return Me.componentsField
        End Get
        Set
            Me.componentsField = value
            Me.RaisePropertyChanged("components")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped False puts the single body member directly under the SOAP Body without an operation
''' wrapper element, so the findAeBZoneCodeByDocument object is the entire body. Its element name
''' comes from the member name in the given namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeBZoneCodeByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeBZoneCodeByDocument As findAeBZoneCodeByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets the client build the request in one step around a caller's argument; the parameterless
    ''' form exists for WCF's own message handling.
    ''' </summary>
    Public Sub New(ByVal findAeBZoneCodeByDocument As findAeBZoneCodeByDocument)
        MyBase.New
        Me.findAeBZoneCodeByDocument = findAeBZoneCodeByDocument
    End Sub
End Class

''' <summary>
''' The reply message, also unwrapped, so the body's single element is read straight into
''' aeBZoneCodeList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeBZoneCodeByDocumentResponse
    
    ''' <summary>
    ''' The array element holds one aeBZoneCode child per record, in document order. IsNullable
    ''' False means items are never nil; an absent list leaves the field Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeBZoneCode", IsNullable:=false)>  _
    Public aeBZoneCodeList() As AeBZoneCodeType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeBZoneCodeList() As AeBZoneCodeType)
        MyBase.New
        Me.aeBZoneCodeList = aeBZoneCodeList
    End Sub
End Class

''' <summary>
''' Each instance owns one ClientBase channel to the service. It exposes the find operation in two
''' forms: a typed method that takes the bare argument and returns the array, and an Async method
''' returning a task of the whole response.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeBZoneCodeByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeBZoneCodeByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeBZoneCodeByDocumentPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for the findAeBZoneCodeByDocumentPortType contract in the
    ''' application configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint from configuration; the next two overloads keep that endpoint's
    ''' binding but replace its address, given as a string or as an EndpointAddress.
    ''' </summary>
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
    ''' Builds the channel from the given binding and address alone, so no configuration entry is
    ''' needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the interface member under a prefixed name hidden from IntelliSense, leaving the
    ''' public name free for the simpler overload below. It hands the message-contract request to
    ''' the ClientBase channel, which performs the SOAP call.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeBZoneCodeByDocumentPortType_findAeBZoneCodeByDocument(ByVal request As OnlineForms.QUADALIN.findAeBZoneCodeByDocumentRequest) As OnlineForms.QUADALIN.findAeBZoneCodeByDocumentResponse Implements OnlineForms.QUADALIN.findAeBZoneCodeByDocumentPortType.findAeBZoneCodeByDocument
        Return MyBase.Channel.findAeBZoneCodeByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the argument in a request, sends it and returns only the record array. For example,
    ''' passing a query object q builds a request whose findAeBZoneCodeByDocument is q, sends it,
    ''' and gives the caller the response's aeBZoneCodeList.
    ''' </summary>
    Public Function findAeBZoneCodeByDocument(ByVal findAeBZoneCodeByDocument1 As OnlineForms.QUADALIN.findAeBZoneCodeByDocument) As OnlineForms.QUADALIN.AeBZoneCodeType()
        Dim inValue As OnlineForms.QUADALIN.findAeBZoneCodeByDocumentRequest = New OnlineForms.QUADALIN.findAeBZoneCodeByDocumentRequest()
        inValue.findAeBZoneCodeByDocument = findAeBZoneCodeByDocument1
        ' The cast to the interface is needed because the implementing function is not public
        ' under the operation name; it routes the call through the explicit implementation above.
        Dim retVal As OnlineForms.QUADALIN.findAeBZoneCodeByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeBZoneCodeByDocumentPortType).findAeBZoneCodeByDocument(inValue)
        Return retVal.aeBZoneCodeList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeBZoneCodeByDocumentPortType_findAeBZoneCodeByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeBZoneCodeByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeBZoneCodeByDocumentResponse) Implements OnlineForms.QUADALIN.findAeBZoneCodeByDocumentPortType.findAeBZoneCodeByDocumentAsync
        Return MyBase.Channel.findAeBZoneCodeByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous method, this returns a task of the whole response rather than the
    ''' array, so a caller reads aeBZoneCodeList after awaiting it.
    ''' </summary>
    Public Function findAeBZoneCodeByDocumentAsync(ByVal findAeBZoneCodeByDocument As OnlineForms.QUADALIN.findAeBZoneCodeByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeBZoneCodeByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeBZoneCodeByDocumentRequest = New OnlineForms.QUADALIN.findAeBZoneCodeByDocumentRequest()
        inValue.findAeBZoneCodeByDocument = findAeBZoneCodeByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeBZoneCodeByDocumentPortType).findAeBZoneCodeByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' The unwrapped request for the insert operation, so the insertAeCApiE argument object forms the
''' whole SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeCApiERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCApiE As insertAeCApiE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal insertAeCApiE As insertAeCApiE)
        MyBase.New
        Me.insertAeCApiE = insertAeCApiE
    End Sub
End Class

''' <summary>
''' A client for the insert operation, built the same way as the find client: one ClientBase
''' channel, constructor overloads for configured or explicit endpoints, and sync and Async call
''' forms.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCApiEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeCApiEPortType)
    Implements OnlineForms.QUADALIN.insertAeCApiEPortType
    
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
    ''' Per the interface, the reply type of this operation is updateAePPhsPredResponse, so both
    ''' call forms below use that class as the response shape.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAeCApiEPortType_insertAeCApiE(ByVal request As OnlineForms.QUADALIN.insertAeCApiERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeCApiEPortType.insertAeCApiE
        Return MyBase.Channel.insertAeCApiE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the argument, sends it through the explicit implementation via the interface cast, and
    ''' returns only the success member of the reply instead of the whole response object.
    ''' </summary>
    Public Function insertAeCApiE(ByVal insertAeCApiE1 As OnlineForms.QUADALIN.insertAeCApiE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAeCApiERequest = New OnlineForms.QUADALIN.insertAeCApiERequest()
        inValue.insertAeCApiE = insertAeCApiE1
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeCApiEPortType).insertAeCApiE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAeCApiEPortType_insertAeCApiEAsync(ByVal request As OnlineForms.QUADALIN.insertAeCApiERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeCApiEPortType.insertAeCApiEAsync
        Return MyBase.Channel.insertAeCApiEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a task of the whole updateAePPhsPredResponse, so a caller reads its success member
    ''' after awaiting it.
    ''' </summary>
    Public Function insertAeCApiEAsync(ByVal insertAeCApiE As OnlineForms.QUADALIN.insertAeCApiE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeCApiERequest = New OnlineForms.QUADALIN.insertAeCApiERequest()
        inValue.insertAeCApiE = insertAeCApiE
        Return CType(Me,OnlineForms.QUADALIN.insertAeCApiEPortType).insertAeCApiEAsync(inValue)
    End Function
End Class
