' Defines XML-serializable message classes for two web-service operations and a WCF client for one
' of them. A caller builds an updateAeCApiConE payload, and the client wraps it in an
' updateAeCApiConERequest message and sends it over the ClientBase channel. For a synchronous call
' the client hands back the success member of the reply. The insertAeAstLeaseInv payload nests an
' AeAstLeaseInvType, which has a flat attributes block and a details block holding arrays of row
' and user-field records, each split again into attributes and details. Every data class
' implements INotifyPropertyChanged the same way: each setter stores its value and then raises
' PropertyChanged with the property's name.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Payload for the update operation. XmlSerializer treats it as an inline (anonymous) schema type
''' in the service namespace, holding one record element plus an optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCApiConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for the single record element; it stays Nothing until a caller assigns it, and
    ''' while Nothing no element is written.
    ''' </summary>
    Private aeCApiConEField As AeCApiConEType
    
    ''' <summary>
    ''' Holds the facade value; the constructor gives it a default, but whether it reaches the XML
    ''' depends on facadeFieldSpecified.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, so a fresh instance writes no facade attribute until the caller sets
    ''' facadeSpecified to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Order 0 fixes this element's position. XmlSerializer requires Order on every element member
    ''' once any member has it, so any new element member here needs its own Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiConE() As AeCApiConEType
        Get
            Return Me.aeCApiConEField
        End Get
        Set
            Me.aeCApiConEField = value
            ' Raised after the store, so a handler that reads the property sees the new value;
            ' there is no equality check, so assigning the same value again still raises the
            ' event.
            Me.RaisePropertyChanged("aeCApiConE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on the payload element, not as a child element, and only when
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
    ''' XmlSerializer pairs a public Boolean named after another member plus Specified with that
    ''' member. When it is False on write, the facade attribute is left out, and on read it is set
    ''' True if the attribute was present. XmlIgnore keeps the flag itself out of the XML.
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
    ''' VB backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in the class calls this; the name passed must match the property name exactly
    ''' for bound listeners to refresh the right value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local before the test means a handler removed on another
        ' thread between the check and the call cannot leave the invocation calling Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, and the event is not raised.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Sets the facade default by writing the field directly, so no PropertyChanged is raised
    ''' during construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Example: New updateAeCApiConE() has facade PURCHASING and facadeSpecified False, so
        ' serialization writes no facade attribute. Setting facadeSpecified = True afterwards
        ' makes the attribute appear with PURCHASING's XML value.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
End Class

''' <summary>
''' Message contract for the update call. IsWrapped False means the SOAP body carries the
''' updateAeCApiConE element directly, with no extra wrapper element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCApiConERequest
    
    ''' <summary>
    ''' Sole body member, placed first in the SOAP body under the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCApiConE As updateAeCApiConE
    
    ''' <summary>
    ''' Leaves the body member Nothing; the client's updateAeCApiConE fills the field after
    ''' construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given payload reference in the body member, so later changes to that payload
    ''' object are seen by this request.
    ''' </summary>
    Public Sub New(ByVal updateAeCApiConE As updateAeCApiConE)
        MyBase.New
        Me.updateAeCApiConE = updateAeCApiConE
    End Sub
End Class

''' <summary>
''' WCF client proxy for the update operation. Each call goes through the ClientBase channel, which
''' opens on first use; the caller is responsible for closing or aborting the client when done.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCApiConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeCApiConEPortType)
    Implements OnlineForms.MiviRa.updateAeCApiConEPortType
    
    ''' <summary>
    ''' Uses the client endpoint for this contract from configuration; this overload depends on the
    ''' config file defining exactly one such endpoint.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a configured endpoint by its name, which is needed when the config defines several
    ''' endpoints for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and behaviors from the named endpoint but replaces its address with
    ''' remoteAddress, given as a URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the address is an EndpointAddress, which can also carry
    ''' identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code from the given binding and address, with no configuration
    ''' entry needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the contract's synchronous operation. EditorBrowsable Advanced
    ''' hides it from IntelliSense, steering callers to the payload-based overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCApiConEPortType_updateAeCApiConE(ByVal request As OnlineForms.MiviRa.updateAeCApiConERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeCApiConEPortType.updateAeCApiConE
        ' Channel is the typed proxy created by ClientBase. The call blocks until the reply is
        ' received and deserialized, and SOAP faults or transport errors surface here as
        ' exceptions.
        Return MyBase.Channel.updateAeCApiConE(request)
    End Function
    
    ''' <summary>
    ''' Takes the bare payload instead of a message contract. It wraps the payload in a new request,
    ''' sends it, and returns only the success member of the reply.
    ''' </summary>
    Public Function updateAeCApiConE(ByVal updateAeCApiConE1 As OnlineForms.MiviRa.updateAeCApiConE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeCApiConERequest = New OnlineForms.MiviRa.updateAeCApiConERequest()
        inValue.updateAeCApiConE = updateAeCApiConE1
        ' The cast to the interface routes the call to the explicit implementation above, which
        ' forwards it to the channel.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeCApiConEPortType).updateAeCApiConE(inValue)
        ' Any other members of the response message are dropped; only success reaches the caller.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation, also hidden from IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCApiConEPortType_updateAeCApiConEAsync(ByVal request As OnlineForms.MiviRa.updateAeCApiConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeCApiConEPortType.updateAeCApiConEAsync
        ' Returns the channel's task without awaiting it; the caller awaits it to obtain the
        ' reply.
        Return MyBase.Channel.updateAeCApiConEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response task rather than unwrapping
    ''' success, so callers must read success from the awaited result themselves.
    ''' </summary>
    Public Function updateAeCApiConEAsync(ByVal updateAeCApiConE As OnlineForms.MiviRa.updateAeCApiConE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeCApiConERequest = New OnlineForms.MiviRa.updateAeCApiConERequest()
        inValue.updateAeCApiConE = updateAeCApiConE
        ' Routes through the interface cast the same way as the synchronous path, reaching the
        ' explicit async implementation.
        Return CType(Me,OnlineForms.MiviRa.updateAeCApiConEPortType).updateAeCApiConEAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the insert operation, with the same shape as updateAeCApiConE: one record element
''' and an optional facade attribute governed by facadeSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeAstLeaseInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Top-level record to insert; its attributes and details sub-objects are written inside it in
    ''' that order.
    ''' </summary>
    Private aeAstLeaseInvField As AeAstLeaseInvType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' False by default, so the facade attribute is omitted unless the caller opts in.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeAstLeaseInv() As AeAstLeaseInvType
        Get
            Return Me.aeAstLeaseInvField
        End Get
        Set
            Me.aeAstLeaseInvField = value
            Me.RaisePropertyChanged("aeAstLeaseInv")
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
    ''' Follows the same Specified convention as in updateAeCApiConE: True writes facade, and False
    ''' omits it.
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
    ''' Uses the same pattern of copying to a local and then invoking, so an unsubscribe on another
    ''' thread cannot cause a call on Nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' The default here is MP rather than the PURCHASING used by updateAeCApiConE. As there, the
    ''' default appears in the XML only once facadeSpecified is True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.MP
    End Sub
End Class

''' <summary>
''' Named schema type for the insert record, unlike its two anonymous parts. Each part is a separate
''' object that stays Nothing until assigned, and a part left as Nothing is not written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAstLeaseInvType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeAstLeaseInvTypeAttributes
    
    Private detailsField As AeAstLeaseInvTypeDetails
    
    ''' <summary>
    ''' The attributes block is written first (Order 0) and the details block second (Order 1), so
    ''' the XML always keeps this sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAstLeaseInvTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAstLeaseInvTypeDetails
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
    ''' Shared by both setters; it follows the same null-safe raising pattern as the payload
    ''' classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Flat block of fields for the record. Each property is an AttributeType with no XmlElement
''' attribute, so it is written as a child element named after the property and skipped while
''' Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAstLeaseInvTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field starts as Nothing, so only the fields a caller sets appear in the outgoing XML.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private lseInvoiceNoField As AttributeType
    
    Private invoiceDateField As AttributeType
    
    Private leaseNoField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private longDescField As AttributeType
    
    Private orgTranxNoField As AttributeType
    
    Private origInvoiceDateField As AttributeType
    
    Private origInvoiceNoField As AttributeType
    
    Private adjAmountField As AttributeType
    
    Private assetTagField As AttributeType
    
    Private frequencyField As AttributeType
    
    Private meterIdField As AttributeType
    
    Private meterReadingOutField As AttributeType
    
    Private meterReadingInField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private startDateField As AttributeType
    
    Private meterReadingDateField As AttributeType
    
    Private endDateField As AttributeType
    
    ''' <summary>
    ''' All setters below share one pattern: store the value, then raise PropertyChanged with the
    ''' literal property name. That string must be changed in step if a property is renamed.
    ''' </summary>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    Public Property lseInvoiceNo() As AttributeType
        Get
            Return Me.lseInvoiceNoField
        End Get
        Set
            Me.lseInvoiceNoField = value
            Me.RaisePropertyChanged("lseInvoiceNo")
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
    
    Public Property leaseNo() As AttributeType
        Get
            Return Me.leaseNoField
        End Get
        Set
            Me.leaseNoField = value
            Me.RaisePropertyChanged("leaseNo")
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
    
    Public Property orgTranxNo() As AttributeType
        Get
            Return Me.orgTranxNoField
        End Get
        Set
            Me.orgTranxNoField = value
            Me.RaisePropertyChanged("orgTranxNo")
        End Set
    End Property
    
    Public Property origInvoiceDate() As AttributeType
        Get
            Return Me.origInvoiceDateField
        End Get
        Set
            Me.origInvoiceDateField = value
            Me.RaisePropertyChanged("origInvoiceDate")
        End Set
    End Property
    
    Public Property origInvoiceNo() As AttributeType
        Get
            Return Me.origInvoiceNoField
        End Get
        Set
            Me.origInvoiceNoField = value
            Me.RaisePropertyChanged("origInvoiceNo")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as an AttributeType like every other field, so no numeric parsing or range check
    ''' happens in this class.
    ''' </summary>
    Public Property adjAmount() As AttributeType
        Get
            Return Me.adjAmountField
        End Get
        Set
            Me.adjAmountField = value
            Me.RaisePropertyChanged("adjAmount")
        End Set
    End Property
    
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    Public Property frequency() As AttributeType
        Get
            Return Me.frequencyField
        End Get
        Set
            Me.frequencyField = value
            Me.RaisePropertyChanged("frequency")
        End Set
    End Property
    
    Public Property meterId() As AttributeType
        Get
            Return Me.meterIdField
        End Get
        Set
            Me.meterIdField = value
            Me.RaisePropertyChanged("meterId")
        End Set
    End Property
    
    Public Property meterReadingOut() As AttributeType
        Get
            Return Me.meterReadingOutField
        End Get
        Set
            Me.meterReadingOutField = value
            Me.RaisePropertyChanged("meterReadingOut")
        End Set
    End Property
    
    Public Property meterReadingIn() As AttributeType
        Get
            Return Me.meterReadingInField
        End Get
        Set
            Me.meterReadingInField = value
            Me.RaisePropertyChanged("meterReadingIn")
        End Set
    End Property
    
    ''' <summary>
    ''' The name strings passed to RaisePropertyChanged are literals. A mismatch with the property
    ''' name would notify listeners about a property that does not exist.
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
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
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
    
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    Public Property meterReadingDate() As AttributeType
        Get
            Return Me.meterReadingDateField
        End Get
        Set
            Me.meterReadingDateField = value
            Me.RaisePropertyChanged("meterReadingDate")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Used by all the setters above; with no subscribers, assignments only store values.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Container for two repeating lists belonging to the record. Each list is an array written as a
''' wrapper element named after the property, with one item element per entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAstLeaseInvTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Arrays are held by reference, so changing an element in place raises no PropertyChanged;
    ''' only assigning a new array does.
    ''' </summary>
    Private aeAstLeaseInvRListField() As AeAstLeaseInvRType
    
    Private aeAstLeaseInvUdfListField() As AeAstLeaseInvUdfType
    
    ''' <summary>
    ''' Items are written as aeAstLeaseInvR elements. IsNullable False means Nothing entries are
    ''' skipped rather than written as nil elements; for example, three entries with the middle one
    ''' Nothing yield a wrapper with two children. A Nothing array omits the wrapper entirely.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAstLeaseInvR", IsNullable:=false)>  _
    Public Property aeAstLeaseInvRList() As AeAstLeaseInvRType()
        Get
            Return Me.aeAstLeaseInvRListField
        End Get
        Set
            Me.aeAstLeaseInvRListField = value
            Me.RaisePropertyChanged("aeAstLeaseInvRList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same array rules as the row list, with items named aeAstLeaseInvUdf.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAstLeaseInvUdf", IsNullable:=false)>  _
    Public Property aeAstLeaseInvUdfList() As AeAstLeaseInvUdfType()
        Get
            Return Me.aeAstLeaseInvUdfListField
        End Get
        Set
            Me.aeAstLeaseInvUdfListField = value
            Me.RaisePropertyChanged("aeAstLeaseInvUdfList")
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
''' Named type for one entry of aeAstLeaseInvRList, split like AeAstLeaseInvType into attributes
''' (Order 0) and details (Order 1).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAstLeaseInvRType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeAstLeaseInvRTypeAttributes
    
    Private detailsField As AeAstLeaseInvRTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAstLeaseInvRTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Written after attributes; like attributes, it is omitted while Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAstLeaseInvRTypeDetails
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
''' Flat fields for one row. As in AeAstLeaseInvTypeAttributes, each AttributeType property becomes
''' a child element named after it and is omitted while Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAstLeaseInvRTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This tranxNo and the parent record's tranxNo are separate objects; nothing in this class
    ''' ties a row to its parent's value.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private rateTypeField As AttributeType
    
    Private rateField As AttributeType
    
    Private rateSeqField As AttributeType
    
    Private unitCostField As AttributeType
    
    Private quantityField As AttributeType
    
    Private subtotalField As AttributeType
    
    Private rateClassField As AttributeType
    
    Private leaseLineNoField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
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
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Property rateType() As AttributeType
        Get
            Return Me.rateTypeField
        End Get
        Set
            Me.rateTypeField = value
            Me.RaisePropertyChanged("rateType")
        End Set
    End Property
    
    Public Property rate() As AttributeType
        Get
            Return Me.rateField
        End Get
        Set
            Me.rateField = value
            Me.RaisePropertyChanged("rate")
        End Set
    End Property
    
    Public Property rateSeq() As AttributeType
        Get
            Return Me.rateSeqField
        End Get
        Set
            Me.rateSeqField = value
            Me.RaisePropertyChanged("rateSeq")
        End Set
    End Property
    
    Public Property unitCost() As AttributeType
        Get
            Return Me.unitCostField
        End Get
        Set
            Me.unitCostField = value
            Me.RaisePropertyChanged("unitCost")
        End Set
    End Property
    
    Public Property quantity() As AttributeType
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
            Me.RaisePropertyChanged("quantity")
        End Set
    End Property
    
    ''' <summary>
    ''' Nothing here computes subtotal from unitCost and quantity; the caller sets each of the three
    ''' independently.
    ''' </summary>
    Public Property subtotal() As AttributeType
        Get
            Return Me.subtotalField
        End Get
        Set
            Me.subtotalField = value
            Me.RaisePropertyChanged("subtotal")
        End Set
    End Property
    
    Public Property rateClass() As AttributeType
        Get
            Return Me.rateClassField
        End Get
        Set
            Me.rateClassField = value
            Me.RaisePropertyChanged("rateClass")
        End Set
    End Property
    
    Public Property leaseLineNo() As AttributeType
        Get
            Return Me.leaseLineNoField
        End Get
        Set
            Me.leaseLineNoField = value
            Me.RaisePropertyChanged("leaseLineNo")
        End Set
    End Property
    
    Public Property adjTranxNo() As AttributeType
        Get
            Return Me.adjTranxNoField
        End Get
        Set
            Me.adjTranxNoField = value
            Me.RaisePropertyChanged("adjTranxNo")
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
    
    ''' <summary>
    ''' Uses the same copy-then-invoke pattern, so setters on a row with no listeners only store
    ''' values.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAstLeaseInvRTypeDetails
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
''' Named type for one entry of aeAstLeaseInvUdfList, with the same attributes-then-details layout
''' as the other record types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAstLeaseInvUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeAstLeaseInvUdfTypeAttributes
    
    Private detailsField As AeAstLeaseInvUdfTypeDetails
    
    ''' <summary>
    ''' Order 0 and Order 1 keep attributes ahead of details in the XML, matching the layout of the
    ''' parent record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAstLeaseInvUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAstLeaseInvUdfTypeDetails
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
    ''' Raises PropertyChanged for both properties of this entry, following the same null-safe
    ''' pattern as every other class here.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
