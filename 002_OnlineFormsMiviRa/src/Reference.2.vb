' Holds the data classes and the client proxy for a SOAP lookup that finds records by document.
' Each data class keeps its values in private backing fields. Every property setter stores the new
' value and then raises PropertyChanged through the class's own RaisePropertyChanged, so bound
' views see each change. The XML serialization attributes decide which values become child
' elements and which become XML attributes, and in what order they are written. The client wraps a
' caller's query in a request message, sends it over the channel that ClientBase supplies, and
' unwraps the result array from the response; its async variant hands back the whole response task
' instead.
Imports System.ServiceModel


''' <summary>
''' AnonymousType:=true means this is not a named schema type: it is defined inline inside its
''' parent element. Its properties carry no Xml attributes, so XmlSerializer writes each one as a
''' child element named after the property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePAcctTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every backing field starts as Nothing. XmlSerializer leaves out a reference-typed member
    ''' that is Nothing, so a property that is never set is not sent at all.
    ''' </summary>
    Private poCodeField As AttributeType
    
    Private poItemField As AttributeType
    
    Private seqField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private encumbranceAmtField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' The same pattern holds for all eleven properties: store the value, then notify. The event
    ''' fires even when the value has not changed, so assigning the same object twice raises two
    ''' notifications.
    ''' </summary>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    Public Property poItem() As AttributeType
        Get
            Return Me.poItemField
        End Get
        Set
            Me.poItemField = value
            Me.RaisePropertyChanged("poItem")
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
    
    Public Property encumbranceAmt() As AttributeType
        Get
            Return Me.encumbranceAmtField
        End Get
        Set
            Me.encumbranceAmtField = value
            Me.RaisePropertyChanged("encumbranceAmt")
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
    
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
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
    ''' VB backs this event with a hidden PropertyChangedEvent delegate field, which
    ''' RaisePropertyChanged reads. The field stays Nothing until the first handler is added.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The delegate is copied to a local before the Nothing check. If a handler is removed on
    ''' another thread between the check and the call, the call still uses the non-null copy.
    ''' Property names are passed as string literals, so renaming a property without updating its
    ''' literal leaves listeners watching a name that no longer fires.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Has no data members, only change notification, so XmlSerializer writes it as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePAcctTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unlike the anonymous types above, this is a named schema type. findAeSBldCByDocument.list uses
''' it for each sortOrder item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class SortObjectType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private tableNameField As String
    
    Private columnNameField As String
    
    Private directionField As SortObjectTypeDirection
    
    ''' <summary>
    ''' All three properties are written as XML attributes of the element rather than as child
    ''' elements. A tableName or columnName of Nothing is left out of the output.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property tableName() As String
        Get
            Return Me.tableNameField
        End Get
        Set
            Me.tableNameField = value
            Me.RaisePropertyChanged("tableName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property columnName() As String
        Get
            Return Me.columnNameField
        End Get
        Set
            Me.columnNameField = value
            Me.RaisePropertyChanged("columnName")
        End Set
    End Property
    
    ''' <summary>
    ''' direction has no matching Specified flag, so it is always written. If it is never assigned,
    ''' the enum's zero value goes out.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property direction() As SortObjectTypeDirection
        Get
            Return Me.directionField
        End Get
        Set
            Me.directionField = value
            Me.RaisePropertyChanged("direction")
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
''' IsWrapped:=false puts the findAeIPoePAcctByDocument element straight into the message body, with
''' no extra operation wrapper around it. The query object is the whole request.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeIPoePAcctByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIPoePAcctByDocument As findAeIPoePAcctByDocument
    
    ''' <summary>
    ''' The parameterless form leaves the body member as Nothing. It must be assigned before the
    ''' message is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeIPoePAcctByDocument As findAeIPoePAcctByDocument)
        MyBase.New
        Me.findAeIPoePAcctByDocument = findAeIPoePAcctByDocument
    End Sub
End Class

''' <summary>
''' The result array is serialized inside a list element, with each entry written as an aeIPoePAcct
''' item. IsNullable:=false keeps those entries from being declared nillable.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeIPoePAcctByDocumentResponse
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoePAcct", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeIPoePAcctList As AeIPoePAcctType()
    
    ''' <summary>
    ''' Serialization needs the empty constructor. The other constructor fills the list directly.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeIPoePAcctList As AeIPoePAcctType())
        MyBase.New
        Me.aeIPoePAcctList = aeIPoePAcctList
    End Sub
End Class

''' <summary>
''' ClientBase owns the channel and its lifetime, so instances should be closed or disposed after
''' use like any ClientBase client. The overloads with the long prefixed names satisfy the service
''' contract, while the short-named overloads are the convenient entry points.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeIPoePAcctByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeIPoePAcctByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeIPoePAcctByDocumentPortType
    
    ''' <summary>
    ''' Each constructor passes its arguments to ClientBase, which picks the endpoint. The
    ''' parameterless form reads the one endpoint configured for this contract, a configuration name
    ''' selects a named endpoint, and a binding plus address skips configuration entirely.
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
    
    ''' <summary>
    ''' Explicit contract implementation. It forwards the message unchanged to the channel that
    ''' ClientBase created.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIPoePAcctByDocumentPortType_findAeIPoePAcctByDocument(ByVal request As OnlineForms.MiviRa.findAeIPoePAcctByDocumentRequest) As OnlineForms.MiviRa.findAeIPoePAcctByDocumentResponse Implements OnlineForms.MiviRa.findAeIPoePAcctByDocumentPortType.findAeIPoePAcctByDocument
        Return MyBase.Channel.findAeIPoePAcctByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the argument in a request message. It then calls through the contract-interface cast,
    ''' so the forwarding method above runs, and returns only the array from the response. If the
    ''' service sends no list element, the result is Nothing rather than an empty array, so callers
    ''' should check before looping.
    ''' </summary>
    Public Function findAeIPoePAcctByDocument(ByVal findAeIPoePAcctByDocument1 As OnlineForms.MiviRa.findAeIPoePAcctByDocument) As OnlineForms.MiviRa.AeIPoePAcctType()
        Dim inValue As OnlineForms.MiviRa.findAeIPoePAcctByDocumentRequest = New OnlineForms.MiviRa.findAeIPoePAcctByDocumentRequest()
        inValue.findAeIPoePAcctByDocument = findAeIPoePAcctByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeIPoePAcctByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeIPoePAcctByDocumentPortType).findAeIPoePAcctByDocument(inValue)
        Return retVal.aeIPoePAcctList
    End Function
    
    ''' <summary>
    ''' Async contract implementation. It forwards to the channel and returns that task as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeIPoePAcctByDocumentPortType_findAeIPoePAcctByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeIPoePAcctByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoePAcctByDocumentResponse) Implements OnlineForms.MiviRa.findAeIPoePAcctByDocumentPortType.findAeIPoePAcctByDocumentAsync
        Return MyBase.Channel.findAeIPoePAcctByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this one does not unwrap the response. Awaiting the task
    ''' yields the response object, and callers then read aeIPoePAcctList from it themselves.
    ''' </summary>
    Public Function findAeIPoePAcctByDocumentAsync(ByVal findAeIPoePAcctByDocument As OnlineForms.MiviRa.findAeIPoePAcctByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIPoePAcctByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeIPoePAcctByDocumentRequest = New OnlineForms.MiviRa.findAeIPoePAcctByDocumentRequest()
        inValue.findAeIPoePAcctByDocument = findAeIPoePAcctByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeIPoePAcctByDocumentPortType).findAeIPoePAcctByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' The query body for the building lookup. aeSBldC is written first as the search template, then
''' the sortOrder list, and facade goes on the element as an XML attribute. facade follows
''' XmlSerializer's Specified convention: it is written only when facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSBldCByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSBldCField As AeSBldCType
    
    Private listField As SortObjectType()
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The constructor gives facade the value PROPERTY, but facadeSpecified stays False. That
    ''' default is therefore not sent unless a caller also sets facadeSpecified to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PROPERTY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSBldC() As AeSBldCType
        Get
            Return Me.aeSBldCField
        End Get
        Set
            Me.aeSBldCField = value
            Me.RaisePropertyChanged("aeSBldC")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray with Order:=1 writes a list element after aeSBldC, with one sortOrder child for
    ''' each SortObjectType. A list of Nothing leaves the element out entirely.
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
    ''' XmlIgnore keeps this flag out of the XML; XmlSerializer only consults it to decide whether
    ''' facade is written. Setting facade does not set this flag, so both must be assigned for a new
    ''' facade value to reach the service.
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
''' A named record type that pairs an attributes element (written first) with a details element
''' (written second). Either one is left out when it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSBldCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSBldCTypeAttributes
    
    Private detailsField As AeSBldCTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSBldCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSBldCTypeDetails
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
