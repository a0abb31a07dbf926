' Defines the SOAP message types and the WCF client proxy for the findAePWkaEByDocument operation,
' plus a findAeCApiConEByKey request body and the nested AeCApiConEType record shape. A caller
' fills a findAePWkaEByDocument body. The client wraps it in a findAePWkaEByDocumentRequest, sends
' it over the ClientBase channel and unwraps the AePWkaEType array from the reply. Each data class
' raises PropertyChanged from every setter, so instances can be data-bound. XmlSerializer
' attributes set element names, element order and which members become XML attributes, and each
' facade attribute is written only when its matching Specified flag is True.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' AnonymousType makes this map to an inline schema type rather than a named one, so it appears
''' only as the content of the findAePWkaEByDocument body element, with children in the Order given
''' on each property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePWkaEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Search object written as the first child element; when it is Nothing, XmlSerializer leaves
    ''' the element out entirely.
    ''' </summary>
    Private aePWkaEField As AePWkaEType
    
    ''' <summary>
    ''' Sort entries written second, as a "list" wrapper holding one "sortOrder" element per entry;
    ''' a Nothing array omits the wrapper, and with IsNullable false, Nothing entries are skipped
    ''' rather than written as nil elements.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Defaults to WORKMGT, but the value is serialized only while facadeSpecified is True;
    ''' otherwise the attribute is left off the request, so this default never reaches the wire on
    ''' its own.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' Companion flag that XmlSerializer finds through the memberSpecified naming convention: False
    ''' suppresses the facade attribute on output, and on input the serializer sets it True when the
    ''' attribute is present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaE() As AePWkaEType
        Get
            Return Me.aePWkaEField
        End Get
        Set
            ' Stores the reference as given; later changes made inside the AePWkaEType object
            ' raise no notification from this class.
            Me.aePWkaEField = value
            ' Raised on every assignment, even when the new value equals the old one, so listeners
            ' can see repeated notifications.
            Me.RaisePropertyChanged("aePWkaE")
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
            ' Only replacing the whole array passes through here; writing to an element of the
            ' stored array raises no PropertyChanged.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Returns the field even while facadeSpecified is False, so reading WORKMGT here does
            ' not mean the value will be sent.
            Return Me.facadeField
        End Get
        Set
            ' Setting facade leaves facadeSpecified unchanged, so a new value is still not
            ' serialized until a caller also sets that flag True.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML itself; it only steers whether facade is
            ' emitted.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Each setter raises this with a literal property name string, which must match the property
    ''' exactly for bindings to refresh.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when there are no subscribers, so no Nothing check is needed;
        ' handlers run synchronously on the thread that performed the set.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePWkaEByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePWkaEByDocument As findAePWkaEByDocument
    
    '''<remarks/>
    Public Sub New()
        ' Leaves the body member Nothing; both wrapper methods in the client assign it right after
        ' constructing the request.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAePWkaEByDocument As findAePWkaEByDocument)
        MyBase.New
        ' Because the message contract is unwrapped, this object is placed directly in the SOAP
        ' body as its only member, under the same XML namespace as the data types.
        Me.findAePWkaEByDocument = findAePWkaEByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePWkaEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePWkaE", IsNullable:=false)>  _
    Public aePWkaEList() As AePWkaEType
    
    '''<remarks/>
    Public Sub New()
        ' Used when WCF builds the reply object; aePWkaEList is then filled from the message body.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aePWkaEList() As AePWkaEType)
        MyBase.New
        ' The array is the single body member: one element holding an aePWkaE element for each
        ' returned record.
        Me.aePWkaEList = aePWkaEList
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAePWkaEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAePWkaEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAePWkaEByDocumentPortType
    
    ''' <summary>
    ''' Takes binding and address from the application configuration, relying on it to define a
    ''' single endpoint for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint element from configuration, for when several endpoints for this
    ''' contract exist.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named endpoint's binding and behaviors but replaces its address with the given URI
    ''' string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but an EndpointAddress can also carry identity and address
    ''' headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code, without reading endpoint configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation that sends the full request message; EditorBrowsable
    ''' Advanced keeps it out of normal IntelliSense lists so callers use the simpler overload
    ''' below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePWkaEByDocumentPortType_findAePWkaEByDocument(ByVal request As OnlineForms.QUADALIN.findAePWkaEByDocumentRequest) As OnlineForms.QUADALIN.findAePWkaEByDocumentResponse Implements OnlineForms.QUADALIN.findAePWkaEByDocumentPortType.findAePWkaEByDocument
        ' The first call through Channel opens the client if it has not been opened yet.
        Return MyBase.Channel.findAePWkaEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload: takes only the body object, builds the request message around it, and
    ''' returns just the record array, so callers never handle the message contract types.
    ''' </summary>
    Public Function findAePWkaEByDocument(ByVal findAePWkaEByDocument1 As OnlineForms.QUADALIN.findAePWkaEByDocument) As OnlineForms.QUADALIN.AePWkaEType()
        Dim inValue As OnlineForms.QUADALIN.findAePWkaEByDocumentRequest = New OnlineForms.QUADALIN.findAePWkaEByDocumentRequest()
        inValue.findAePWkaEByDocument = findAePWkaEByDocument1
        ' Casting Me to the port type routes the call through the explicit implementation above,
        ' so both entry points share one path to the channel; service faults and communication
        ' errors surface here as exceptions.
        Dim retVal As OnlineForms.QUADALIN.findAePWkaEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAePWkaEByDocumentPortType).findAePWkaEByDocument(inValue)
        ' Only the array is returned; the rest of the response object is discarded.
        Return retVal.aePWkaEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAePWkaEByDocumentPortType_findAePWkaEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAePWkaEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePWkaEByDocumentResponse) Implements OnlineForms.QUADALIN.findAePWkaEByDocumentPortType.findAePWkaEByDocumentAsync
        ' Returns the channel's Task without awaiting it; the caller observes completion and any
        ' fault through that task.
        Return MyBase.Channel.findAePWkaEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns a task of the whole
    ''' findAePWkaEByDocumentResponse, so callers must read aePWkaEList from the result themselves.
    ''' </summary>
    Public Function findAePWkaEByDocumentAsync(ByVal findAePWkaEByDocument As OnlineForms.QUADALIN.findAePWkaEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAePWkaEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAePWkaEByDocumentRequest = New OnlineForms.QUADALIN.findAePWkaEByDocumentRequest()
        inValue.findAePWkaEByDocument = findAePWkaEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAePWkaEByDocumentPortType).findAePWkaEByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCApiConEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Key object sent as the only child element of this body; omitted from the XML when Nothing.
    ''' </summary>
    Private aeCApiConEKeyField As AeCApiConEKeyType
    
    ''' <summary>
    ''' Defaults to PURCHASING, unlike the WORKMGT default in findAePWkaEByDocument, but the value
    ''' is likewise serialized only while facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING
    
    ''' <summary>
    ''' Set True to emit facade; the serializer also sets it True when it reads a body that carries
    ''' the attribute.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiConEKey() As AeCApiConEKeyType
        Get
            Return Me.aeCApiConEKeyField
        End Get
        Set
            Me.aeCApiConEKeyField = value
            Me.RaisePropertyChanged("aeCApiConEKey")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' As in the other request body, reading PURCHASING here says nothing about whether the
            ' attribute will be written.
            Return Me.facadeField
        End Get
        Set
            ' This setter does not touch facadeSpecified; callers that need the value sent must
            ' set both.
            Me.facadeField = value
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
    
    ''' <summary>
    ''' Each class declares its own event and helper because these classes inherit only from Object
    ''' and share no base type.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as a String although the attribute's schema type is xs:integer, so the digits pass
    ''' through without conversion to a .NET numeric type; it is written as an XML attribute, not an
    ''' element.
    ''' </summary>
    Private tranxNoField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property tranxNo() As String
        Get
            Return Me.tranxNoField
        End Get
        Set
            ' No format check happens here; whatever string is assigned is what the serializer
            ' receives.
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Scalar values of the record, written first as an "attributes" element.
    ''' </summary>
    Private attributesField As AeCApiConETypeAttributes
    
    ''' <summary>
    ''' Child collections of the record, written second as a "details" element.
    ''' </summary>
    Private detailsField As AeCApiConETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiConETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiConETypeDetails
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field in this class holds an AttributeType and maps to a child element named after its
    ''' property; since no property sets Order, XmlSerializer writes them in declaration order, and
    ''' fields that are Nothing are left out.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    Private invoiceDateField As AttributeType
    
    Private latePayAmtField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private templateCodeConField As AttributeType
    
    Private templateTranxNoField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private clerkField As AttributeType
    
    Private summaryBillNoField As AttributeType
    
    Private statusField As AttributeType
    
    Private autoGenFlagField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private adjustmentNoField As AttributeType
    
    Private adjustmentDateField As AttributeType
    
    Private referenceNumField As AttributeType
    
    ''' <summary>
    ''' Amounts and dates here are AttributeType values like every other field, not Decimal or Date,
    ''' so any numeric or date parsing depends on code that reads AttributeType.
    ''' </summary>
    Private totalAmountField As AttributeType
    
    Private invReceivedDateField As AttributeType
    
    Private summaryAmountField As AttributeType
    
    Private entClerkField As AttributeType
    
    Private entDateField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceNo() As AttributeType
        Get
            Return Me.invoiceNoField
        End Get
        Set
            Me.invoiceNoField = value
            Me.RaisePropertyChanged("invoiceNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceDate() As AttributeType
        Get
            Return Me.invoiceDateField
        End Get
        Set
            Me.invoiceDateField = value
            Me.RaisePropertyChanged("invoiceDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property latePayAmt() As AttributeType
        Get
            Return Me.latePayAmtField
        End Get
        Set
            Me.latePayAmtField = value
            Me.RaisePropertyChanged("latePayAmt")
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
    Public Property templateCodeCon() As AttributeType
        Get
            Return Me.templateCodeConField
        End Get
        Set
            Me.templateCodeConField = value
            Me.RaisePropertyChanged("templateCodeCon")
        End Set
    End Property
    
    '''<remarks/>
    Public Property templateTranxNo() As AttributeType
        Get
            Return Me.templateTranxNoField
        End Get
        Set
            Me.templateTranxNoField = value
            Me.RaisePropertyChanged("templateTranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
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
    Public Property clerk() As AttributeType
        Get
            Return Me.clerkField
        End Get
        Set
            Me.clerkField = value
            Me.RaisePropertyChanged("clerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property summaryBillNo() As AttributeType
        Get
            Return Me.summaryBillNoField
        End Get
        Set
            Me.summaryBillNoField = value
            Me.RaisePropertyChanged("summaryBillNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property status() As AttributeType
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
            Me.RaisePropertyChanged("status")
        End Set
    End Property
    
    '''<remarks/>
    Public Property autoGenFlag() As AttributeType
        Get
            Return Me.autoGenFlagField
        End Get
        Set
            Me.autoGenFlagField = value
            Me.RaisePropertyChanged("autoGenFlag")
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
    Public Property adjustmentNo() As AttributeType
        Get
            Return Me.adjustmentNoField
        End Get
        Set
            Me.adjustmentNoField = value
            Me.RaisePropertyChanged("adjustmentNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjustmentDate() As AttributeType
        Get
            Return Me.adjustmentDateField
        End Get
        Set
            Me.adjustmentDateField = value
            Me.RaisePropertyChanged("adjustmentDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property referenceNum() As AttributeType
        Get
            Return Me.referenceNumField
        End Get
        Set
            Me.referenceNumField = value
            Me.RaisePropertyChanged("referenceNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property totalAmount() As AttributeType
        Get
            Return Me.totalAmountField
        End Get
        Set
            Me.totalAmountField = value
            Me.RaisePropertyChanged("totalAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invReceivedDate() As AttributeType
        Get
            Return Me.invReceivedDateField
        End Get
        Set
            Me.invReceivedDateField = value
            Me.RaisePropertyChanged("invReceivedDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property summaryAmount() As AttributeType
        Get
            Return Me.summaryAmountField
        End Get
        Set
            Me.summaryAmountField = value
            Me.RaisePropertyChanged("summaryAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entClerk() As AttributeType
        Get
            Return Me.entClerkField
        End Get
        Set
            Me.entClerkField = value
            Me.RaisePropertyChanged("entClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entDate() As AttributeType
        Get
            Return Me.entDateField
        End Get
        Set
            Me.entDateField = value
            Me.RaisePropertyChanged("entDate")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter above passes a literal name; renaming a property without updating its string
    ''' silently breaks change notification for that property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Entries written inside an "aeCApiConDList" wrapper as one "aeCApiConD" element each; a
    ''' Nothing array omits the wrapper, and Nothing entries are skipped.
    ''' </summary>
    Private aeCApiConDListField() As AeCApiConDType
    
    ''' <summary>
    ''' Entries written inside an "aeCApiConEUdfList" wrapper as one "aeCApiConEUdf" element each,
    ''' after the aeCApiConDList wrapper.
    ''' </summary>
    Private aeCApiConEUdfListField() As AeCApiConEUdfType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConD", IsNullable:=false)>  _
    Public Property aeCApiConDList() As AeCApiConDType()
        Get
            Return Me.aeCApiConDListField
        End Get
        Set
            ' The array reference is stored as given; replacing an element inside it raises no
            ' notification.
            Me.aeCApiConDListField = value
            Me.RaisePropertyChanged("aeCApiConDList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConEUdf", IsNullable:=false)>  _
    Public Property aeCApiConEUdfList() As AeCApiConEUdfType()
        Get
            Return Me.aeCApiConEUdfListField
        End Get
        Set
            Me.aeCApiConEUdfListField = value
            Me.RaisePropertyChanged("aeCApiConEUdfList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same attributes-then-details shape as AeCApiConEType, one level down; each instance appears
    ''' as an aeCApiConD item in the parent's aeCApiConDList.
    ''' </summary>
    Private attributesField As AeCApiConDTypeAttributes
    
    ''' <summary>
    ''' Written second, after attributes, as a "details" element; left out when Nothing.
    ''' </summary>
    Private detailsField As AeCApiConDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiConDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiConDTypeDetails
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
    ''' Raises synchronously to any subscribers; with none attached, RaiseEvent does nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
