' Defines the SOAP message contracts and XML-serializable data types that a WCF client uses to
' call insert, find-by-key, find-by-document and template operations on a web service. Each
' request contract carries one operation object as its whole, unwrapped message body, and the two
' response contracts each carry one record read back from the reply. An operation object holds its
' payload plus a facade attribute, whose default is set in its constructor but is only written
' when the matching facadeSpecified flag is True. Record types are split into an attributes
' element and a details element, serialized in that order. Every XML data type raises
' PropertyChanged from each setter, so data-bound views see edits made through the properties.
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class insertAePWkaERequest
    
    ''' <summary>
    ''' Because the contract is not wrapped, this member's element is placed directly in the SOAP
    ''' body with no operation wrapper around it. Its namespace must match the service schema for
    ''' the service to recognise the element. Order 0 marks it as the first and only body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePWkaE As insertAePWkaE
    
    ''' <summary>
    ''' Leaves the body field Nothing, so a caller using this constructor must assign insertAePWkaE
    ''' before the message is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given operation object by reference, so later edits to that object before the
    ''' send are reflected in the message.
    ''' </summary>
    Public Sub New(ByVal insertAePWkaE As insertAePWkaE)
        MyBase.New
        Me.insertAePWkaE = insertAePWkaE
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class insertAePWkaE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to insert; it stays Nothing until assigned, and XmlSerializer leaves a null
    ''' element out, so the operation element would then carry only its facade attribute.
    ''' </summary>
    Private aePWkaEField As AePWkaEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Backing flag for the XmlSerializer "Specified" pattern: a member named facadeSpecified
    ''' controls whether facade is written, and on reading the serializer sets it to True when the
    ''' attribute is present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' WORKMGT becomes the in-memory default, but facadeFieldSpecified stays False. The attribute
    ''' is therefore not sent unless a caller also sets facadeSpecified to True; assigning facade
    ''' alone does not change the flag.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaE() As AePWkaEType
        Get
            Return Me.aePWkaEField
        End Get
        Set
            Me.aePWkaEField = value
            ' Raised after the field is assigned, so a handler that reads aePWkaE sees the new
            ' value. There is no equality check, so the event also fires when the same value is
            ' assigned again.
            Me.RaisePropertyChanged("aePWkaE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on the operation element rather than as a child element. It
    ''' is emitted only while facadeSpecified is True.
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
    ''' XmlIgnore keeps the flag itself out of the XML. Its name alone ties it to facade, so
    ''' renaming either property breaks the pairing.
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
    ''' RaiseEvent does nothing when no handler is attached, so setters can call this at any time.
    ''' The string must match the property name exactly, because bindings compare it against the
    ''' names they watch.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A payment application record, serialized as an attributes element followed by a details element.
''' It is a named schema type rather than an anonymous one, which lets insertAeCpPayApp refer to it
''' as its payload type.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCpPayAppTypeAttributes
    
    Private detailsField As AeCpPayAppTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Both element properties carry an Order. XmlSerializer requires that once one element member
    ''' in a class has an Order, every element member does, so any element added here needs one too.
    ''' Reading also expects attributes before details.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpPayAppTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpPayAppTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers receive this instance as sender, so one handler can serve several records and tell
    ''' them apart.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request contract for looking up one record by key. As with the other unwrapped contracts, the
''' operation element itself forms the SOAP body.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePProEByKeyRequest
    
    ''' <summary>
    ''' Holds the lookup operation. Its namespace and Order 0 must agree with the service
    ''' description, or the service cannot bind the body to the operation.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePProEByKey As OnlineForms.MiviRa.findAePProEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAePProEByKey As OnlineForms.MiviRa.findAePProEByKey)
        MyBase.New
        Me.findAePProEByKey = findAePProEByKey
    End Sub
End Class

''' <summary>
''' Reply contract for the key lookup. The deserializer builds it and fills its single body member
''' from the reply.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePProEByKeyResponse
    
    ''' <summary>
    ''' The record found by the service. The parameterless constructor leaves it Nothing, and the
    ''' deserializer assigns it from the reply body element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePProE As OnlineForms.MiviRa.AePProEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller or test build a reply directly around an existing record without going through
    ''' XML.
    ''' </summary>
    Public Sub New(ByVal aePProE As OnlineForms.MiviRa.AePProEType)
        MyBase.New
        Me.aePProE = aePProE
    End Sub
End Class

''' <summary>
''' Operation element for inserting a payment application. Its structure matches insertAePWkaE, but
''' its default facade differs.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCpPayApp
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The payment application to insert. It must be assigned before sending, or the operation
    ''' element is written without a payload.
    ''' </summary>
    Private aeCpPayAppField As AeCpPayAppType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' PURCHASING is the default facade here. Like the other operation types, this default is only
    ''' sent when facadeSpecified is set to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpPayApp() As AeCpPayAppType
        Get
            Return Me.aeCpPayAppField
        End Get
        Set
            Me.aeCpPayAppField = value
            Me.RaisePropertyChanged("aeCpPayApp")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute of the insertAeCpPayApp element when facadeSpecified is True;
    ''' otherwise it is absent from the XML whatever value it holds.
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
    ''' Must be set to True by the caller for the PURCHASING default, or any other assigned facade,
    ''' to reach the service.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request contract for the template operation, which returns a blank AeCpConsultInvType. Its
''' operation element has no payload, only the optional facade attribute.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCpConsultInvRequest
    
    ''' <summary>
    ''' The template operation object; the body member's namespace must match the reply side for the
    ''' exchange to resolve.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCpConsultInv As OnlineForms.MiviRa.templateAeCpConsultInv
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal templateAeCpConsultInv As OnlineForms.MiviRa.templateAeCpConsultInv)
        MyBase.New
        Me.templateAeCpConsultInv = templateAeCpConsultInv
    End Sub
End Class

''' <summary>
''' Reply contract for the template request. The service's record arrives in aeCpConsultInv.
''' </summary>
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCpConsultInvResponse
    
    ''' <summary>
    ''' Filled by the deserializer with the record the service returns. A caller can edit it and
    ''' then use it as a payload for another call.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCpConsultInv As OnlineForms.MiviRa.AeCpConsultInvType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCpConsultInv As OnlineForms.MiviRa.AeCpConsultInvType)
        MyBase.New
        Me.aeCpConsultInv = aeCpConsultInv
    End Sub
End Class

''' <summary>
''' Field set of a payment application. Each property becomes a child element named after the
''' property and holding an AttributeType. AnonymousType means the schema defines this type inline
''' under AeCpPayAppType's attributes element, not as a shared named type.
''' </summary>
<System.Serializable(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPayAppTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field here is an AttributeType reference that starts as Nothing. Unset fields are left
    ''' out of the XML, so a caller fills in only the fields it means to send.
    ''' </summary>
    Private payAppNoField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private capitalProgramField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contractNoField As AttributeType
    
    Private payAppDateField As AttributeType
    
    Private submittedDateField As AttributeType
    
    Private payAppRefNoField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private recordIdField As AttributeType
    
    Private referenceNumField As AttributeType
    
    Private datePayedField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' None of these properties has an explicit XmlElement Order. Adding an Order to only one of
    ''' them would make XmlSerializer reject the class, since it then requires an Order on every
    ''' element member.
    ''' </summary>
    Public Property payAppNo() As AttributeType
        Get
            Return Me.payAppNoField
        End Get
        Set
            Me.payAppNoField = value
            Me.RaisePropertyChanged("payAppNo")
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
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    ''' <summary>
    ''' Dates are held as AttributeType like every other field, so no date parsing or formatting
    ''' happens in this class.
    ''' </summary>
    Public Property payAppDate() As AttributeType
        Get
            Return Me.payAppDateField
        End Get
        Set
            Me.payAppDateField = value
            Me.RaisePropertyChanged("payAppDate")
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
    
    Public Property payAppRefNo() As AttributeType
        Get
            Return Me.payAppRefNoField
        End Get
        Set
            Me.payAppRefNoField = value
            Me.RaisePropertyChanged("payAppRefNo")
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
    ''' The last field of the set; a new field added after it follows the same pattern of a backing
    ''' field, a property and a change event.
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
    
    ''' <summary>
    ''' Shared by all twenty properties of this class. Each setter passes its own property name,
    ''' which must stay in step if a property is renamed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Operation element for the key lookup. It carries an AePProEKeyType key and a facade attribute
''' that defaults to WORKMGT.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePProEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The key used for the lookup. Left Nothing, the lookup is sent with no key element.
    ''' </summary>
    Private aePProEKeyField As AePProEKeyType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same default-then-Specified rule as the other operation types: WORKMGT is only sent after
    ''' facadeSpecified is set to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePProEKey() As AePProEKeyType
        Get
            Return Me.aePProEKeyField
        End Get
        Set
            Me.aePProEKeyField = value
            Me.RaisePropertyChanged("aePProEKey")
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
    ''' Set to True to send the facade with the lookup; when it is False the service sees no facade
    ''' attribute at all.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Operation element for the template request. It declares no element members, so its serialized
''' form is an empty element whose only possible content is the facade attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCpConsultInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Defaults to PURCHASING, matching insertAeCpPayApp, which posts the same area's records.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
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
    ''' Because the element has no other content, leaving this False sends a completely empty
    ''' templateAeCpConsultInv element.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Key type for the lookup, with a single string field written as an attribute of the key element.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePProEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private proposalField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Written as the proposal attribute. A Nothing value leaves the attribute out, while an empty
    ''' string writes it with an empty value, so these two cases reach the service differently.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property proposal() As String
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A department-style record with the same attributes-then-details layout as AeCpPayAppType. It
''' serves both as the search document in findAeSDepEByDocument and as a named type other elements
''' can use.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSDepEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSDepETypeAttributes
    
    Private detailsField As AeSDepETypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 fix the element sequence to attributes then details, both when writing and
    ''' when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSDepETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSDepETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Placing the event after the properties has no effect on behaviour. Only the order of the
    ''' properties matters for serialization.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Operation element for searching by document. A caller passes a whole AeSDepEType as the search
''' document together with an optional sort list. The facade attribute defaults to SPACE, sent only
''' when facadeSpecified is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class findAeSDepEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The search document. Fields left Nothing in its attributes are omitted from the XML rather
    ''' than sent as empty values.
    ''' </summary>
    Private aeSDepEField As AeSDepEType
    
    ''' <summary>
    ''' Sort specification, kept as an array. Nothing means no sort list is sent.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' SPACE is the default facade for this search; as elsewhere, it is inert until
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSDepE() As AeSDepEType
        Get
            Return Me.aeSDepEField
        End Get
        Set
            Me.aeSDepEField = value
            Me.RaisePropertyChanged("aeSDepE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized after aeSDepE as a list wrapper element containing one sortOrder child per entry,
    ''' in array order. A Nothing array omits the wrapper, and an empty array writes an empty one.
    ''' Because IsNullable is False, Nothing entries are skipped instead of being written as nil
    ''' elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' The array is stored by reference. Changes the caller later makes to its elements do
            ' not raise PropertyChanged; only replacing the whole array does.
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
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Field set of an AeSDepEType record: each property becomes an AttributeType child element.
''' AnonymousType means it is defined inline under the record's attributes element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeSDepETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like all fields here, it starts as Nothing and is omitted from the XML until assigned, which
    ''' lets a search document constrain only the fields that are set.
    ''' </summary>
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private activeField As AttributeType
    
    Private hatchColorField As AttributeType
    
    Private hatchPatternField As AttributeType
    
    Private densityField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private assetActivityCodeField As AttributeType
    
    ''' <summary>
    ''' No explicit Order on any element here. Adding one to a single property would require adding
    ''' it to all of them.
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
    
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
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
    ''' Held as an AttributeType, not a Boolean, so no conversion happens in this class; its value
    ''' is whatever the AttributeType carries.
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
    
    Public Property hatchColor() As AttributeType
        Get
            Return Me.hatchColorField
        End Get
        Set
            Me.hatchColorField = value
            Me.RaisePropertyChanged("hatchColor")
        End Set
    End Property
    
    Public Property hatchPattern() As AttributeType
        Get
            Return Me.hatchPatternField
        End Get
        Set
            Me.hatchPatternField = value
            Me.RaisePropertyChanged("hatchPattern")
        End Set
    End Property
    
    Public Property density() As AttributeType
        Get
            Return Me.densityField
        End Get
        Set
            Me.densityField = value
            Me.RaisePropertyChanged("density")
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
    ''' The last field in this set; new fields follow the same backing-field, property and
    ''' change-event pattern.
    ''' </summary>
    Public Property assetActivityCode() As AttributeType
        Get
            Return Me.assetActivityCodeField
        End Get
        Set
            Me.assetActivityCodeField = value
            Me.RaisePropertyChanged("assetActivityCode")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details part of an AeSDepEType, holding the list of aeSDepEUdf entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeSDepETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned; a Nothing array omits the list element entirely.
    ''' </summary>
    Private aeSDepEUdfListField() As AeSDepEUdfType
    
    ''' <summary>
    ''' With no XmlArray attribute, the wrapper element takes the property name aeSDepEUdfList and
    ''' each entry is written as aeSDepEUdf. IsNullable False skips Nothing entries instead of
    ''' writing nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSDepEUdf", IsNullable:=false)>  _
    Public Property aeSDepEUdfList() As AeSDepEUdfType()
        Get
            Return Me.aeSDepEUdfListField
        End Get
        Set
            ' Stores the caller's array itself, so element edits made afterwards are not
            ' announced; only assigning a new array raises the event.
            Me.aeSDepEUdfListField = value
            Me.RaisePropertyChanged("aeSDepEUdfList")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One entry in the details list, built with the same attributes-then-details split as its parent
''' record, so the structure nests one level deeper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSDepEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSDepEUdfTypeAttributes
    
    Private detailsField As AeSDepEUdfTypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 keep attributes before details inside each list entry, matching the order used
    ''' by the enclosing record.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSDepEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSDepEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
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
    ''' First of the two parts of an AeSCtrEType, written before details as Order 0 requires.
    ''' </summary>
    Private attributesField As AeSCtrETypeAttributes
    
    Private detailsField As AeSCtrETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSCtrETypeAttributes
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
    Public Property details() As AeSCtrETypeDetails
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
    ''' PropertyChangedEvent is the hidden field Visual Basic declares for the PropertyChanged
    ''' event. Reading it directly gives the same result as RaiseEvent, written out by hand.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local means the null check and the call use the same delegate,
        ' even if handlers are removed from another thread in between.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the field is Nothing and the call is skipped, so setting a property
        ' on an unbound instance is only a field assignment.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
