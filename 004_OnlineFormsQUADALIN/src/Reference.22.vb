' Defines a SOAP client for one service operation and the XML-serializable classes that describe a
' consult-invoice record. A caller passes a templateAeKacRequestE to the client wrapper, which
' packs it into a request message, sends it through the ClientBase channel and unwraps the reply.
' The data classes nest: insertAeCpConsultInv holds an AeCpConsultInvType, which splits into a
' flat attributes block of AttributeType values and a details block of four typed arrays. Every
' property setter stores the value and then raises PropertyChanged, so bound views see edits.
' XmlSerializer relies on the Order values, array item names and the facadeSpecified flag to shape
' the XML.
Option Strict On
Option Explicit On

Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System
Imports System.ServiceModel



''' <summary>
''' Typed WCF client whose every call ends on MyBase.Channel. The endpoint, binding and address come
''' from whichever constructor is used. The instance is disposable through ClientBase and is not
''' meant to be shared across threads while it is being opened or closed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeKacRequestEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeKacRequestEPortType)
    Implements OnlineForms.QUADALIN.templateAeKacRequestEPortType
    
    ''' <summary>
    ''' Uses the single client endpoint in configuration that matches the contract, so it fails if
    ''' configuration has none or more than one of them.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the named endpoint element from configuration, which is useful when several
    ''' endpoints share this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration entry but sends to the given
    ''' address string instead of the configured one.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the address can carry identity or headers through
    ''' EndpointAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client wholly in code without reading configuration, so binding settings such as
    ''' timeouts and message size limits must be set on the binding passed in.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract operation, hidden from IntelliSense by
    ''' EditorBrowsable Advanced. It sends the full request message unchanged to the channel, which
    ''' opens the client on first use if it is still created.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeKacRequestEPortType_templateAeKacRequestE(ByVal request As OnlineForms.QUADALIN.templateAeKacRequestERequest) As OnlineForms.QUADALIN.templateAeKacRequestEResponse Implements OnlineForms.QUADALIN.templateAeKacRequestEPortType.templateAeKacRequestE
        Return MyBase.Channel.templateAeKacRequestE(request)
    End Function
    
    ''' <summary>
    ''' Convenience form that takes only the payload. It wraps the payload in a new request message,
    ''' sends it through the interface member above and returns only the aeKacRequestE part of the
    ''' reply, dropping the message wrapper.
    ''' </summary>
    Public Function templateAeKacRequestE(ByVal templateAeKacRequestE1 As OnlineForms.QUADALIN.templateAeKacRequestE) As OnlineForms.QUADALIN.AeKacRequestEType
        Dim inValue As OnlineForms.QUADALIN.templateAeKacRequestERequest = New OnlineForms.QUADALIN.templateAeKacRequestERequest()
        inValue.templateAeKacRequestE = templateAeKacRequestE1
        ' The cast to the contract interface is needed because the implementing method has a
        ' different public name, and a plain call by this name would resolve to this overload
        ' instead.
        Dim retVal As OnlineForms.QUADALIN.templateAeKacRequestEResponse = CType(Me,OnlineForms.QUADALIN.templateAeKacRequestEPortType).templateAeKacRequestE(inValue)
        Return retVal.aeKacRequestE
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit member; it returns the channel's task directly, so
    ''' faults surface when the task is awaited, not when this method returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeKacRequestEPortType_templateAeKacRequestEAsync(ByVal request As OnlineForms.QUADALIN.templateAeKacRequestERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeKacRequestEResponse) Implements OnlineForms.QUADALIN.templateAeKacRequestEPortType.templateAeKacRequestEAsync
        Return MyBase.Channel.templateAeKacRequestEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this does not unwrap the reply: the task yields the whole
    ''' response message, so callers must read aeKacRequestE from it themselves.
    ''' </summary>
    Public Function templateAeKacRequestEAsync(ByVal templateAeKacRequestE As OnlineForms.QUADALIN.templateAeKacRequestE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeKacRequestEResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAeKacRequestERequest = New OnlineForms.QUADALIN.templateAeKacRequestERequest()
        inValue.templateAeKacRequestE = templateAeKacRequestE
        Return CType(Me,OnlineForms.QUADALIN.templateAeKacRequestEPortType).templateAeKacRequestEAsync(inValue)
    End Function
End Class

''' <summary>
''' Anonymous-type root wrapper for the insert message: one aeCpConsultInv element plus an optional
''' facade XML attribute.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCpConsultInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for the record being inserted; it stays Nothing until a caller assigns it, and
    ''' XmlSerializer then writes no element.
    ''' </summary>
    Private aeCpConsultInvField As AeCpConsultInvType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Pairs with facade through the XmlSerializer "Specified" convention: while this is False,
    ''' facade is left out of the XML whatever its value.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' facade starts as PURCHASING, but facadeFieldSpecified stays False, so that default is
        ' not sent until a caller also sets facadeSpecified to True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes this element's position in the sequence; once one element member has an Order,
    ''' XmlSerializer needs one on every element member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpConsultInv() As AeCpConsultInvType
        Get
            Return Me.aeCpConsultInvField
        End Get
        Set
            Me.aeCpConsultInvField = value
            Me.RaisePropertyChanged("aeCpConsultInv")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the wrapper element, not as a child, and only when
    ''' facadeSpecified is True.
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
    ''' XmlIgnore keeps the flag itself out of the XML; it only steers whether facade is written. On
    ''' deserialization XmlSerializer sets it to True when the attribute is present.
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
    ''' Raised after each setter stores its value. RaiseEvent does nothing when no handler is
    ''' attached, so unbound instances pay no cost.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' No equality check is made, so assigning the same value again still notifies. The name passed
    ''' must match the property name exactly for binding to refresh.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A consult-invoice record: a header block of attributes written first (Order 0) and a details
''' block written second (Order 1).
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpConsultInvType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Header values; left Nothing, the attributes element is omitted from the XML.
    ''' </summary>
    Private attributesField As AeCpConsultInvTypeAttributes
    
    ''' <summary>
    ''' Child collections; left Nothing, no details element is written.
    ''' </summary>
    Private detailsField As AeCpConsultInvTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpConsultInvTypeDetails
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
''' Header block of twenty named values, each an AttributeType. These members carry no Order
''' attribute, so they serialize as elements in declaration order. Date and number fields are held
''' as AttributeType like the rest, so no parsing or formatting happens in this class.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpConsultInvTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field starts as Nothing; a Nothing value leaves its element out of the
    ''' serialized header.
    ''' </summary>
    Private transactionNoField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private capitalProgramField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private invoiceDateField As AttributeType
    
    Private submittedDateField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private recordIdField As AttributeType
    
    Private referenceNumField As AttributeType
    
    Private datePayedField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Each property pair below follows one pattern: the getter returns the backing field and the
    ''' setter assigns it, then raises PropertyChanged with the matching name.
    ''' </summary>
    Public Property transactionNo() As AttributeType
        Get
            Return Me.transactionNoField
        End Get
        Set
            Me.transactionNoField = value
            Me.RaisePropertyChanged("transactionNo")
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
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    Public Property capitalProgram() As AttributeType
        Get
            Return Me.capitalProgramField
        End Get
        Set
            Me.capitalProgramField = value
            Me.RaisePropertyChanged("capitalProgram")
        End Set
    End Property
    
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
        End Set
    End Property
    
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            ' The string passed here must stay identical to the property name if the property is
            ' renamed, or bound views will stop refreshing.
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    Public Property invoiceDate() As AttributeType
        Get
            Return Me.invoiceDateField
        End Get
        Set
            Me.invoiceDateField = value
            Me.RaisePropertyChanged("invoiceDate")
        End Set
    End Property
    
    Public Property submittedDate() As AttributeType
        Get
            Return Me.submittedDateField
        End Get
        Set
            Me.submittedDateField = value
            Me.RaisePropertyChanged("submittedDate")
        End Set
    End Property
    
    Public Property invoiceNo() As AttributeType
        Get
            Return Me.invoiceNoField
        End Get
        Set
            Me.invoiceNoField = value
            Me.RaisePropertyChanged("invoiceNo")
        End Set
    End Property
    
    Public Property currCode() As AttributeType
        Get
            Return Me.currCodeField
        End Get
        Set
            Me.currCodeField = value
            Me.RaisePropertyChanged("currCode")
        End Set
    End Property
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
        End Set
    End Property
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Property recordId() As AttributeType
        Get
            Return Me.recordIdField
        End Get
        Set
            Me.recordIdField = value
            Me.RaisePropertyChanged("recordId")
        End Set
    End Property
    
    Public Property referenceNum() As AttributeType
        Get
            Return Me.referenceNumField
        End Get
        Set
            Me.referenceNumField = value
            Me.RaisePropertyChanged("referenceNum")
        End Set
    End Property
    
    ''' <summary>
    ''' The XML element takes its name from the property, datePayed, so renaming the property
    ''' changes the wire format unless an XmlElement name is added.
    ''' </summary>
    Public Property datePayed() As AttributeType
        Get
            Return Me.datePayedField
        End Get
        Set
            Me.datePayedField = value
            Me.RaisePropertyChanged("datePayed")
        End Set
    End Property
    
    Public Property contractTermCode() As AttributeType
        Get
            Return Me.contractTermCodeField
        End Get
        Set
            Me.contractTermCodeField = value
            Me.RaisePropertyChanged("contractTermCode")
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
    
    ''' <summary>
    ''' Last member, so editClerk is the final child element of the attributes block.
    ''' </summary>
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
    
    ''' <summary>
    ''' Copy of the notifier in every class here; each class has its own event, so a handler on the
    ''' parent does not see changes inside nested objects.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details block holding four independent arrays of line types. Each array becomes a wrapper
''' element named after the property, with one child element per entry named by XmlArrayItem.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpConsultInvTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' User-defined field entries. A Nothing array omits its wrapper element, while an empty array
    ''' writes an empty wrapper.
    ''' </summary>
    Private aeCpConsultInvUdfListField() As AeCpConsultInvUdfType
    
    Private aeCpConsultInvAcctListField() As AeCpConsultInvAcctType
    
    Private aeCpConsultInvFundListField() As AeCpConsultInvFundType
    
    Private aeCpConsultInvDListField() As AeCpConsultInvDType
    
    ''' <summary>
    ''' With IsNullable False, a Nothing entry inside the array is skipped rather than written as a
    ''' nil element, so the count sent can be lower than the array length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvUdf", IsNullable:=false)>  _
    Public Property aeCpConsultInvUdfList() As AeCpConsultInvUdfType()
        Get
            Return Me.aeCpConsultInvUdfListField
        End Get
        Set
            ' Replacing the array raises PropertyChanged, but changing an item inside the existing
            ' array does not, since arrays do not notify.
            Me.aeCpConsultInvUdfListField = value
            Me.RaisePropertyChanged("aeCpConsultInvUdfList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvAcct", IsNullable:=false)>  _
    Public Property aeCpConsultInvAcctList() As AeCpConsultInvAcctType()
        Get
            Return Me.aeCpConsultInvAcctListField
        End Get
        Set
            Me.aeCpConsultInvAcctListField = value
            Me.RaisePropertyChanged("aeCpConsultInvAcctList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvFund", IsNullable:=false)>  _
    Public Property aeCpConsultInvFundList() As AeCpConsultInvFundType()
        Get
            Return Me.aeCpConsultInvFundListField
        End Get
        Set
            Me.aeCpConsultInvFundListField = value
            Me.RaisePropertyChanged("aeCpConsultInvFundList")
        End Set
    End Property
    
    ''' <summary>
    ''' Line entries named aeCpConsultInvD in the XML; null items are skipped here as in the other
    ''' three lists.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpConsultInvD", IsNullable:=false)>  _
    Public Property aeCpConsultInvDList() As AeCpConsultInvDType()
        Get
            Return Me.aeCpConsultInvDListField
        End Get
        Set
            Me.aeCpConsultInvDListField = value
            Me.RaisePropertyChanged("aeCpConsultInvDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Only whole-array replacement is reported through this event, not changes to entries.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One user-defined field entry, with the same attributes-then-details shape as the parent record
''' and the same fixed element order.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpConsultInvUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Left Nothing, the attributes element of this entry is not written.
    ''' </summary>
    Private attributesField As AeCpConsultInvUdfTypeAttributes
    
    Private detailsField As AeCpConsultInvUdfTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes, matching the schema sequence the service expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpConsultInvUdfTypeDetails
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
    ''' Same notifier pattern as every other class here; only setter calls raise it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
