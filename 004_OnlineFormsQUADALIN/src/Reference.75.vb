' Option Strict On rejects implicit narrowing and late binding, so every conversion in the file,
' such as the interface cast in the client's wrapper methods, has to be written explicitly. The
' file defines a service client and a set of XML-serializable message classes. The client lets
' ClientBase create the channel and offers one remote operation in two forms: one takes and
' returns the request and response wrappers, the other builds the wrapper itself, with a
' synchronous and a Task-based variant of each. The data classes form a tree: an insert wrapper
' holds a record, a record holds attributes and details, and details hold an array of UDF records
' that split the same way. Every data setter raises PropertyChanged, so bound views can follow
' edits. XmlSerializer reads the attribute markup to choose element names, element order and
' whether the optional facade attribute is written.
Option Strict On
Option Explicit On



''' <summary>
''' Proxy for the service contract. ClientBase owns the channel and its lifetime, so an instance
''' should be closed or disposed once calls are finished. The constructors only choose where the
''' binding and address come from.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class templateAeCApiPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.templateAeCApiPrjEPortType)
    Implements OnlineForms.QUADALIN.templateAeCApiPrjEPortType
    
    ''' <summary>
    ''' Takes the binding and address from the application configuration, which must hold an
    ''' endpoint for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint entry from configuration when the file holds more than one for this
    ''' contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding from the named configuration entry and replaces its address with the given
    ''' URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration file, because both the binding and the address are supplied in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation that works with whole message wrappers. EditorBrowsable
    ''' Advanced hides it from the default IntelliSense view so callers pick the unwrapped overload
    ''' instead. Both synchronous paths end up in this member, which forwards unchanged to the
    ''' channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeCApiPrjEPortType_templateAeCApiPrjE(ByVal request As OnlineForms.QUADALIN.templateAeCApiPrjERequest) As OnlineForms.QUADALIN.templateAeCApiPrjEResponse Implements OnlineForms.QUADALIN.templateAeCApiPrjEPortType.templateAeCApiPrjE
        Return MyBase.Channel.templateAeCApiPrjE(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload: it wraps the payload in a new request, sends it through the interface
    ''' member above and returns only the aeCApiPrjE part of the response. Any other response
    ''' content is dropped.
    ''' </summary>
    Public Function templateAeCApiPrjE(ByVal templateAeCApiPrjE1 As OnlineForms.QUADALIN.templateAeCApiPrjE) As OnlineForms.QUADALIN.AeCApiPrjEType
        Dim inValue As OnlineForms.QUADALIN.templateAeCApiPrjERequest = New OnlineForms.QUADALIN.templateAeCApiPrjERequest()
        inValue.templateAeCApiPrjE = templateAeCApiPrjE1
        ' The implementing method has a different public name, so the cast to the contract
        ' interface is what sends the call to the member that implements it and on to the channel.
        Dim retVal As OnlineForms.QUADALIN.templateAeCApiPrjEResponse = CType(Me,OnlineForms.QUADALIN.templateAeCApiPrjEPortType).templateAeCApiPrjE(inValue)
        Return retVal.aeCApiPrjE
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the wrapper-level call. It returns the channel's task as is,
    ''' without awaiting it, so completion and faults are seen by whoever awaits the result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_templateAeCApiPrjEPortType_templateAeCApiPrjEAsync(ByVal request As OnlineForms.QUADALIN.templateAeCApiPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiPrjEResponse) Implements OnlineForms.QUADALIN.templateAeCApiPrjEPortType.templateAeCApiPrjEAsync
        Return MyBase.Channel.templateAeCApiPrjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this one returns the whole response wrapper rather than
    ''' just aeCApiPrjE, so callers read that member after awaiting.
    ''' </summary>
    Public Function templateAeCApiPrjEAsync(ByVal templateAeCApiPrjE As OnlineForms.QUADALIN.templateAeCApiPrjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.templateAeCApiPrjEResponse)
        Dim inValue As OnlineForms.QUADALIN.templateAeCApiPrjERequest = New OnlineForms.QUADALIN.templateAeCApiPrjERequest()
        inValue.templateAeCApiPrjE = templateAeCApiPrjE
        Return CType(Me,OnlineForms.QUADALIN.templateAeCApiPrjEPortType).templateAeCApiPrjEAsync(inValue)
    End Function
End Class

''' <summary>
''' Root wrapper for the insert message. AnonymousType marks it as the content of an element whose
''' type is declared inline in the schema. It holds one record plus the optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeUtlCommMeterInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record being sent. While it is null, XmlSerializer omits the element.
    ''' </summary>
    Private aeUtlCommMeterInvField As AeUtlCommMeterInvType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer writes the facade attribute only while this flag is True. A new instance
    ''' starts with False, so setting facade alone does not put it on the wire. When reading XML,
    ''' the serializer sets the flag to True if the attribute was present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' PURCHASING is only the in-memory default. With facadeFieldSpecified still False it is
        ' not serialized, so the receiver gets no facade attribute unless the caller also sets
        ' facadeSpecified.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes this element as the first child. XmlSerializer requires that once one element
    ''' member uses Order, all of them do.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeUtlCommMeterInv() As AeUtlCommMeterInvType
        Get
            Return Me.aeUtlCommMeterInvField
        End Get
        Set
            Me.aeUtlCommMeterInvField = value
            ' Raises the event on every assignment, including one that stores the same value, so
            ' handlers may see notifications with no real change.
            Me.RaisePropertyChanged("aeUtlCommMeterInv")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the wrapper element, not as a child element, and only when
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
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer pairs it with facade by its
    ''' name pattern, property name followed by Specified.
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
    ''' The string passed in must match a property name exactly, because bindings use it to look up
    ''' the changed value. In VB, RaiseEvent does nothing when no handler is attached, so this is
    ''' harmless on an unobserved instance.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type for one record. It serializes as attributes then details, in the order fixed
''' by Order 0 and 1. The same two-part shape is repeated for the UDF records further down.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the record's scalar values. A null value leaves the attributes element out of the XML.
    ''' </summary>
    Private attributesField As AeUtlCommMeterInvTypeAttributes
    
    ''' <summary>
    ''' Holds the nested UDF list. A null value leaves the details element out.
    ''' </summary>
    Private detailsField As AeUtlCommMeterInvTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUtlCommMeterInvTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUtlCommMeterInvTypeDetails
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
''' Container of 22 values, each typed as AttributeType. No member carries an XmlElement attribute,
''' so each child element is named after its property exactly as spelled, with this casing. A
''' property left null is omitted from the output rather than written as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Only the field is private. The XML name comes from the public property transNo, not from
    ''' this field.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    Private invoiceDateField As AttributeType
    
    Private utilityTypeField As AttributeType
    
    Private meterNoField As AttributeType
    
    Private uomField As AttributeType
    
    Private amountField As AttributeType
    
    Private billedDateField As AttributeType
    
    Private billingStartDateField As AttributeType
    
    Private billingEndDateField As AttributeType
    
    Private usageAmountField As AttributeType
    
    Private meterReadingField As AttributeType
    
    Private billDemandField As AttributeType
    
    Private actDemandField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private billedYnField As AttributeType
    
    Private markupField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private billingPeriodField As AttributeType
    
    ''' <summary>
    ''' Renaming a property here changes both its XML element name and the string passed to
    ''' RaisePropertyChanged, so the schema and any binding paths have to change along with it.
    ''' </summary>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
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
    
    ''' <summary>
    ''' invoiceDate and the other date-like members are still AttributeType, not a date type, so any
    ''' formatting or parsing happens wherever AttributeType is defined or used.
    ''' </summary>
    Public Property invoiceDate() As AttributeType
        Get
            Return Me.invoiceDateField
        End Get
        Set
            Me.invoiceDateField = value
            Me.RaisePropertyChanged("invoiceDate")
        End Set
    End Property
    
    Public Property utilityType() As AttributeType
        Get
            Return Me.utilityTypeField
        End Get
        Set
            Me.utilityTypeField = value
            Me.RaisePropertyChanged("utilityType")
        End Set
    End Property
    
    Public Property meterNo() As AttributeType
        Get
            Return Me.meterNoField
        End Get
        Set
            Me.meterNoField = value
            Me.RaisePropertyChanged("meterNo")
        End Set
    End Property
    
    Public Property uom() As AttributeType
        Get
            Return Me.uomField
        End Get
        Set
            Me.uomField = value
            Me.RaisePropertyChanged("uom")
        End Set
    End Property
    
    Public Property amount() As AttributeType
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            Me.RaisePropertyChanged("amount")
        End Set
    End Property
    
    Public Property billedDate() As AttributeType
        Get
            Return Me.billedDateField
        End Get
        Set
            Me.billedDateField = value
            Me.RaisePropertyChanged("billedDate")
        End Set
    End Property
    
    Public Property billingStartDate() As AttributeType
        Get
            Return Me.billingStartDateField
        End Get
        Set
            Me.billingStartDateField = value
            Me.RaisePropertyChanged("billingStartDate")
        End Set
    End Property
    
    Public Property billingEndDate() As AttributeType
        Get
            Return Me.billingEndDateField
        End Get
        Set
            Me.billingEndDateField = value
            Me.RaisePropertyChanged("billingEndDate")
        End Set
    End Property
    
    Public Property usageAmount() As AttributeType
        Get
            Return Me.usageAmountField
        End Get
        Set
            Me.usageAmountField = value
            Me.RaisePropertyChanged("usageAmount")
        End Set
    End Property
    
    Public Property meterReading() As AttributeType
        Get
            Return Me.meterReadingField
        End Get
        Set
            Me.meterReadingField = value
            Me.RaisePropertyChanged("meterReading")
        End Set
    End Property
    
    Public Property billDemand() As AttributeType
        Get
            Return Me.billDemandField
        End Get
        Set
            Me.billDemandField = value
            Me.RaisePropertyChanged("billDemand")
        End Set
    End Property
    
    Public Property actDemand() As AttributeType
        Get
            Return Me.actDemandField
        End Get
        Set
            Me.actDemandField = value
            Me.RaisePropertyChanged("actDemand")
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
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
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
    ''' billedYn follows the same pattern: it holds an AttributeType, and nothing in this class
    ''' limits what value it carries.
    ''' </summary>
    Public Property billedYn() As AttributeType
        Get
            Return Me.billedYnField
        End Get
        Set
            Me.billedYnField = value
            Me.RaisePropertyChanged("billedYn")
        End Set
    End Property
    
    Public Property markup() As AttributeType
        Get
            Return Me.markupField
        End Get
        Set
            Me.markupField = value
            Me.RaisePropertyChanged("markup")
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
    
    ''' <summary>
    ''' billingPeriod is the last declared member. Because no Order is given, its position relative
    ''' to the other children follows the declaration order that the serializer reflects.
    ''' </summary>
    Public Property billingPeriod() As AttributeType
        Get
            Return Me.billingPeriodField
        End Get
        Set
            Me.billingPeriodField = value
            Me.RaisePropertyChanged("billingPeriod")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds only the repeating UDF list. Anonymous, so its type is declared inline under the record's
''' details element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Array field. Replacing one item inside the array raises no PropertyChanged, and only
    ''' assigning a new array notifies.
    ''' </summary>
    Private aeUtlCommMeterInvUdfListField() As AeUtlCommMeterInvUdfType
    
    ''' <summary>
    ''' Serialized as a container element named aeUtlCommMeterInvUdfList, with one
    ''' aeUtlCommMeterInvUdf child per item. For example, a two-item array gives one list element
    ''' with two children. IsNullable False means null items are not written as nil elements, and a
    ''' null array leaves the container out entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUtlCommMeterInvUdf", IsNullable:=false)>  _
    Public Property aeUtlCommMeterInvUdfList() As AeUtlCommMeterInvUdfType()
        Get
            Return Me.aeUtlCommMeterInvUdfListField
        End Get
        Set
            Me.aeUtlCommMeterInvUdfListField = value
            Me.RaisePropertyChanged("aeUtlCommMeterInvUdfList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type for one UDF entry. It follows the same attributes-then-details layout and
''' Order 0 and 1 rule as the record type above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The entry's own values, written as the first child element when not null.
    ''' </summary>
    Private attributesField As AeUtlCommMeterInvUdfTypeAttributes
    
    ''' <summary>
    ''' The entry's nested part, written second when not null.
    ''' </summary>
    Private detailsField As AeUtlCommMeterInvUdfTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUtlCommMeterInvUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUtlCommMeterInvUdfTypeDetails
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
    ''' Same notification helper as in the other classes. The name strings passed to it are literal,
    ''' so they must be kept in step with the property names by hand.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
