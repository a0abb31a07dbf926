' Defines the XML-serialized data shapes and the WCF client proxies for SOAP operations in one
' service namespace. A caller fills a body object such as findAeCApiConDByDocument, and the
' client's convenience method wraps it in an unwrapped message-contract request. The method then
' sends that request over ClientBase's channel and returns the payload taken from the response
' message. Each data class keeps its values in private fields behind properties whose setters
' raise PropertyChanged through a local RaisePropertyChanged helper. Where a facade attribute
' exists, the constructor gives it a default, but XmlSerializer writes it only when the matching
' facadeSpecified flag is True, and that flag starts False.
Option Strict On
Option Explicit On



'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCApiConDByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs aeCApiConD, which is written as the first child element (Order 0). While it is
    ''' Nothing, XmlSerializer writes no element for it.
    ''' </summary>
    Private aeCApiConDField As AeCApiConDType
    
    ''' <summary>
    ''' Backs list, which is written second. It becomes a container element that holds one sortOrder
    ''' child for each array entry.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Holds the value of the facade XML attribute, which is placed on this element itself rather
    ''' than in a child element.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Pairs with facadeField under XmlSerializer's Specified naming rule. While it is False, the
    ''' facade attribute is left out of the XML even though facadeField holds a value. When XML is
    ''' read, it becomes True if the attribute is present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets PURCHASING so the object carries a facade value from the start. The value
        ' reaches the XML only after facadeSpecified is set True. For example, New
        ' findAeCApiConDByDocument() with nothing else set serializes with no facade attribute.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiConD() As AeCApiConDType
        Get
            Return Me.aeCApiConDField
        End Get
        Set
            Me.aeCApiConDField = value
            ' Raised after the field is written, so handlers that read aeCApiConD see the new
            ' value. It fires on every assignment, even when the same reference is assigned again.
            Me.RaisePropertyChanged("aeCApiConD")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            ' Assigning a new array raises the event. Changing an element inside the current array
            ' does not, because the setter is not involved.
            Me.RaisePropertyChanged("list")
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
            ' Changing facade does not set facadeSpecified. Both must be set for the new value to
            ' appear in the serialized XML.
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
            ' The XmlIgnore mark keeps this flag out of the XML. It only controls whether facade
            ' is written.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden PropertyChangedEvent delegate field, which
    ''' RaisePropertyChanged reads directly. That field is Nothing until a handler is attached.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the delegate to a local first. This way, a handler removed by another thread
        ' between the check and the call cannot leave a Nothing delegate to be invoked.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Passes this instance as the sender and the name exactly as the setter spelled it, so
            ' binding code matches on those literal strings.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCApiConDByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCApiConDByDocument As findAeCApiConDByDocument
    
    '''<remarks/>
    Public Sub New()
        ' Leaves the body member Nothing. The client methods below use this constructor and then
        ' assign the member before sending.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeCApiConDByDocument As findAeCApiConDByDocument)
        MyBase.New
        ' Stores the given reference, not a copy. Changes made to that object before the request
        ' is sent therefore show up in the message.
        Me.findAeCApiConDByDocument = findAeCApiConDByDocument
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCApiConDByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConD", IsNullable:=false)>  _
    Public aeCApiConDList() As AeCApiConDType
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeCApiConDList() As AeCApiConDType)
        MyBase.New
        ' Because IsWrapped is false, this array is the message body itself. Each entry maps to
        ' one aeCApiConD item element.
        Me.aeCApiConDList = aeCApiConDList
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCApiConDByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType
    
    '''<remarks/>
    Public Sub New()
        ' Uses the single endpoint configured for findAeCApiConDByDocumentPortType in the
        ' application configuration. ClientBase fails if no such endpoint, or more than one, is
        ' configured.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Chooses a configured endpoint by its name, which matters when several endpoints share
        ' this contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Takes the binding and behaviors from the named configuration but replaces its address
        ' with the given URI string.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Same as the string overload, except that the address arrives as an EndpointAddress
        ' object, which can carry identity and headers.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Skips configuration lookup entirely; the binding and the address come only from code.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCApiConDByDocumentPortType_findAeCApiConDByDocument(ByVal request As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest) As OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse Implements OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType.findAeCApiConDByDocument
        ' Explicit implementation of the contract operation. ClientBase creates Channel on first
        ' access, and the call blocks until the reply arrives or a fault or timeout raises an
        ' exception.
        Return MyBase.Channel.findAeCApiConDByDocument(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCApiConDByDocument(ByVal findAeCApiConDByDocument1 As OnlineForms.QUADALIN.findAeCApiConDByDocument) As OnlineForms.QUADALIN.AeCApiConDType()
        ' The parameter ends in 1 because, inside a Function, the function's own name refers to
        ' its return value, so a parameter cannot share that name.
        Dim inValue As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest = New OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest()
        inValue.findAeCApiConDByDocument = findAeCApiConDByDocument1
        ' Casts Me to the contract interface because the operation is implemented under a
        ' different public name. Only through the interface type is it reachable as
        ' findAeCApiConDByDocument.
        Dim retVal As OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType).findAeCApiConDByDocument(inValue)
        ' Returns only the array, not the response wrapper. For example, a reply body with three
        ' aeCApiConD elements gives an array of length three.
        Return retVal.aeCApiConDList
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCApiConDByDocumentPortType_findAeCApiConDByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType.findAeCApiConDByDocumentAsync
        ' Returns the channel's Task without awaiting it, so communication faults surface through
        ' that Task rather than in this call.
        Return MyBase.Channel.findAeCApiConDByDocumentAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCApiConDByDocumentAsync(ByVal findAeCApiConDByDocument As OnlineForms.QUADALIN.findAeCApiConDByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConDByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest = New OnlineForms.QUADALIN.findAeCApiConDByDocumentRequest()
        inValue.findAeCApiConDByDocument = findAeCApiConDByDocument
        ' Unlike the synchronous method, this returns the whole response message. Callers read
        ' aeCApiConDList from the Task's result themselves.
        Return CType(Me,OnlineForms.QUADALIN.findAeCApiConDByDocumentPortType).findAeCApiConDByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePWkaEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs aePWkaEKey, the only child element of this body, written at Order 0. While it is
    ''' Nothing, no key element is sent.
    ''' </summary>
    Private aePWkaEKeyField As AePWkaEKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so the WORKMGT default below stays out of the XML unless a caller sets
    ''' facadeSpecified True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets WORKMGT here, whereas the other body classes preset their own facade values,
        ' PURCHASING and CONTRACT.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaEKey() As AePWkaEKeyType
        Get
            Return Me.aePWkaEKeyField
        End Get
        Set
            Me.aePWkaEKeyField = value
            ' Fires after every assignment, including assigning Nothing.
            Me.RaisePropertyChanged("aePWkaEKey")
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
            ' As elsewhere, this setter leaves facadeSpecified untouched.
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
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Uses the same local-copy guard against a handler being removed between the check and the
        ' call.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePWkaEByKeyRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePWkaEByKey As findAePWkaEByKey
    
    '''<remarks/>
    Public Sub New()
        ' Leaves findAePWkaEByKey Nothing until the caller or the client method below assigns it.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAePWkaEByKey As findAePWkaEByKey)
        MyBase.New
        ' Keeps the caller's reference, so the body object and the request share state.
        Me.findAePWkaEByKey = findAePWkaEByKey
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAePWkaEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePWkaEByKeyPortType)
    Implements OnlineForms.QUADALIN.findAePWkaEByKeyPortType
    
    '''<remarks/>
    Public Sub New()
        ' The constructors match those of findAeCApiConDByDocumentPortTypeClient:
        ' configuration-based, a named endpoint, an address override, or binding and address given
        ' in code.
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
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePWkaEByKeyPortType_findAePWkaEByKey(ByVal request As OnlineForms.QUADALIN.findAePWkaEByKeyRequest) As OnlineForms.QUADALIN.templateAePWkaEResponse Implements OnlineForms.QUADALIN.findAePWkaEByKeyPortType.findAePWkaEByKey
        ' The reply type here is templateAePWkaEResponse, not a findAePWkaEByKey-named response
        ' class.
        Return MyBase.Channel.findAePWkaEByKey(request)
    End Function
    
    '''<remarks/>
    Public Function findAePWkaEByKey(ByVal findAePWkaEByKey1 As OnlineForms.QUADALIN.findAePWkaEByKey) As OnlineForms.QUADALIN.AePWkaEType
        Dim inValue As OnlineForms.QUADALIN.findAePWkaEByKeyRequest = New OnlineForms.QUADALIN.findAePWkaEByKeyRequest()
        ' The trailing 1 on the parameter avoids a clash with the function name, which denotes the
        ' return value inside the body.
        inValue.findAePWkaEByKey = findAePWkaEByKey1
        ' The interface cast reaches the explicitly implemented operation, whose public name
        ' differs.
        Dim retVal As OnlineForms.QUADALIN.templateAePWkaEResponse = CType(Me,OnlineForms.QUADALIN.findAePWkaEByKeyPortType).findAePWkaEByKey(inValue)
        ' Returns the single AePWkaEType object held in the response, not an array and not the
        ' wrapper.
        Return retVal.aePWkaE
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePWkaEByKeyPortType_findAePWkaEByKeyAsync(ByVal request As OnlineForms.QUADALIN.findAePWkaEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAePWkaEResponse) Implements OnlineForms.QUADALIN.findAePWkaEByKeyPortType.findAePWkaEByKeyAsync
        ' Returns the channel's Task as is; the caller awaits it and handles faults.
        Return MyBase.Channel.findAePWkaEByKeyAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAePWkaEByKeyAsync(ByVal findAePWkaEByKey As OnlineForms.QUADALIN.findAePWkaEByKey) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAePWkaEResponse)
        Dim inValue As OnlineForms.QUADALIN.findAePWkaEByKeyRequest = New OnlineForms.QUADALIN.findAePWkaEByKeyRequest()
        inValue.findAePWkaEByKey = findAePWkaEByKey
        ' Returns the full templateAePWkaEResponse Task, so async callers read aePWkaE from the
        ' result themselves, unlike the synchronous method.
        Return CType(Me,OnlineForms.QUADALIN.findAePWkaEByKeyPortType).findAePWkaEByKeyAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeSCtrE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the facade value. This class has no child elements, so its XML element carries at most
    ''' the facade attribute.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so by default templateAeSCtrE serializes as an empty element with no
    ''' attributes.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Presets CONTRACT, which is written only once facadeSpecified is True.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            ' Does not set facadeSpecified; set both to send a facade value.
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
            ' Ignored in the XML; it only decides whether facade is written.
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

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written first (Order 0), ahead of details. A Nothing value writes no attributes element.
    ''' </summary>
    Private attributesField As AeSCtrETypeAttributes
    
    ''' <summary>
    ''' Written second (Order 1), after attributes.
    ''' </summary>
    Private detailsField As AeSCtrETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSCtrETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Replacing the whole attributes object raises this event. Edits inside that object
            ' raise only its own events, not this one.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSCtrETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Raised after the details reference changes; listeners on the old details object are
            ' not moved to the new one.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Backed by a hidden PropertyChangedEvent field that stays Nothing until a handler is added.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Local copy so a concurrent unsubscribe cannot null the delegate between the test and the
        ' call.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field in this class is an AttributeType, and its properties carry no XmlElement
    ''' attributes. Each element name is therefore just the property name; for example, contractNo
    ''' is written as an element named contractNo.
    ''' </summary>
    Private contractNoField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contactNameField As AttributeType
    
    Private dateFrField As AttributeType
    
    Private dateToField As AttributeType
    
    Private awardDateField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private contractTypeField As AttributeType
    
    Private estAmountField As AttributeType
    
    Private awardAmountField As AttributeType
    
    Private bidNegField As AttributeType
    
    Private clientreqDateField As AttributeType
    
    Private retainageField As AttributeType
    
    Private remBalField As AttributeType
    
    Private markUpField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private discountDaysField As AttributeType
    
    Private discountPercField As AttributeType
    
    Private termDaysField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private retainTypeField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private currEncRateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private surveyIdField As AttributeType
    
    Private reviewDateField As AttributeType
    
    ''' <summary>
    ''' The last of the AttributeType fields, each of which starts as Nothing until a caller or
    ''' deserialization assigns it.
    ''' </summary>
    Private referenceNumField As AttributeType
    
    '''<remarks/>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            ' Every setter here passes its own property name as a literal string. Renaming a
            ' property without updating the string would leave listeners waiting on the old name.
            Me.RaisePropertyChanged("contractNo")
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
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contactName() As AttributeType
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
            Me.RaisePropertyChanged("contactName")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dateFr() As AttributeType
        Get
            Return Me.dateFrField
        End Get
        Set
            Me.dateFrField = value
            ' Fires even when the new value is the same object that was already stored.
            Me.RaisePropertyChanged("dateFr")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dateTo() As AttributeType
        Get
            Return Me.dateToField
        End Get
        Set
            Me.dateToField = value
            Me.RaisePropertyChanged("dateTo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property awardDate() As AttributeType
        Get
            Return Me.awardDateField
        End Get
        Set
            Me.awardDateField = value
            Me.RaisePropertyChanged("awardDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractType() As AttributeType
        Get
            Return Me.contractTypeField
        End Get
        Set
            Me.contractTypeField = value
            Me.RaisePropertyChanged("contractType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estAmount() As AttributeType
        Get
            Return Me.estAmountField
        End Get
        Set
            Me.estAmountField = value
            Me.RaisePropertyChanged("estAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property awardAmount() As AttributeType
        Get
            Return Me.awardAmountField
        End Get
        Set
            Me.awardAmountField = value
            Me.RaisePropertyChanged("awardAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bidNeg() As AttributeType
        Get
            Return Me.bidNegField
        End Get
        Set
            Me.bidNegField = value
            Me.RaisePropertyChanged("bidNeg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clientreqDate() As AttributeType
        Get
            Return Me.clientreqDateField
        End Get
        Set
            Me.clientreqDateField = value
            Me.RaisePropertyChanged("clientreqDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainage() As AttributeType
        Get
            Return Me.retainageField
        End Get
        Set
            Me.retainageField = value
            Me.RaisePropertyChanged("retainage")
        End Set
    End Property
    
    '''<remarks/>
    Public Property remBal() As AttributeType
        Get
            Return Me.remBalField
        End Get
        Set
            Me.remBalField = value
            Me.RaisePropertyChanged("remBal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markUp() As AttributeType
        Get
            Return Me.markUpField
        End Get
        Set
            Me.markUpField = value
            Me.RaisePropertyChanged("markUp")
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
    Public Property contractTermCode() As AttributeType
        Get
            Return Me.contractTermCodeField
        End Get
        Set
            Me.contractTermCodeField = value
            Me.RaisePropertyChanged("contractTermCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discountDays() As AttributeType
        Get
            Return Me.discountDaysField
        End Get
        Set
            Me.discountDaysField = value
            Me.RaisePropertyChanged("discountDays")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discountPerc() As AttributeType
        Get
            Return Me.discountPercField
        End Get
        Set
            Me.discountPercField = value
            Me.RaisePropertyChanged("discountPerc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property termDays() As AttributeType
        Get
            Return Me.termDaysField
        End Get
        Set
            Me.termDaysField = value
            Me.RaisePropertyChanged("termDays")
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
    Public Property retainType() As AttributeType
        Get
            Return Me.retainTypeField
        End Get
        Set
            Me.retainTypeField = value
            Me.RaisePropertyChanged("retainType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currCode() As AttributeType
        Get
            Return Me.currCodeField
        End Get
        Set
            Me.currCodeField = value
            Me.RaisePropertyChanged("currCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currEncRate() As AttributeType
        Get
            Return Me.currEncRateField
        End Get
        Set
            Me.currEncRateField = value
            Me.RaisePropertyChanged("currEncRate")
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
    
    '''<remarks/>
    Public Property surveyId() As AttributeType
        Get
            Return Me.surveyIdField
        End Get
        Set
            Me.surveyIdField = value
            Me.RaisePropertyChanged("surveyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reviewDate() As AttributeType
        Get
            Return Me.reviewDateField
        End Get
        Set
            Me.reviewDateField = value
            Me.RaisePropertyChanged("reviewDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property referenceNum() As AttributeType
        Get
            Return Me.referenceNumField
        End Get
        Set
            Me.referenceNumField = value
            ' Like the other setters, it raises the event after storing the value, so a handler
            ' reading referenceNum sees the update.
            Me.RaisePropertyChanged("referenceNum")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic creates a PropertyChangedEvent field for this event. It stays Nothing while no
    ''' handler is attached, which is why the helper checks it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy keeps the null test and the invocation on the same delegate, even if
        ' handlers change meanwhile.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Sends this instance and the literal property name. For example, setting contractNo
            ' raises the event with the name contractNo.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
