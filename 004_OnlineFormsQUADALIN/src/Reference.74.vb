' Holds the client proxies and XML data classes for the insertAeJPrjE and templateAePProE service
' operations, and the findAeSComEByDocument payload with the nested aeSComE record types. A caller
' fills a payload object, then passes it to a PortTypeClient convenience method. That method wraps
' the payload in an unwrapped message-contract request, sends it through the ClientBase channel
' and returns one member of the typed response. Each payload and record class keeps values in
' private fields and raises PropertyChanged from every setter, so bound views see edits. The
' facade attribute is written only when facadeSpecified is True, even though constructors give
' facade a default value. Option Strict forbids late binding and implicit narrowing, which is why
' the clients cast Me to the port type interface explicitly.
Option Strict On
Option Explicit On



''' <summary>
''' Payload of the insertAeJPrjE operation. Because the XML type is anonymous, it maps to the inline
''' content of the element that holds it, not to a named schema type. It carries one aeJPrjE record
''' and the optional facade attribute.
''' </summary>
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class insertAeJPrjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until assigned; while Nothing, the serializer writes no aeJPrjE element.
    ''' </summary>
    Private aeJPrjEField As AeJPrjEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Companion flag the XML serializer reads. While it is False, its default, facade is left out
    ''' of the XML whatever facadeField holds.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Default facade is WORKMGT. It is sent only if facadeSpecified is also set to True. When
        ' an incoming message has no facade attribute, this default stays in place.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    ''' <summary>
    ''' Order:=0 fixes aeJPrjE as the first child element of the payload.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeJPrjE() As AeJPrjEType
        Get
            Return Me.aeJPrjEField
        End Get
        Set
            ' The field is written before the event fires, so a handler that reads aeJPrjE sees
            ' the new value. The event fires on every assignment, even when the value is
            ' unchanged.
            Me.aeJPrjEField = value
            Me.RaisePropertyChanged("aeJPrjE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the payload element, not as a child element. Assigning
    ''' facade does not set facadeSpecified, so callers must set both for the value to be sent.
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
    ''' XmlIgnore keeps this flag out of the XML itself. By naming convention (member name plus
    ''' Specified), the serializer uses it to decide whether facade is written, and sets it to True
    ''' when it reads a facade attribute.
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
    ''' Raised by each setter in this class, with the property's own name as the argument.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters need no null check. The name
    ''' string must match the property name exactly, because listeners match on it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request message for insertAeJPrjE. IsWrapped:=false puts the payload element straight into the
''' SOAP body, with no extra wrapper element named after the operation.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeJPrjERequest
    
    ''' <summary>
    ''' The message's single body part, in the service namespace; Order:=0 places it first.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeJPrjE As OnlineForms.QUADALIN.insertAeJPrjE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Wraps an existing payload. The client methods below use the parameterless constructor and
    ''' assign the field afterwards, which gives the same result.
    ''' </summary>
    Public Sub New(ByVal insertAeJPrjE As OnlineForms.QUADALIN.insertAeJPrjE)
        MyBase.New
        Me.insertAeJPrjE = insertAeJPrjE
    End Sub
End Class

''' <summary>
''' Client proxy for insertAeJPrjE. It inherits channel creation and lifetime from ClientBase and
''' implements the port type interface. Calls can go through the interface members, which take and
''' return whole messages, or through the public convenience methods, which take a bare payload.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class insertAeJPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeJPrjEPortType)
    Implements OnlineForms.QUADALIN.insertAeJPrjEPortType
    
    ''' <summary>
    ''' Uses the endpoint configured for the insertAeJPrjEPortType contract. ClientBase throws if
    ''' the configuration does not single out one endpoint for that contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from the configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named endpoint configuration but replaces its address with remoteAddress, so the
    ''' same binding settings can reach another server.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, with no configuration lookup.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface implementation that sends the whole request message over the channel and returns
    ''' the whole response message. EditorBrowsable Advanced hides it from ordinary member lists.
    ''' The channel comes from ClientBase's Channel property.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeJPrjEPortType_insertAeJPrjE(ByVal request As OnlineForms.QUADALIN.insertAeJPrjERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeJPrjEPortType.insertAeJPrjE
        Return MyBase.Channel.insertAeJPrjE(request)
    End Function
    
    ''' <summary>
    ''' Returns only the success member of the response. The parameter takes a 1 suffix because,
    ''' inside a VB function, the function's own name is the local that holds its return value. A
    ''' fault or communication error surfaces as an exception from the channel call.
    ''' </summary>
    Public Function insertAeJPrjE(ByVal insertAeJPrjE1 As OnlineForms.QUADALIN.insertAeJPrjE) As OnlineForms.QUADALIN.success
        ' A fresh request is built per call, so no message state is shared between calls on one
        ' client.
        Dim inValue As OnlineForms.QUADALIN.insertAeJPrjERequest = New OnlineForms.QUADALIN.insertAeJPrjERequest()
        inValue.insertAeJPrjE = insertAeJPrjE1
        ' The cast to the interface is needed because the class's own insertAeJPrjE takes a
        ' payload, not a request, so the interface member can only be reached through the
        ' interface. This dispatches to QUADALIN_insertAeJPrjEPortType_insertAeJPrjE, which
        ' forwards to the channel. The response type is updateAePPhsPredResponse, as the interface
        ' declares.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeJPrjEPortType).insertAeJPrjE(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based counterpart. The task completes with the whole response message, or faults with
    ''' the service or communication error.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeJPrjEPortType_insertAeJPrjEAsync(ByVal request As OnlineForms.QUADALIN.insertAeJPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeJPrjEPortType.insertAeJPrjEAsync
        Return MyBase.Channel.insertAeJPrjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous convenience method, this returns a task of the full response rather
    ''' than its success member. Callers read success after awaiting. The parameter needs no suffix
    ''' here because the method's name differs.
    ''' </summary>
    Public Function insertAeJPrjEAsync(ByVal insertAeJPrjE As OnlineForms.QUADALIN.insertAeJPrjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeJPrjERequest = New OnlineForms.QUADALIN.insertAeJPrjERequest()
        inValue.insertAeJPrjE = insertAeJPrjE
        Return CType(Me,OnlineForms.QUADALIN.insertAeJPrjEPortType).insertAeJPrjEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload of the templateAePProE operation. It has no child elements, only the optional facade
''' attribute, so an instance whose facadeSpecified is False serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAePProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Same Specified convention as in insertAeJPrjE: facade is written only while this is True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Default facade is WORKMGT, sent only when facadeSpecified is True.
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
    ''' Set this to True together with facade; otherwise the attribute is omitted from the request.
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
    ''' Same notification helper as the other payloads; each setter passes its own property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request message for templateAePProE; its payload element is the direct content of the
''' SOAP body.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePProERequest
    
    ''' <summary>
    ''' The single body part in the service namespace. If it is left Nothing, the operation is sent
    ''' without a payload element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePProE As OnlineForms.QUADALIN.templateAePProE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAePProE As OnlineForms.QUADALIN.templateAePProE)
        MyBase.New
        Me.templateAePProE = templateAePProE
    End Sub
End Class

''' <summary>
''' Client proxy for templateAePProE. It follows the same two-layer shape as
''' insertAeJPrjEPortTypeClient: interface members move whole messages, and convenience methods take
''' a bare payload. Its constructors choose configuration, address or binding in the same way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAePProEPortType)
    Implements OnlineForms.QUADALIN.templateAePProEPortType
    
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
    ''' Sends the request message and returns the findAePProEByKeyResponse message, which is the
    ''' response type the interface declares for this operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAePProEPortType_templateAePProE(ByVal request As OnlineForms.QUADALIN.templateAePProERequest) As OnlineForms.QUADALIN.findAePProEByKeyResponse Implements OnlineForms.QUADALIN.templateAePProEPortType.templateAePProE
        Return MyBase.Channel.templateAePProE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload, calls through the interface cast and returns only the aePProE member,
    ''' typed AePProEType. The 1 suffix avoids a clash with the function's implicit return local.
    ''' </summary>
    Public Function templateAePProE(ByVal templateAePProE1 As OnlineForms.QUADALIN.templateAePProE) As OnlineForms.QUADALIN.AePProEType
        Dim inValue As OnlineForms.QUADALIN.templateAePProERequest = New OnlineForms.QUADALIN.templateAePProERequest()
        inValue.templateAePProE = templateAePProE1
        Dim retVal As OnlineForms.QUADALIN.findAePProEByKeyResponse = CType(Me,OnlineForms.QUADALIN.templateAePProEPortType).templateAePProE(inValue)
        Return retVal.aePProE
    End Function
    
    ''' <summary>
    ''' Task-based interface member; it returns the channel's task unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAePProEPortType_templateAePProEAsync(ByVal request As OnlineForms.QUADALIN.templateAePProERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePProEByKeyResponse) Implements OnlineForms.QUADALIN.templateAePProEPortType.templateAePProEAsync
        Return MyBase.Channel.templateAePProEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the task of the whole response, not the unwrapped aePProE, so awaiting code reads
    ''' aePProE itself.
    ''' </summary>
    Public Function templateAePProEAsync(ByVal templateAePProE As OnlineForms.QUADALIN.templateAePProE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePProEByKeyResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAePProERequest = New OnlineForms.QUADALIN.templateAePProERequest()
        inValue.templateAePProE = templateAePProE
        Return CType(Me,OnlineForms.QUADALIN.templateAePProEPortType).templateAePProEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for findAeSComEByDocument. It holds an aeSComE record element, then a list element of
''' sortOrder items, plus the optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSComEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The aeSComE record written first in the payload. Nothing writes no element.
    ''' </summary>
    Private aeSComEField As AeSComEType
    
    ''' <summary>
    ''' While Nothing, no list element is written. Once assigned, the list element holds one
    ''' sortOrder child per entry. Because IsNullable is False, no nil element is produced for a
    ''' Nothing entry.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Unlike the other payloads in this file, the default facade here is SPACE. It is still
        ' sent only when facadeSpecified is True.
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSComE() As AeSComEType
        Get
            Return Me.aeSComEField
        End Get
        Set
            Me.aeSComEField = value
            Me.RaisePropertyChanged("aeSComE")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 puts list after aeSComE. Only assigning a new array raises PropertyChanged;
    ''' changing elements of the stored array raises nothing.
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
    ''' Written as an attribute of the payload element, and only when facadeSpecified is True.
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
    ''' Not serialized itself; the serializer reads it to decide whether to write facade, and sets
    ''' it when reading a facade attribute.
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
''' Named XML type (AnonymousType is not set) for one aeSComE record, split into an attributes
''' element and a details element. It is used by findAeSComEByDocument.aeSComE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSComEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSComETypeAttributes
    
    Private detailsField As AeSComETypeDetails
    
    ''' <summary>
    ''' Order:=0 here and Order:=1 on details make attributes come before details. Either may be
    ''' Nothing, which leaves its element out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSComETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSComETypeDetails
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
    ''' Notification helper shared by this type's two setters.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Flat set of one aeSComE record's values, each held as an AttributeType. No property has an XML
''' attribute, so each one serializes as a child element named after the property. Properties left
''' Nothing are omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSComETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private companyIdField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private address1Field As AttributeType
    
    Private address2Field As AttributeType
    
    Private cityField As AttributeType
    
    Private stateField As AttributeType
    
    Private zipField As AttributeType
    
    Private phoneField As AttributeType
    
    Private faxField As AttributeType
    
    Private internalExternalField As AttributeType
    
    Private tax1ExtAccountField As AttributeType
    
    Private tax1ExtSubcodeField As AttributeType
    
    Private tax2ExtAccountField As AttributeType
    
    Private tax2ExtSubcodeField As AttributeType
    
    Private extTax1AccountField As AttributeType
    
    Private extTax1SubcodeField As AttributeType
    
    Private extTax2AccountField As AttributeType
    
    Private extTax2SubcodeField As AttributeType
    
    Private clearingAccountField As AttributeType
    
    Private clearingSubcodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private activeField As AttributeType
    
    ''' <summary>
    ''' Like every setter in this class, this stores the value and then raises PropertyChanged with
    ''' the exact property name. Bound views depend on that name matching.
    ''' </summary>
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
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
    
    Public Property address1() As AttributeType
        Get
            Return Me.address1Field
        End Get
        Set
            Me.address1Field = value
            Me.RaisePropertyChanged("address1")
        End Set
    End Property
    
    Public Property address2() As AttributeType
        Get
            Return Me.address2Field
        End Get
        Set
            Me.address2Field = value
            Me.RaisePropertyChanged("address2")
        End Set
    End Property
    
    Public Property city() As AttributeType
        Get
            Return Me.cityField
        End Get
        Set
            Me.cityField = value
            Me.RaisePropertyChanged("city")
        End Set
    End Property
    
    Public Property state() As AttributeType
        Get
            Return Me.stateField
        End Get
        Set
            Me.stateField = value
            Me.RaisePropertyChanged("state")
        End Set
    End Property
    
    Public Property zip() As AttributeType
        Get
            Return Me.zipField
        End Get
        Set
            Me.zipField = value
            Me.RaisePropertyChanged("zip")
        End Set
    End Property
    
    Public Property phone() As AttributeType
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
            Me.RaisePropertyChanged("phone")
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
    
    Public Property internalExternal() As AttributeType
        Get
            Return Me.internalExternalField
        End Get
        Set
            Me.internalExternalField = value
            Me.RaisePropertyChanged("internalExternal")
        End Set
    End Property
    
    ''' <summary>
    ''' The tax1Ext, tax2Ext and extTax1/extTax2 pairs are separate members with separate element
    ''' names, so each must be set on its own.
    ''' </summary>
    Public Property tax1ExtAccount() As AttributeType
        Get
            Return Me.tax1ExtAccountField
        End Get
        Set
            Me.tax1ExtAccountField = value
            Me.RaisePropertyChanged("tax1ExtAccount")
        End Set
    End Property
    
    Public Property tax1ExtSubcode() As AttributeType
        Get
            Return Me.tax1ExtSubcodeField
        End Get
        Set
            Me.tax1ExtSubcodeField = value
            Me.RaisePropertyChanged("tax1ExtSubcode")
        End Set
    End Property
    
    Public Property tax2ExtAccount() As AttributeType
        Get
            Return Me.tax2ExtAccountField
        End Get
        Set
            Me.tax2ExtAccountField = value
            Me.RaisePropertyChanged("tax2ExtAccount")
        End Set
    End Property
    
    Public Property tax2ExtSubcode() As AttributeType
        Get
            Return Me.tax2ExtSubcodeField
        End Get
        Set
            Me.tax2ExtSubcodeField = value
            Me.RaisePropertyChanged("tax2ExtSubcode")
        End Set
    End Property
    
    Public Property extTax1Account() As AttributeType
        Get
            Return Me.extTax1AccountField
        End Get
        Set
            Me.extTax1AccountField = value
            Me.RaisePropertyChanged("extTax1Account")
        End Set
    End Property
    
    Public Property extTax1Subcode() As AttributeType
        Get
            Return Me.extTax1SubcodeField
        End Get
        Set
            Me.extTax1SubcodeField = value
            Me.RaisePropertyChanged("extTax1Subcode")
        End Set
    End Property
    
    Public Property extTax2Account() As AttributeType
        Get
            Return Me.extTax2AccountField
        End Get
        Set
            Me.extTax2AccountField = value
            Me.RaisePropertyChanged("extTax2Account")
        End Set
    End Property
    
    Public Property extTax2Subcode() As AttributeType
        Get
            Return Me.extTax2SubcodeField
        End Get
        Set
            Me.extTax2SubcodeField = value
            Me.RaisePropertyChanged("extTax2Subcode")
        End Set
    End Property
    
    Public Property clearingAccount() As AttributeType
        Get
            Return Me.clearingAccountField
        End Get
        Set
            Me.clearingAccountField = value
            Me.RaisePropertyChanged("clearingAccount")
        End Set
    End Property
    
    Public Property clearingSubcode() As AttributeType
        Get
            Return Me.clearingSubcodeField
        End Get
        Set
            Me.clearingSubcodeField = value
            Me.RaisePropertyChanged("clearingSubcode")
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
    ''' Last property of the class. Like the others, it holds an AttributeType, not a Boolean.
    ''' </summary>
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' With no handler attached, RaiseEvent is a no-op, so the record can be filled without any
    ''' listener.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details part of an aeSComE record. It holds only the list of aeSComEUdf entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSComETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSComEUdfListField() As AeSComEUdfType
    
    ''' <summary>
    ''' Having XmlArrayItem but no XmlArray, the property still serializes as a wrapper element
    ''' named aeSComEUdfList, with one aeSComEUdf child per entry. A Nothing array writes no
    ''' wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSComEUdf", IsNullable:=false)>  _
    Public Property aeSComEUdfList() As AeSComEUdfType()
        Get
            Return Me.aeSComEUdfListField
        End Get
        Set
            Me.aeSComEUdfListField = value
            Me.RaisePropertyChanged("aeSComEUdfList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raised only when a new array is assigned; edits to entries inside the array are reported by
    ''' each entry's own PropertyChanged.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named XML type for one aeSComEUdf entry. It mirrors AeSComEType's shape: an attributes element
''' followed by a details element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSComEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSComEUdfTypeAttributes
    
    Private detailsField As AeSComEUdfTypeDetails
    
    ''' <summary>
    ''' Order:=0 and Order:=1 keep attributes before details. A Nothing value leaves its element out
    ''' of the entry.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSComEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSComEUdfTypeDetails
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
    ''' Same notification helper pattern; it fires for attributes and details assignments only.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
