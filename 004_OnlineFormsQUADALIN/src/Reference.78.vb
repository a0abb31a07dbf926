' Holds XML-serialisable payload classes and WCF message contracts and client proxies for the SOAP
' operations updateAeUtlCommMeterInv and templateAePReqENotesAePReqE, plus the payload, data and
' message types for findAeCpPrjCompFundByDocument. For each client operation, a caller fills a
' payload object and passes it to the client's public method. That method wraps the payload in its
' ...Request message contract and sends it through the interface implementation to ClientBase's
' Channel, then unwraps the reply message to its single body member. Payload classes raise
' PropertyChanged on every property set, so listeners see each change. Each payload constructor
' sets a default facade, but that attribute reaches the wire only once facadeSpecified is True.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

''' <summary>
''' AnonymousType:=True gives this class no named schema type: it is the inline content of the
''' updateAeUtlCommMeterInv element in the service namespace, and the namespace must match the
''' service's or the payload is not recognised.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeUtlCommMeterInv
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs aeCpUtlCommMeterInv; when it is Nothing, XmlSerializer writes no aeUtlCommMeterInv
    ''' element at all, because the element is not declared nullable.
    ''' </summary>
    Private aeUtlCommMeterInvField As AeUtlCommMeterInvType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so the facade attribute is left out of outgoing XML even though the
    ''' constructor sets facadeField.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' PURCHASING is only a default: it is sent only if facadeSpecified is set True. On
        ' deserialisation it survives when the incoming element has no facade attribute, because
        ' XmlSerializer runs this constructor before reading attributes.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Once any member of a type uses Order, XmlSerializer requires every serialised element member
    ''' of that type to have one, so a new element property here needs Order:=1 or higher.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
    Public Property aeUtlCommMeterInv() As AeUtlCommMeterInvType
        Get
            Return Me.aeUtlCommMeterInvField
        End Get
        Set
            Me.aeUtlCommMeterInvField = value
            ' Raised on every assignment, even when the value is unchanged; the string must match
            ' the property name or bound listeners will not refresh.
            Me.RaisePropertyChanged("aeUtlCommMeterInv")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialised as a facade attribute on the payload element rather than as a child element,
    ''' written as the enum value's text.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not set facadeSpecified; a caller that wants the attribute
            ' sent must set both.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML. XmlSerializer pairs it with facade by the name
    ''' suffix Specified: it writes the attribute only when the flag is True, and sets it True when
    ''' it reads the attribute.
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
    ''' VB's RaiseEvent does nothing when no handler is attached, so setters are safe to call before
    ''' anyone subscribes; the sender is always this instance.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=False puts the body member directly inside the SOAP body with no extra operation
''' wrapper element. EditorBrowsable Advanced hides this class from IntelliSense by default, because
''' callers normally pass only the payload to the client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeUtlCommMeterInvRequest
    
    ''' <summary>
    ''' The only body part, Order 0; its Namespace must agree with the payload's XmlType namespace
    ''' for the service to match the element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeUtlCommMeterInv As OnlineForms.QUADALIN.updateAeUtlCommMeterInv
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets the message be built and filled in one step; the public client method instead uses the
    ''' parameterless constructor and assigns the field.
    ''' </summary>
    Public Sub New(ByVal updateAeUtlCommMeterInv As OnlineForms.QUADALIN.updateAeUtlCommMeterInv)
        MyBase.New
        Me.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv
    End Sub
End Class

''' <summary>
''' Proxy for the update operation. ClientBase creates the underlying channel on first use of
''' Channel and owns it until Close or Abort, so the proxy should be closed, or aborted after a
''' fault, when finished.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeUtlCommMeterInvPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType)
    Implements OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType
    
    ''' <summary>
    ''' Reads the client endpoint for this contract from configuration; ClientBase throws if no
    ''' matching endpoint, or more than one, is configured.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the configuration entry by its name, which helps when several endpoints share this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration entry, but sends to remoteAddress
    ''' instead of the configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file: binding and address are supplied in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface implementation under a different method name, hidden from IntelliSense. It passes
    ''' the full request message straight to the channel; the interface declares the reply as
    ''' updateAePPhsPredResponse, and the public wrapper below relies on that reply type.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_updateAeUtlCommMeterInvPortType_updateAeUtlCommMeterInv(ByVal request As OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType.updateAeUtlCommMeterInv
        Return MyBase.Channel.updateAeUtlCommMeterInv(request)
    End Function
    
    ''' <summary>
    ''' Synchronous entry point. It wraps the payload in a new request, sends it through the
    ''' interface, and returns only the reply's success member, so any other reply content is
    ''' dropped. Service faults and transport errors surface as exceptions from the channel call.
    ''' </summary>
    Public Function updateAeUtlCommMeterInv(ByVal updateAeUtlCommMeterInv1 As OnlineForms.QUADALIN.updateAeUtlCommMeterInv) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest = New OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest()
        inValue.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv1
        ' The cast to the port type routes the call to the interface implementation above; the
        ' public overload here takes a payload, not a request message.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType).updateAeUtlCommMeterInv(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Async counterpart of the hidden method; the returned task completes when the reply arrives
    ''' or faults with the channel's exception.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_updateAeUtlCommMeterInvPortType_updateAeUtlCommMeterInvAsync(ByVal request As OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType.updateAeUtlCommMeterInvAsync
        Return MyBase.Channel.updateAeUtlCommMeterInvAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the whole response message, so the caller reads
    ''' success from the awaited result.
    ''' </summary>
    Public Function updateAeUtlCommMeterInvAsync(ByVal updateAeUtlCommMeterInv As OnlineForms.QUADALIN.updateAeUtlCommMeterInv) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest = New OnlineForms.QUADALIN.updateAeUtlCommMeterInvRequest()
        inValue.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv
        Return CType(Me,OnlineForms.QUADALIN.updateAeUtlCommMeterInvPortType).updateAeUtlCommMeterInvAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for templateAePReqENotesAePReqE; it follows the same pattern as the update payload: one
''' element property, an optional facade attribute, and change notification.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePReqENotesAePReqE
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The aePReqE record is sent as the single child element, Order 0; Nothing means no element is
    ''' written.
    ''' </summary>
    Private aePReqEField As AePReqEType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Defaults to NOTES, and as before it is written only when facadeSpecified is True.
        Me.facadeField = FacadeType.NOTES
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
    Public Property aePReqE() As AePReqEType
        Get
            Return Me.aePReqEField
        End Get
        Set
            Me.aePReqEField = value
            Me.RaisePropertyChanged("aePReqE")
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
    ''' XmlSerializer reads and writes this flag by naming convention; set it True to send the NOTES
    ''' default or any other facade value.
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
''' Unwrapped request message for the template operation, with the payload as its only body member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAePReqENotesAePReqERequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePReqENotesAePReqE As OnlineForms.QUADALIN.templateAePReqENotesAePReqE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAePReqENotesAePReqE As OnlineForms.QUADALIN.templateAePReqENotesAePReqE)
        MyBase.New
        Me.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE
    End Sub
End Class

''' <summary>
''' Unwrapped reply message; its single body member aePReqENotes is what the synchronous client
''' method hands back.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAePReqENotesAePReqEResponse
    
    ''' <summary>
    ''' Read straight from the SOAP body in the service namespace; it is Nothing if the reply
    ''' carries no such element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePReqENotes As AePReqENotesType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePReqENotes As AePReqENotesType)
        MyBase.New
        Me.aePReqENotes = aePReqENotes
    End Sub
End Class

''' <summary>
''' Proxy for the template operation, with the same constructor choices and channel ownership as the
''' update proxy.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePReqENotesAePReqEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAePReqENotesAePReqEPortType)
    Implements OnlineForms.QUADALIN.templateAePReqENotesAePReqEPortType
    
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
    ''' Hidden interface implementation that forwards the request message to the channel unchanged.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_templateAePReqENotesAePReqEPortType_templateAePReqENotesAePReqE(ByVal request As OnlineForms.QUADALIN.templateAePReqENotesAePReqERequest) As OnlineForms.QUADALIN.templateAePReqENotesAePReqEResponse Implements OnlineForms.QUADALIN.templateAePReqENotesAePReqEPortType.templateAePReqENotesAePReqE
        Return MyBase.Channel.templateAePReqENotesAePReqE(request)
    End Function
    
    ''' <summary>
    ''' Builds the request around the payload, calls through the interface cast, and returns just
    ''' aePReqENotes from the reply.
    ''' </summary>
    Public Function templateAePReqENotesAePReqE(ByVal templateAePReqENotesAePReqE1 As OnlineForms.QUADALIN.templateAePReqENotesAePReqE) As OnlineForms.QUADALIN.AePReqENotesType
        Dim inValue As OnlineForms.QUADALIN.templateAePReqENotesAePReqERequest = New OnlineForms.QUADALIN.templateAePReqENotesAePReqERequest()
        inValue.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE1
        Dim retVal As OnlineForms.QUADALIN.templateAePReqENotesAePReqEResponse = CType(Me,OnlineForms.QUADALIN.templateAePReqENotesAePReqEPortType).templateAePReqENotesAePReqE(inValue)
        Return retVal.aePReqENotes
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_templateAePReqENotesAePReqEPortType_templateAePReqENotesAePReqEAsync(ByVal request As OnlineForms.QUADALIN.templateAePReqENotesAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAePReqENotesAePReqEResponse) Implements OnlineForms.QUADALIN.templateAePReqENotesAePReqEPortType.templateAePReqENotesAePReqEAsync
        Return MyBase.Channel.templateAePReqENotesAePReqEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a task of the full response message; after awaiting, read aePReqENotes from the
    ''' result.
    ''' </summary>
    Public Function templateAePReqENotesAePReqEAsync(ByVal templateAePReqENotesAePReqE As OnlineForms.QUADALIN.templateAePReqENotesAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAePReqENotesAePReqEResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAePReqENotesAePReqERequest = New OnlineForms.QUADALIN.templateAePReqENotesAePReqERequest()
        inValue.templateAePReqENotesAePReqE = templateAePReqENotesAePReqE
        Return CType(Me,OnlineForms.QUADALIN.templateAePReqENotesAePReqEPortType).templateAePReqENotesAePReqEAsync(inValue)
    End Function
End Class

''' <summary>
''' Search payload for findAeCpPrjCompFundByDocument: an AeCpPrjCompFundType record as the criteria,
''' an optional list of sort directions, and a facade attribute that defaults to CP.
''' </summary>
<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class findAeCpPrjCompFundByDocument
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCpPrjCompFundField As AeCpPrjCompFundType
    
    ''' <summary>
    ''' Backs list; assigning a new array raises PropertyChanged, but changing entries inside the
    ''' existing array does not.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' CP is sent only when facadeSpecified is True, like the other payloads' facade defaults.
        Me.facadeField = FacadeType.CP
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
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
    ''' Written as a list wrapper element after the criteria element (Order 1), with one sortOrder
    ''' child for each entry. Because IsNullable is False, Nothing entries produce no element and a
    ''' Nothing array omits the wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute([Order]:=1),  _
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
''' A named schema type rather than an anonymous one, so the same class serves as the search
''' criteria in the find payload and as each result item in the find response.
''' </summary>
<System.Serializable(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeCpPrjCompFundType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCpPrjCompFundTypeAttributes
    
    Private detailsField As AeCpPrjCompFundTypeDetails
    
    ''' <summary>
    ''' Attributes come first (Order 0) and details second (Order 1); XmlSerializer expects that
    ''' element order on read and writes it on output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Order]:=0)>  _
    Public Property attributes() As AeCpPrjCompFundTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Order]:=1)>  _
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds twelve fields, each typed AttributeType; without XML attributes, each property is
''' serialised as a child element named after the property.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeCpPrjCompFundTypeAttributes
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
    ''' budgetPercent is an AttributeType like every field here, so this class applies no numeric
    ''' type or range check to it.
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
    
    Public Property lockedYn() As AttributeType
        Get
            Return Me.lockedYnField
        End Get
        Set
            Me.lockedYnField = value
            Me.RaisePropertyChanged("lockedYn")
        End Set
    End Property
    
    ''' <summary>
    ''' startDate and endDate are both plain AttributeType values; nothing in this class relates one
    ''' to the other.
    ''' </summary>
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
''' Declares no serialisable members. A non-null instance is written as an empty details element,
''' and XmlSerializer skips any child content it does not recognise when reading it.
''' </summary>
<System.Serializable(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeCpPrjCompFundTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped request message whose only body member is the find payload.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpPrjCompFundByDocumentRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCpPrjCompFundByDocument As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAeCpPrjCompFundByDocument As OnlineForms.QUADALIN.findAeCpPrjCompFundByDocument)
        MyBase.New
        Me.findAeCpPrjCompFundByDocument = findAeCpPrjCompFundByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped reply message for the find operation, carrying the matching records as one array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpPrjCompFundByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is read from an aeCpPrjCompFund item element. The array can be Nothing when
    ''' the reply has no list element, so check it before iterating.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjCompFund", IsNullable:=false)>  _
    Public aeCpPrjCompFundList() As OnlineForms.QUADALIN.AeCpPrjCompFundType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference as it is; later changes made through that reference show up
    ''' in this message.
    ''' </summary>
    Public Sub New(ByVal aeCpPrjCompFundList() As OnlineForms.QUADALIN.AeCpPrjCompFundType)
        MyBase.New
        Me.aeCpPrjCompFundList = aeCpPrjCompFundList
    End Sub
End Class
