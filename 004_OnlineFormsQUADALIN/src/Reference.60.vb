' Defines client proxies and XML data types for several "find by document" service operations over
' System.ServiceModel and XmlSerializer. For each operation, a criteria object is placed in an
' unwrapped request message contract. A client class sends that request through its channel and
' hands back the result array from the response contract. Every data class raises PropertyChanged
' from each setter so bound UI can react. Each criteria object's facade value reaches the wire
' only when its companion facadeSpecified flag is True. Option Strict Off permits implicit
' narrowing and late binding anywhere in this file.
Option Strict Off
Option Explicit On



''' <summary>
''' Client proxy for the findAeHEmpEByDocument operation: ClientBase owns the channel and its
''' lifetime, and this class adds a typed convenience call plus an async variant. Dispose or Close
''' an instance after use so its channel is released.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeHEmpEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType
    
    ''' <summary>
    ''' Takes the endpoint for this contract from the application configuration; construction fails
    ''' if the configuration has no matching endpoint, or has more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Chooses a named endpoint element from configuration, for when several endpoints share this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the binding from the named configuration element but replaces its address with this URI
    ''' string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the address can also carry identity and headers in the
    ''' EndpointAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no configuration lookup, from the given binding and
    ''' address.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation, hidden from IntelliSense by the Advanced browsable state;
    ''' it forwards the full message contract to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeHEmpEByDocumentPortType_findAeHEmpEByDocument(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest) As OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse Implements OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType.findAeHEmpEByDocument
        ' Channel is created on first access and opened implicitly if the client was not opened;
        ' communication and fault exceptions from the service surface here to the caller.
        Return MyBase.Channel.findAeHEmpEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Wraps the criteria in a request contract, sends it synchronously and unwraps the result
    ''' list. If the response carries no list, the field keeps its default and Nothing is returned,
    ''' so callers should check before enumerating.
    ''' </summary>
    Public Function findAeHEmpEByDocument(ByVal findAeHEmpEByDocument1 As OnlineForms.QUADALIN.findAeHEmpEByDocument) As OnlineForms.QUADALIN.AeHEmpEType()
        Dim inValue As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest = New OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest()
        inValue.findAeHEmpEByDocument = findAeHEmpEByDocument1
        ' The cast to the port type makes the call bind to the interface member, which goes to the
        ' explicit implementation above, rather than to this public overload of the same name.
        Dim retVal As OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType).findAeHEmpEByDocument(inValue)
        Return retVal.aeHEmpEList
    End Function
    
    ''' <summary>
    ''' Async counterpart of the explicit implementation; the returned task completes with the raw
    ''' response contract.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeHEmpEByDocumentPortType_findAeHEmpEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType.findAeHEmpEByDocumentAsync
        Return MyBase.Channel.findAeHEmpEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response task and leaves reading
    ''' aeHEmpEList to the caller after awaiting. The parameter shares its name with its type, which
    ''' VB allows.
    ''' </summary>
    Public Function findAeHEmpEByDocumentAsync(ByVal findAeHEmpEByDocument As OnlineForms.QUADALIN.findAeHEmpEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeHEmpEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest = New OnlineForms.QUADALIN.findAeHEmpEByDocumentRequest()
        inValue.findAeHEmpEByDocument = findAeHEmpEByDocument
        ' Goes through the interface cast for the same binding reason as the synchronous call.
        Return CType(Me,OnlineForms.QUADALIN.findAeHEmpEByDocumentPortType).findAeHEmpEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element for the findAeJPrjEByDocument request: an anonymous XML type in the service
''' namespace, holding one criteria record, an optional sort list and the facade attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findAeJPrjEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Criteria record, written as the first child element because of Order 0.
    ''' </summary>
    Private aeJPrjEField As AeJPrjEType
    
    ''' <summary>
    ''' Sort orders, written as a "list" wrapper element with one "sortOrder" child per entry;
    ''' IsNullable False means no entry is written with xsi:nil.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Defaults to WORKMGT, but XmlSerializer writes it only when facadeSpecified is True, so the
    ''' default alone never reaches the wire.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' Backing flag for facadeSpecified; it starts False, so facade is omitted until a caller or
    ''' the deserializer sets it.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order values fix element sequence in the XML; once one member of a class has an Order,
    ''' XmlSerializer requires it on every element member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeJPrjE() As AeJPrjEType
        Get
            Return Me.aeJPrjEField
        End Get
        Set
            Me.aeJPrjEField = value
            ' Each assignment raises the event, even when the new value equals the old one.
            Me.RaisePropertyChanged("aeJPrjE")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Serialized as an XML attribute on the element rather than as a child element, so it takes no
    ''' Order.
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
    ''' XmlIgnore keeps the flag off the wire; XmlSerializer pairs it with facade by the "Specified"
    ''' suffix, reading it on write and setting it on read when the attribute is present.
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
    ''' VB creates a hidden PropertyChangedEvent field for this event, which RaisePropertyChanged
    ''' reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged for the named member; each setter passes its own property name as a
    ''' literal, so renaming a property means changing that string as well.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local before testing it means a handler removed on another
        ' thread between the test and the call cannot cause a null reference.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the notification is skipped.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request message contract; IsWrapped False puts the body member directly in the SOAP body with no
''' extra operation wrapper element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeJPrjEByDocumentRequest
    
    ''' <summary>
    ''' The sole body part, in the service namespace, carrying the criteria object built above.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeJPrjEByDocument As OnlineForms.QUADALIN.findAeJPrjEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build the request in one step instead of assigning the public field
    ''' afterwards.
    ''' </summary>
    Public Sub New(ByVal findAeJPrjEByDocument As OnlineForms.QUADALIN.findAeJPrjEByDocument)
        MyBase.New
        Me.findAeJPrjEByDocument = findAeJPrjEByDocument
    End Sub
End Class

''' <summary>
''' Response message contract, also unwrapped, so the result array is the body element itself.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeJPrjEByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is read from an "aeJPrjE" element; when the element is missing, the field
    ''' stays Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjE", IsNullable:=false)>  _
    Public aeJPrjEList() As AeJPrjEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeJPrjEList() As AeJPrjEType)
        MyBase.New
        Me.aeJPrjEList = aeJPrjEList
    End Sub
End Class

''' <summary>
''' Client for findAeJPrjEByDocument, built the same way as the first client: explicit interface
''' members reach the channel, and public overloads wrap and unwrap the contracts.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeJPrjEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType
    
    ''' <summary>
    ''' Loads the one configured endpoint for this contract.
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
    ''' Code-only construction: the caller's binding and address, and no configuration file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Hidden explicit member that hands the request contract to the channel as is.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeJPrjEByDocumentPortType_findAeJPrjEByDocument(ByVal request As findAeJPrjEByDocumentRequest) As findAeJPrjEByDocumentResponse Implements OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType.findAeJPrjEByDocument
        Return MyBase.Channel.findAeJPrjEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Synchronous call that returns aeJPrjEList straight from the response, which may be Nothing
    ''' if the service sent no list.
    ''' </summary>
    Public Function findAeJPrjEByDocument(ByVal findAeJPrjEByDocument1 As OnlineForms.QUADALIN.findAeJPrjEByDocument) As OnlineForms.QUADALIN.AeJPrjEType()
        Dim inValue As findAeJPrjEByDocumentRequest = New findAeJPrjEByDocumentRequest()
        inValue.findAeJPrjEByDocument = findAeJPrjEByDocument1
        ' The cast selects the interface method; without it the name would resolve against this
        ' class's public overload.
        Dim retVal As findAeJPrjEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType).findAeJPrjEByDocument(inValue)
        Return retVal.aeJPrjEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeJPrjEByDocumentPortType_findAeJPrjEByDocumentAsync(ByVal request As findAeJPrjEByDocumentRequest) As System.Threading.Tasks.Task(Of findAeJPrjEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType.findAeJPrjEByDocumentAsync
        Return MyBase.Channel.findAeJPrjEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the response task as is, so the caller awaits it and then reads aeJPrjEList.
    ''' </summary>
    Public Function findAeJPrjEByDocumentAsync(ByVal findAeJPrjEByDocument As OnlineForms.QUADALIN.findAeJPrjEByDocument) As System.Threading.Tasks.Task(Of findAeJPrjEByDocumentResponse)
        Dim inValue As findAeJPrjEByDocumentRequest = New findAeJPrjEByDocumentRequest()
        inValue.findAeJPrjEByDocument = findAeJPrjEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeJPrjEByDocumentPortType).findAeJPrjEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element for findAeCInvDByDocument; its shape matches the other criteria types, but its
''' facade default differs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeCInvDByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Criteria record for this operation, sent first in the element sequence.
    ''' </summary>
    Private aeCInvDField As AeCInvDType
    
    ''' <summary>
    ''' Optional sort list, written with the same "list"/"sortOrder" layout as the other criteria
    ''' types.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Default here is CONTRACT rather than WORKMGT; it is still written only when facadeSpecified
    ''' is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.CONTRACT
    
    ''' <summary>
    ''' False until set, so a new instance sends no facade attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCInvD() As AeCInvDType
        Get
            Return Me.aeCInvDField
        End Get
        Set
            Me.aeCInvDField = value
            Me.RaisePropertyChanged("aeCInvD")
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' Written as an XML attribute, controlled by the Specified flag below.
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
    ''' Not serialized itself; it only decides whether facade is written and records whether it was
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same null-safe raise as the other data classes, with the handler copied locally before it is
    ''' invoked.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Unwrapped request contract whose single body part is the findAeCInvDByDocument criteria.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCInvDByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCInvDByDocument As OnlineForms.QUADALIN.findAeCInvDByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that fills the body member directly.
    ''' </summary>
    Public Sub New(ByVal findAeCInvDByDocument As OnlineForms.QUADALIN.findAeCInvDByDocument)
        MyBase.New
        Me.findAeCInvDByDocument = findAeCInvDByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped response contract holding the result array as its body.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCInvDByDocumentResponse
    
    ''' <summary>
    ''' Items arrive as "aeCInvD" elements inside the list; an absent list leaves Nothing.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCInvD", IsNullable:=false)>  _
    Public aeCInvDList() As AeCInvDType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCInvDList() As AeCInvDType)
        MyBase.New
        Me.aeCInvDList = aeCInvDList
    End Sub
End Class

''' <summary>
''' Client proxy for findAeCInvDByDocument, following the same wrap, send and unwrap pattern as the
''' clients above.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCInvDByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCInvDByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeCInvDByDocumentPortType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The configured binding is reused while the address is overridden by the string given.
    ''' </summary>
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
    ''' Explicit implementation, hidden from the editor, that forwards the request contract to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeCInvDByDocumentPortType_findAeCInvDByDocument(ByVal request As findAeCInvDByDocumentRequest) As findAeCInvDByDocumentResponse Implements OnlineForms.QUADALIN.findAeCInvDByDocumentPortType.findAeCInvDByDocument
        Return MyBase.Channel.findAeCInvDByDocument(request)
    End Function
    
    ''' <summary>
    ''' Builds a request around the criteria, invokes the interface member and returns only the
    ''' result array.
    ''' </summary>
    Public Function findAeCInvDByDocument(ByVal findAeCInvDByDocument1 As OnlineForms.QUADALIN.findAeCInvDByDocument) As OnlineForms.QUADALIN.AeCInvDType()
        Dim inValue As findAeCInvDByDocumentRequest = New findAeCInvDByDocumentRequest()
        inValue.findAeCInvDByDocument = findAeCInvDByDocument1
        ' Casting to the port type routes the call to the explicit member and then to the channel.
        Dim retVal As findAeCInvDByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCInvDByDocumentPortType).findAeCInvDByDocument(inValue)
        Return retVal.aeCInvDList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_findAeCInvDByDocumentPortType_findAeCInvDByDocumentAsync(ByVal request As findAeCInvDByDocumentRequest) As System.Threading.Tasks.Task(Of findAeCInvDByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCInvDByDocumentPortType.findAeCInvDByDocumentAsync
        Return MyBase.Channel.findAeCInvDByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Async overload; the task yields the full response contract, not the unwrapped array.
    ''' </summary>
    Public Function findAeCInvDByDocumentAsync(ByVal findAeCInvDByDocument As OnlineForms.QUADALIN.findAeCInvDByDocument) As System.Threading.Tasks.Task(Of findAeCInvDByDocumentResponse)
        Dim inValue As findAeCInvDByDocumentRequest = New findAeCInvDByDocumentRequest()
        inValue.findAeCInvDByDocument = findAeCInvDByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeCInvDByDocumentPortType).findAeCInvDByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Body element for findAePPstEByDocument, with the same criteria, sort list and facade layout as
''' the other criteria types and a WORKMGT default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePPstEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Criteria record of the AePPstEType shape defined below, sent first.
    ''' </summary>
    Private aePPstEField As AePPstEType
    
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Sent only when facadeSpecified is True; otherwise the default stays local.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' Starts False, which suppresses the facade attribute on new instances.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePPstE() As AePPstEType
        Get
            Return Me.aePPstEField
        End Get
        Set
            Me.aePPstEField = value
            Me.RaisePropertyChanged("aePPstE")
        End Set
    End Property
    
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
    ''' Companion flag read by XmlSerializer by naming convention and never written itself.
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
    ''' Null-safe event raise through a local copy of the handler delegate.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Named XML type, unlike the anonymous wrapper types, with an attributes child followed by a
''' details child.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AePPstEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Attribute block, written first (Order 0).
    ''' </summary>
    Private attributesField As AePPstETypeAttributes
    
    ''' <summary>
    ''' Details block, written second (Order 1).
    ''' </summary>
    Private detailsField As AePPstETypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPstETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPstETypeDetails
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
''' Anonymous XML type with fifteen AttributeType members; none carries an Order, so, unlike the
''' ordered classes, no explicit sequence is fixed here.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AePPstETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field backs one public property below and stays Nothing until it is assigned or
    ''' deserialized.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private statusDateField As AttributeType
    
    Private statusTimeField As AttributeType
    
    Private loginField As AttributeType
    
    Private reasonCodeField As AttributeType
    
    Private refField As AttributeType
    
    Private commField As AttributeType
    
    Private qtyField As AttributeType
    
    Private totalField As AttributeType
    
    Private categoryField As AttributeType
    
    Private editDateField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' All properties in this class share one pattern: a plain getter, and a setter that stores the
    ''' value and then notifies under the property's literal name.
    ''' </summary>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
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
    
    Public Property statusDate() As AttributeType
        Get
            Return Me.statusDateField
        End Get
        Set
            Me.statusDateField = value
            Me.RaisePropertyChanged("statusDate")
        End Set
    End Property
    
    Public Property statusTime() As AttributeType
        Get
            Return Me.statusTimeField
        End Get
        Set
            Me.statusTimeField = value
            Me.RaisePropertyChanged("statusTime")
        End Set
    End Property
    
    Public Property login() As AttributeType
        Get
            Return Me.loginField
        End Get
        Set
            Me.loginField = value
            Me.RaisePropertyChanged("login")
        End Set
    End Property
    
    Public Property reasonCode() As AttributeType
        Get
            Return Me.reasonCodeField
        End Get
        Set
            Me.reasonCodeField = value
            Me.RaisePropertyChanged("reasonCode")
        End Set
    End Property
    
    ''' <summary>
    ''' The member name "ref" stands as written and needs no escaping in VB.
    ''' </summary>
    Public Property ref() As AttributeType
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = value
            Me.RaisePropertyChanged("ref")
        End Set
    End Property
    
    Public Property comm() As AttributeType
        Get
            Return Me.commField
        End Get
        Set
            Me.commField = value
            Me.RaisePropertyChanged("comm")
        End Set
    End Property
    
    Public Property qty() As AttributeType
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = value
            Me.RaisePropertyChanged("qty")
        End Set
    End Property
    
    Public Property total() As AttributeType
        Get
            Return Me.totalField
        End Get
        Set
            Me.totalField = value
            Me.RaisePropertyChanged("total")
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
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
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
    ''' Change notification for the fifteen properties above.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Handler copy and null test prevent a race with unsubscription on another thread.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Details type with no data members, so it serializes as an empty element and only carries the
''' change-notification plumbing.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AePPstETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared for the interface even though no member here raises it.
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
''' Unwrapped request contract that carries the findAePPstEByDocument criteria as its only body
''' part.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePPstEByDocumentRequest
    
    ''' <summary>
    ''' Order 0 in the service namespace; the body element is written directly, with no wrapper.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPstEByDocument As OnlineForms.QUADALIN.findAePPstEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Fills the body member at construction, as an alternative to setting the public field later.
    ''' </summary>
    Public Sub New(ByVal findAePPstEByDocument As OnlineForms.QUADALIN.findAePPstEByDocument)
        MyBase.New
        Me.findAePPstEByDocument = findAePPstEByDocument
    End Sub
End Class
