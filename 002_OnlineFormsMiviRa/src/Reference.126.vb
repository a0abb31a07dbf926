''' <summary>
''' Defines the SOAP message contracts and XML record types that a client proxy uses to talk to a
''' remote web service. The request and response classes are unwrapped message contracts that put
''' one body part straight into the SOAP body. The record classes are shaped for XmlSerializer: an
''' outer type holds an attributes object and then a details object, the attributes object holds one
''' AttributeType per column, and the details object holds nested lists or nothing. Every setter in
''' the serializable classes stores its value and then raises PropertyChanged. The operation bodies
''' carry an optional facade XML attribute that is sent only when its facadeSpecified flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeBZoneCodeByDocumentResponse
    
    ''' <summary>
    ''' Because the contract is unwrapped, this array is the whole SOAP body of the reply. Each
    ''' entry is read and written as an aeBZoneCode element, and Nothing entries are skipped rather
    ''' than sent as nil. If the reply has no list element, the field stays Nothing instead of
    ''' becoming an empty array, so callers must check for Nothing before looping.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeBZoneCode", IsNullable:=false)>  _
    Public aeBZoneCodeList() As AeBZoneCodeType
    
    ''' <summary>
    ''' The serializer needs this parameterless constructor to create the message before it fills
    ''' aeBZoneCodeList from the reply. Until then the list is Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Used when a message is built in code. It stores the caller's array reference without copying
    ''' it, so changing that array before the message is sent changes what is sent.
    ''' </summary>
    Public Sub New(ByVal aeBZoneCodeList() As AeBZoneCodeType)
        MyBase.New
        Me.aeBZoneCodeList = aeBZoneCodeList
    End Sub
End Class

''' <summary>
''' Request message for the insertAeCApiE operation. Because IsWrapped is false, the insertAeCApiE
''' object becomes the body element itself, with no extra element named after the operation around
''' it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeCApiERequest
    
    ''' <summary>
    ''' Order 0 makes this the first body part. As the only part, it is the entire request payload,
    ''' and a Nothing value sends an empty body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCApiE As insertAeCApiE
    
    ''' <summary>
    ''' Lets the serializer create an empty request. A caller using it must set insertAeCApiE before
    ''' sending, or the body is empty.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's object by reference. Edits made to it after construction still show up
    ''' in the request.
    ''' </summary>
    Public Sub New(ByVal insertAeCApiE As insertAeCApiE)
        MyBase.New
        Me.insertAeCApiE = insertAeCApiE
    End Sub
End Class

''' <summary>
''' Named schema type for one AeBZoneCodeC record. It is not anonymous, so other elements in the
''' same namespace can refer to it by type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until set. A Nothing attributes object is left out of the XML rather than written as
    ''' an empty element.
    ''' </summary>
    Private attributesField As AeBZoneCodeCTypeAttributes
    
    Private detailsField As AeBZoneCodeCTypeDetails
    
    ''' <summary>
    ''' Order 0 and Order 1 put attributes before details in the XML. The serializer uses these
    ''' numbers rather than the order of the properties in code, so changing them changes the wire
    ''' format the service expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBZoneCodeCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Raised after the field is stored, so a handler that reads the property sees the new
            ' value. There is no equality check, so assigning the same object again still raises
            ' the event.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBZoneCodeCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' As with attributes, this fires on every assignment, including assignments of
            ' Nothing.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Satisfies INotifyPropertyChanged so the record can be bound to UI controls. Only the setters
    ''' in this class raise it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class calls this with a hard-coded property name. If a property is
    ''' renamed, its string must be renamed too, or listeners filtering on the name will stop seeing
    ''' updates. RaiseEvent does nothing when no handler is attached, so there is no null check.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Body of the insert request: the record to insert, plus an optional facade attribute on the same
''' element. AnonymousType marks it as an inline schema type tied to its element, not a reusable
''' named type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCApiE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to send. It is Nothing until the caller assigns it.
    ''' </summary>
    Private aeCApiEField As AeCApiEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts as False, so the PURCHASING default set in the constructor is held back from the XML
    ''' until a caller sets facadeSpecified to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Gives facade a starting value of PURCHASING. This only affects what the property returns,
    ''' because sending the attribute still depends on facadeSpecified.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' The single child element of the insert body, at Order 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiE() As AeCApiEType
        Get
            Return Me.aeCApiEField
        End Get
        Set
            Me.aeCApiEField = value
            Me.RaisePropertyChanged("aeCApiE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute on this element, not as a child element. For example, setting
    ''' facade to SPACE while facadeSpecified stays False sends no facade attribute at all. Setting
    ''' facadeSpecified to True as well sends the attribute with the XML name of SPACE.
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
    ''' XmlIgnore keeps this flag out of the XML. XmlSerializer pairs it with facade through the
    ''' Specified suffix: it checks the flag when writing and sets it to True when an incoming
    ''' element has the attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting the flag does not change facade. It only decides whether the current facade
            ' value is written.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Shared by the three setters above. Each one passes the exact public property name as the
        ' string.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Column set of an AeBZoneCodeC record. No property carries an Xml attribute, so each non-Nothing
''' property is written as a child element named after the property, and each Nothing property is
''' left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every column field starts as Nothing. A record built in code therefore sends only the
    ''' columns the caller assigns.
    ''' </summary>
    Private zoneTypeField As AttributeType
    
    Private zoneCodeField As AttributeType
    
    Private contactIdField As AttributeType
    
    Private contactTypeField As AttributeType
    
    Private activeField As AttributeType
    
    Private primaryYnField As AttributeType
    
    Private defaultYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Like the other columns, this passes AttributeType through unchanged. Nothing here validates
    ''' or converts the value.
    ''' </summary>
    Public Property zoneType() As AttributeType
        Get
            Return Me.zoneTypeField
        End Get
        Set
            Me.zoneTypeField = value
            Me.RaisePropertyChanged("zoneType")
        End Set
    End Property
    
    Public Property zoneCode() As AttributeType
        Get
            Return Me.zoneCodeField
        End Get
        Set
            Me.zoneCodeField = value
            Me.RaisePropertyChanged("zoneCode")
        End Set
    End Property
    
    Public Property contactId() As AttributeType
        Get
            Return Me.contactIdField
        End Get
        Set
            Me.contactIdField = value
            Me.RaisePropertyChanged("contactId")
        End Set
    End Property
    
    Public Property contactType() As AttributeType
        Get
            Return Me.contactTypeField
        End Get
        Set
            Me.contactTypeField = value
            Me.RaisePropertyChanged("contactType")
        End Set
    End Property
    
    ''' <summary>
    ''' The element name comes from the property name, so renaming this property changes the XML
    ''' element the service receives.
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
    
    Public Property primaryYn() As AttributeType
        Get
            Return Me.primaryYnField
        End Get
        Set
            Me.primaryYnField = value
            Me.RaisePropertyChanged("primaryYn")
        End Set
    End Property
    
    Public Property defaultYn() As AttributeType
        Get
            Return Me.defaultYnField
        End Get
        Set
            Me.defaultYnField = value
            Me.RaisePropertyChanged("defaultYn")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as AttributeType like every other column. Nothing in this class formats or parses a
    ''' date.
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
    
    ''' <summary>
    ''' Lets a bound form track edits to individual columns.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Creates new event arguments on each call, so every setter call raises its own event even
        ' when nothing changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, so it serializes as an empty details element. Its event is declared only to
''' meet INotifyPropertyChanged, and no code in this class raises it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodeCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Present so the class has the same protected raise method as its siblings. No member here
        ' calls it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Column set for the AeBZoneCodeP record. It shares zoneType, zoneCode, editDate and editClerk
''' with AeBZoneCodeCTypeAttributes but is an unrelated class, so values set on one never reach the
''' other and an instance of one cannot be passed where the other is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodePTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As in the other column classes, this starts as Nothing and is omitted from the XML until
    ''' set.
    ''' </summary>
    Private zoneTypeField As AttributeType
    
    Private zoneCodeField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private workCodeField As AttributeType
    
    Private shopField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private altShopPersonField As AttributeType
    
    Private assignFlagField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property zoneType() As AttributeType
        Get
            Return Me.zoneTypeField
        End Get
        Set
            Me.zoneTypeField = value
            Me.RaisePropertyChanged("zoneType")
        End Set
    End Property
    
    Public Property zoneCode() As AttributeType
        Get
            Return Me.zoneCodeField
        End Get
        Set
            Me.zoneCodeField = value
            Me.RaisePropertyChanged("zoneCode")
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
    
    Public Property category() As AttributeType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
            Me.RaisePropertyChanged("category")
        End Set
    End Property
    
    ''' <summary>
    ''' Each of these setters raises the event under its own property name. A listener watching one
    ''' column is not notified when another column changes.
    ''' </summary>
    Public Property workCode() As AttributeType
        Get
            Return Me.workCodeField
        End Get
        Set
            Me.workCodeField = value
            Me.RaisePropertyChanged("workCode")
        End Set
    End Property
    
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property altShopPerson() As AttributeType
        Get
            Return Me.altShopPersonField
        End Get
        Set
            Me.altShopPersonField = value
            Me.RaisePropertyChanged("altShopPerson")
        End Set
    End Property
    
    ''' <summary>
    ''' Passes the value through with no conversion. The class does not check for any particular
    ''' value format.
    ''' </summary>
    Public Property assignFlag() As AttributeType
        Get
            Return Me.assignFlagField
        End Get
        Set
            Me.assignFlagField = value
            Me.RaisePropertyChanged("assignFlag")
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
    ''' Raised only by the setters of this class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty details counterpart to AeBZoneCodePTypeAttributes. It writes an empty element, and nothing
''' raises its event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBZoneCodePTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named envelope for one AeSComE record. Unlike the zone-code details, its details object carries
''' a nested list of AeSComEUdf records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSComEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until set. The attributes and details objects are independent, so either can be sent
    ''' without the other.
    ''' </summary>
    Private attributesField As AeSComETypeAttributes
    
    Private detailsField As AeSComETypeDetails
    
    ''' <summary>
    ''' Order 0 keeps attributes ahead of details, matching the sequence the other envelopes use.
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
    
    ''' <summary>
    ''' Order 1 places details after attributes. A Nothing value leaves out the details element
    ''' together with any user-defined entries it would hold.
    ''' </summary>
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Column set for an AeSComE record. Like the other column classes, each non-Nothing property is
''' written as an element named after the property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSComETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every column field starts as Nothing, so only assigned columns go out in the XML.
    ''' </summary>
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
    ''' tax1ExtAccount and extTax1Account are separate properties with separate element names.
    ''' Assigning a value to the wrong one sends it under the other column, and nothing in this
    ''' class catches the mix-up.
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
    
    ''' <summary>
    ''' Paired with extTax1Subcode below, in the same way that tax1ExtAccount is paired with
    ''' tax1ExtSubcode above.
    ''' </summary>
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
    
    ''' <summary>
    ''' The clearing columns follow the same pattern: an account property with a matching subcode
    ''' property.
    ''' </summary>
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
    ''' Declared last in this class, while in AeSPriCTypeAttributes active sits in the middle. Its
    ''' position here does not depend on the other classes.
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
    
    ''' <summary>
    ''' Raised by every column setter, so binding the whole object catches any column edit.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details part of an AeSComE record. Its only content is the list of AeSComEUdf entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSComETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing by default. Leaving it Nothing omits the list element, while an empty array writes
    ''' an empty list element.
    ''' </summary>
    Private aeSComEUdfListField() As AeSComEUdfType
    
    ''' <summary>
    ''' Written as an aeSComEUdfList element with one aeSComEUdf child per array item. Because
    ''' IsNullable is false, Nothing entries are skipped: an array of three with one Nothing entry
    ''' sends two children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSComEUdf", IsNullable:=false)>  _
    Public Property aeSComEUdfList() As AeSComEUdfType()
        Get
            Return Me.aeSComEUdfListField
        End Get
        Set
            ' Stores the array reference itself. Changing an element inside the array afterwards
            ' does not raise PropertyChanged, because only reassigning the whole array does.
            Me.aeSComEUdfListField = value
            Me.RaisePropertyChanged("aeSComEUdfList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named envelope for one user-defined entry of an AeSComE record. It has the same
''' attributes-then-details shape as the other envelopes.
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
    ''' Order 0 keeps attributes first inside each aeSComEUdf element.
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
    
    ''' <summary>
    ''' Order 1 places details second inside each aeSComEUdf element.
    ''' </summary>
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Body of the insert request for AeUtlCommMeterInv records. It follows the same pattern as
''' insertAeCApiE: one record element plus an optional facade attribute that defaults to PURCHASING.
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
    ''' The record to insert. It is Nothing until assigned.
    ''' </summary>
    Private aeUtlCommMeterInvField As AeUtlCommMeterInvType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts as False, so facade is not written until a caller sets facadeSpecified to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Gives facade the value PURCHASING. Whether that value is sent still depends on
    ''' facadeSpecified.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeUtlCommMeterInv() As AeUtlCommMeterInvType
        Get
            Return Me.aeUtlCommMeterInvField
        End Get
        Set
            Me.aeUtlCommMeterInvField = value
            Me.RaisePropertyChanged("aeUtlCommMeterInv")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute on the insertAeUtlCommMeterInv element. It is sent only when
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
    ''' Kept out of the XML by XmlIgnore. The serializer links it to facade by name, so renaming
    ''' either property breaks the link.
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
''' Unwrapped request message whose only body part is insertAeUtlCommMeterInv. The order in which
''' the class attributes are listed does not affect behavior.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeUtlCommMeterInvRequest
    
    ''' <summary>
    ''' Order 0 makes this the first body part and, being the only part, the whole payload.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeUtlCommMeterInv As insertAeUtlCommMeterInv
    
    ''' <summary>
    ''' Needed so the serializer can create the message. The body part stays Nothing until it is
    ''' assigned.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's object by reference, without copying it.
    ''' </summary>
    Public Sub New(ByVal insertAeUtlCommMeterInv As insertAeUtlCommMeterInv)
        MyBase.New
        Me.insertAeUtlCommMeterInv = insertAeUtlCommMeterInv
    End Sub
End Class

''' <summary>
''' Named envelope for one AeSPriC record. findAeSPriCByDocument sends an instance of it in its
''' request.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPriCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until set, and left out of the XML while Nothing.
    ''' </summary>
    Private attributesField As AeSPriCTypeAttributes
    
    Private detailsField As AeSPriCTypeDetails
    
    ''' <summary>
    ''' Order 0 puts attributes before details, as in the other envelopes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSPriCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSPriCTypeDetails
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
''' Body of the find request for AeSPriC records. It carries an AeSPriC record, an optional sort
''' list, and the optional facade attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSPriCByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The AeSPriC record passed with the request. Only the columns the caller sets are sent.
    ''' </summary>
    Private aeSPriCField As AeSPriCType
    
    ''' <summary>
    ''' Sort entries for the request. It stays Nothing unless the caller supplies a list.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts as False, so the SPACE default stays off the wire until a caller sets facadeSpecified
    ''' to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike the two insert bodies, this one gives facade the value SPACE instead of PURCHASING.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    ''' <summary>
    ''' Order 0 places the AeSPriC record ahead of the sort list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSPriC() As AeSPriCType
        Get
            Return Me.aeSPriCField
        End Get
        Set
            Me.aeSPriCField = value
            Me.RaisePropertyChanged("aeSPriC")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray with Order 1 writes the list after aeSPriC, as a list element holding one sortOrder
    ''' element per SortObjectType. Nothing entries are skipped. For example, two sort objects
    ''' produce a list element with two sortOrder children.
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
    
    ''' <summary>
    ''' Written as an attribute on the findAeSPriCByDocument element, and only when facadeSpecified
    ''' is True.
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
    ''' XmlIgnore keeps this flag out of the XML. The serializer sets it to True when an incoming
    ''' findAeSPriCByDocument element has a facade attribute.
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
''' Column set of an AeSPriC record. Each non-Nothing property is written as an element named after
''' the property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPriCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every column field starts as Nothing, so only assigned columns are written.
    ''' </summary>
    Private priCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private activeField As AttributeType
    
    Private dueHoursField As AttributeType
    
    Private priColorField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property priCode() As AttributeType
        Get
            Return Me.priCodeField
        End Get
        Set
            Me.priCodeField = value
            Me.RaisePropertyChanged("priCode")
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as AttributeType like every other column, with no numeric check in this class.
    ''' </summary>
    Public Property dueHours() As AttributeType
        Get
            Return Me.dueHoursField
        End Get
        Set
            Me.dueHoursField = value
            Me.RaisePropertyChanged("dueHours")
        End Set
    End Property
    
    Public Property priColor() As AttributeType
        Get
            Return Me.priColorField
        End Get
        Set
            Me.priColorField = value
            Me.RaisePropertyChanged("priColor")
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
    ''' Raised by each column setter under that column's name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so the class can be used without
        ' any binding.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
