''' <summary>
''' Maps a nested XML web-service message onto serializable classes that announce every property
''' assignment through INotifyPropertyChanged. AeCConEType pairs an attributes object with a details
''' object, written in that order. Its details object holds arrays of child nodes such as
''' AeCConAType, which repeats the same attributes-then-details split and in turn holds arrays of
''' AeCAddressDType and AeCConCType. Each attributes class is a flat set of AttributeType values and
''' each details class holds only child arrays, so a caller builds or reads a message by walking
''' down from one root object through these arrays. Every setter stores its value first and then
''' raises PropertyChanged with the property's own name, on every assignment.
''' AeCPrjConBidTypeDetails and AeCAddressDTypeDetails declare no data members, so an instance of
''' either serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConBidTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Declared through Implements so that a listener typed only as INotifyPropertyChanged, such as
    ''' a data-binding engine, can attach handlers to it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so the event can be raised only from this class or from a class derived from it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent checks for subscribers itself and does nothing when none are attached, so no
        ' explicit test for Nothing is needed here. The sender passed is Me, so one handler shared
        ' by many instances can tell which one fired.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Partial Public Class AeCConEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the scalar values of the node and is serialized as the first child element because of
    ''' Order 0. Once Order is given to one serialized member, XmlSerializer requires it on every
    ''' serialized member of the class, which is why details carries Order 1.
    ''' </summary>
    Private attributesField As AeCConETypeAttributes
    
    ''' <summary>
    ''' Holds the child collections of the node. While it is Nothing the serializer writes no
    ''' details element at all, and a message with no details element leaves it Nothing after
    ''' reading.
    ''' </summary>
    Private detailsField As AeCConETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads attributes
            ' back already sees the new object.
            Me.attributesField = value
            ' Raised unconditionally, even when value is the reference already stored, so
            ' listeners must tolerate repeated notifications for the same value.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The literal must match the property name exactly, because binding engines compare it
            ' with the name of the property they watch. Renaming the property without changing
            ' this string would silently stop those updates.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged below reads directly instead of using RaiseEvent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Taking a local copy of the delegate before testing it means that a handler removed on
        ' another thread between the test and the call cannot leave a Nothing reference to be
        ' invoked.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, and the method returns without doing
        ' anything.
        If (Not (propertyChanged) Is Nothing) Then
            ' Invokes every attached handler in subscription order with Me as sender. An exception
            ' from one handler stops the rest and propagates back into the calling setter after
            ' the field has already been assigned.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' XmlSerializer creates instances only through a public parameterless constructor, which this
    ''' provides. It sets no fields, so attributes and details both start as Nothing.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeCConETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is one of 20 AttributeType fields in the class, and each starts as Nothing. The class
    ''' is mapped as an anonymous schema type, so it is serialized inline under the name of the
    ''' property that holds it, here attributes, and each member is written under its own property
    ''' name because no member carries an element attribute.
    ''' </summary>
    Private contractorField As AttributeType
    
    Private acctypeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private minorityIdField As AttributeType
    
    Private federaltaxIdField As AttributeType
    
    Private noContractsField As AttributeType
    
    Private qualifiedField As AttributeType
    
    Private expDateField As AttributeType
    
    Private v1099IndField As AttributeType
    
    Private ratingCodeField As AttributeType
    
    Private ediCondscField As AttributeType
    
    Private ediUserField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private activeField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private longDescField As AttributeType
    
    Private docIdField As AttributeType
    
    Private reviewDateField As AttributeType
    
    Private specialityIdField As AttributeType
    
    '''<remarks/>
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            ' Like every setter in this class, it stores the value as given with no validation.
            ' Nothing is therefore accepted, and the contractor element is then omitted when the
            ' object is serialized.
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property acctype() As AttributeType
        Get
            Return Me.acctypeField
        End Get
        Set
            Me.acctypeField = value
            Me.RaisePropertyChanged("acctype")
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
    Public Property minorityId() As AttributeType
        Get
            Return Me.minorityIdField
        End Get
        Set
            Me.minorityIdField = value
            Me.RaisePropertyChanged("minorityId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property federaltaxId() As AttributeType
        Get
            Return Me.federaltaxIdField
        End Get
        Set
            Me.federaltaxIdField = value
            ' Notifications name the property, not the XML element. The two coincide only because
            ' no XmlElementAttribute in this class renames a member.
            Me.RaisePropertyChanged("federaltaxId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property noContracts() As AttributeType
        Get
            Return Me.noContractsField
        End Get
        Set
            Me.noContractsField = value
            Me.RaisePropertyChanged("noContracts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property qualified() As AttributeType
        Get
            Return Me.qualifiedField
        End Get
        Set
            Me.qualifiedField = value
            Me.RaisePropertyChanged("qualified")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expDate() As AttributeType
        Get
            Return Me.expDateField
        End Get
        Set
            ' expDate is held as an AttributeType like every other member, so this class does no
            ' date parsing or range check on it.
            Me.expDateField = value
            Me.RaisePropertyChanged("expDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property v1099Ind() As AttributeType
        Get
            Return Me.v1099IndField
        End Get
        Set
            Me.v1099IndField = value
            Me.RaisePropertyChanged("v1099Ind")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ratingCode() As AttributeType
        Get
            Return Me.ratingCodeField
        End Get
        Set
            Me.ratingCodeField = value
            Me.RaisePropertyChanged("ratingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ediCondsc() As AttributeType
        Get
            Return Me.ediCondscField
        End Get
        Set
            Me.ediCondscField = value
            Me.RaisePropertyChanged("ediCondsc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ediUser() As AttributeType
        Get
            Return Me.ediUserField
        End Get
        Set
            Me.ediUserField = value
            Me.RaisePropertyChanged("ediUser")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            ' editDate, editClerk, active and linkTranxNum also exist on AeCConATypeAttributes,
            ' and editDate and editClerk also exist on AeCAddressDTypeAttributes. Nothing here
            ' copies values between them, so each node keeps its own and each must be set
            ' separately.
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
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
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
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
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
    Public Property specialityId() As AttributeType
        Get
            Return Me.specialityIdField
        End Get
        Set
            Me.specialityIdField = value
            ' A listener on this object hears only assignments of whole members. It does not hear
            ' about changes made inside the AttributeType object stored here, since nothing in
            ' this class forwards them.
            Me.RaisePropertyChanged("specialityId")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Uses the same copy-then-test pattern as AeCConEType, so the test for Nothing and the
        ' invocation both use one delegate instance.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
    
    ''' <summary>
    ''' Needed so that XmlSerializer can construct the object. All 20 fields begin as Nothing, so a
    ''' freshly built instance serializes as an empty attributes element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
End Class

''' <summary>
''' Mapped as an anonymous type, so it appears inline as the details element of AeCConEType. It
''' holds only arrays of child nodes and no scalar values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCConETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each array field starts as Nothing. A Nothing array writes no wrapper element, whereas a
    ''' zero-length array writes an empty wrapper element such as an empty aeCConAList, and the two
    ''' read back differently in the same way.
    ''' </summary>
    Private aeCConAListField() As AeCConAType
    
    Private aeCConEUdfListField() As AeCConEUdfType
    
    Private aeCTrmEListField() As AeCTrmEType
    
    Private aeCConSpecialtyListField() As AeCConSpecialtyType
    
    ''' <summary>
    ''' Serialized as a wrapper element named aeCConAList that holds one aeCConA element per item.
    ''' IsNullable False makes the serializer skip Nothing items, so the array a, Nothing, b is
    ''' written as two items and reads back with a length of 2.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCConA", IsNullable:=false)>  _
    Public Property aeCConAList() As AeCConAType()
        Get
            Return Me.aeCConAListField
        End Get
        Set
            ' Only replacing the whole array raises PropertyChanged. Writing into one slot of the
            ' array returned by the getter changes the same array object without any notification.
            Me.aeCConAListField = value
            Me.RaisePropertyChanged("aeCConAList")
        End Set
    End Property
    
    ''' <summary>
    ''' The item element name aeCConEUdf comes from this attribute, not from the AeCConEUdfType
    ''' class name, so renaming the class leaves the XML unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCConEUdf", IsNullable:=false)>  _
    Public Property aeCConEUdfList() As AeCConEUdfType()
        Get
            Return Me.aeCConEUdfListField
        End Get
        Set
            Me.aeCConEUdfListField = value
            Me.RaisePropertyChanged("aeCConEUdfList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCTrmE", IsNullable:=false)>  _
    Public Property aeCTrmEList() As AeCTrmEType()
        Get
            Return Me.aeCTrmEListField
        End Get
        Set
            Me.aeCTrmEListField = value
            Me.RaisePropertyChanged("aeCTrmEList")
        End Set
    End Property
    
    ''' <summary>
    ''' The child arrays are independent of one another. Nothing in this class links an
    ''' aeCConSpecialty entry to the specialityId value held in AeCConETypeAttributes.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCConSpecialty", IsNullable:=false)>  _
    Public Property aeCConSpecialtyList() As AeCConSpecialtyType()
        Get
            Return Me.aeCConSpecialtyListField
        End Get
        Set
            Me.aeCConSpecialtyListField = value
            Me.RaisePropertyChanged("aeCConSpecialtyList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises through RaiseEvent, which skips the call when no handler is attached. The effect
    ''' matches the copy-then-test form used in AeCConEType.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the attributes and details classes, this one is mapped to a named schema type, and it is
''' used as the item type of aeCConAList. It has no explicit constructor, so Visual Basic supplies
''' the public parameterless one that XmlSerializer needs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCConAType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCConATypeAttributes
    
    Private detailsField As AeCConATypeDetails
    
    ''' <summary>
    ''' Order values apply only within this class. They force attributes to be written before
    ''' details inside each aeCConA element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConATypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConATypeDetails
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
''' A flat set of 42 AttributeType values for one aeCConA item, serialized inline as that item's
''' attributes element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCConATypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' contractor also appears on AeCConETypeAttributes and AeCAddressDTypeAttributes. The three
    ''' are separate fields, so a caller that wants them to agree must set each one.
    ''' </summary>
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private address1Field As AttributeType
    
    Private address2Field As AttributeType
    
    Private cityField As AttributeType
    
    Private stateField As AttributeType
    
    Private zipCodeField As AttributeType
    
    Private phoneField As AttributeType
    
    Private faxField As AttributeType
    
    ''' <summary>
    ''' coe1 through coe9 are nine separate fields rather than an array. Each one is therefore a
    ''' separate element and raises its own notification under its own name.
    ''' </summary>
    Private coe1Field As AttributeType
    
    Private coe2Field As AttributeType
    
    Private coe3Field As AttributeType
    
    Private coe4Field As AttributeType
    
    Private coe5Field As AttributeType
    
    Private coe6Field As AttributeType
    
    Private coe7Field As AttributeType
    
    Private coe8Field As AttributeType
    
    Private coe9Field As AttributeType
    
    ''' <summary>
    ''' Each tax, exempt and Yn member is an AttributeType like the rest. This class stores them
    ''' without relating one to another, so no totals, defaults or exemption rules are applied here.
    ''' </summary>
    Private tax1Field As AttributeType
    
    Private tax2Field As AttributeType
    
    Private tax3Field As AttributeType
    
    Private tax4Field As AttributeType
    
    Private inclTax1YnField As AttributeType
    
    Private labTaxField As AttributeType
    
    Private matTaxField As AttributeType
    
    Private eqpTaxField As AttributeType
    
    Private contTaxField As AttributeType
    
    Private leaseTaxField As AttributeType
    
    Private utilTaxField As AttributeType
    
    Private tax5Field As AttributeType
    
    Private updateCostYnField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private exemptLabTaxField As AttributeType
    
    Private exemptMatTaxField As AttributeType
    
    Private exemptEqpTaxField As AttributeType
    
    Private exemptLseTaxField As AttributeType
    
    Private exemptContTaxField As AttributeType
    
    Private exemptUtlTaxField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private activeField As AttributeType
    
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
    
    Public Property zipCode() As AttributeType
        Get
            Return Me.zipCodeField
        End Get
        Set
            Me.zipCodeField = value
            Me.RaisePropertyChanged("zipCode")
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
    
    Public Property coe1() As AttributeType
        Get
            Return Me.coe1Field
        End Get
        Set
            Me.coe1Field = value
            Me.RaisePropertyChanged("coe1")
        End Set
    End Property
    
    Public Property coe2() As AttributeType
        Get
            Return Me.coe2Field
        End Get
        Set
            Me.coe2Field = value
            Me.RaisePropertyChanged("coe2")
        End Set
    End Property
    
    Public Property coe3() As AttributeType
        Get
            Return Me.coe3Field
        End Get
        Set
            Me.coe3Field = value
            Me.RaisePropertyChanged("coe3")
        End Set
    End Property
    
    Public Property coe4() As AttributeType
        Get
            Return Me.coe4Field
        End Get
        Set
            Me.coe4Field = value
            Me.RaisePropertyChanged("coe4")
        End Set
    End Property
    
    Public Property coe5() As AttributeType
        Get
            Return Me.coe5Field
        End Get
        Set
            Me.coe5Field = value
            Me.RaisePropertyChanged("coe5")
        End Set
    End Property
    
    Public Property coe6() As AttributeType
        Get
            Return Me.coe6Field
        End Get
        Set
            Me.coe6Field = value
            Me.RaisePropertyChanged("coe6")
        End Set
    End Property
    
    Public Property coe7() As AttributeType
        Get
            Return Me.coe7Field
        End Get
        Set
            Me.coe7Field = value
            Me.RaisePropertyChanged("coe7")
        End Set
    End Property
    
    Public Property coe8() As AttributeType
        Get
            Return Me.coe8Field
        End Get
        Set
            Me.coe8Field = value
            Me.RaisePropertyChanged("coe8")
        End Set
    End Property
    
    Public Property coe9() As AttributeType
        Get
            Return Me.coe9Field
        End Get
        Set
            Me.coe9Field = value
            Me.RaisePropertyChanged("coe9")
        End Set
    End Property
    
    Public Property tax1() As AttributeType
        Get
            Return Me.tax1Field
        End Get
        Set
            Me.tax1Field = value
            Me.RaisePropertyChanged("tax1")
        End Set
    End Property
    
    Public Property tax2() As AttributeType
        Get
            Return Me.tax2Field
        End Get
        Set
            Me.tax2Field = value
            Me.RaisePropertyChanged("tax2")
        End Set
    End Property
    
    Public Property tax3() As AttributeType
        Get
            Return Me.tax3Field
        End Get
        Set
            Me.tax3Field = value
            Me.RaisePropertyChanged("tax3")
        End Set
    End Property
    
    Public Property tax4() As AttributeType
        Get
            Return Me.tax4Field
        End Get
        Set
            Me.tax4Field = value
            Me.RaisePropertyChanged("tax4")
        End Set
    End Property
    
    Public Property inclTax1Yn() As AttributeType
        Get
            Return Me.inclTax1YnField
        End Get
        Set
            Me.inclTax1YnField = value
            Me.RaisePropertyChanged("inclTax1Yn")
        End Set
    End Property
    
    Public Property labTax() As AttributeType
        Get
            Return Me.labTaxField
        End Get
        Set
            Me.labTaxField = value
            Me.RaisePropertyChanged("labTax")
        End Set
    End Property
    
    Public Property matTax() As AttributeType
        Get
            Return Me.matTaxField
        End Get
        Set
            Me.matTaxField = value
            Me.RaisePropertyChanged("matTax")
        End Set
    End Property
    
    Public Property eqpTax() As AttributeType
        Get
            Return Me.eqpTaxField
        End Get
        Set
            Me.eqpTaxField = value
            Me.RaisePropertyChanged("eqpTax")
        End Set
    End Property
    
    Public Property contTax() As AttributeType
        Get
            Return Me.contTaxField
        End Get
        Set
            Me.contTaxField = value
            Me.RaisePropertyChanged("contTax")
        End Set
    End Property
    
    Public Property leaseTax() As AttributeType
        Get
            Return Me.leaseTaxField
        End Get
        Set
            Me.leaseTaxField = value
            Me.RaisePropertyChanged("leaseTax")
        End Set
    End Property
    
    Public Property utilTax() As AttributeType
        Get
            Return Me.utilTaxField
        End Get
        Set
            Me.utilTaxField = value
            Me.RaisePropertyChanged("utilTax")
        End Set
    End Property
    
    Public Property tax5() As AttributeType
        Get
            Return Me.tax5Field
        End Get
        Set
            Me.tax5Field = value
            Me.RaisePropertyChanged("tax5")
        End Set
    End Property
    
    Public Property updateCostYn() As AttributeType
        Get
            Return Me.updateCostYnField
        End Get
        Set
            Me.updateCostYnField = value
            Me.RaisePropertyChanged("updateCostYn")
        End Set
    End Property
    
    ''' <summary>
    ''' currCode is stored as given; this class performs no lookup or format check on it.
    ''' </summary>
    Public Property currCode() As AttributeType
        Get
            Return Me.currCodeField
        End Get
        Set
            Me.currCodeField = value
            Me.RaisePropertyChanged("currCode")
        End Set
    End Property
    
    Public Property exemptLabTax() As AttributeType
        Get
            Return Me.exemptLabTaxField
        End Get
        Set
            Me.exemptLabTaxField = value
            Me.RaisePropertyChanged("exemptLabTax")
        End Set
    End Property
    
    Public Property exemptMatTax() As AttributeType
        Get
            Return Me.exemptMatTaxField
        End Get
        Set
            Me.exemptMatTaxField = value
            Me.RaisePropertyChanged("exemptMatTax")
        End Set
    End Property
    
    Public Property exemptEqpTax() As AttributeType
        Get
            Return Me.exemptEqpTaxField
        End Get
        Set
            Me.exemptEqpTaxField = value
            Me.RaisePropertyChanged("exemptEqpTax")
        End Set
    End Property
    
    Public Property exemptLseTax() As AttributeType
        Get
            Return Me.exemptLseTaxField
        End Get
        Set
            Me.exemptLseTaxField = value
            Me.RaisePropertyChanged("exemptLseTax")
        End Set
    End Property
    
    Public Property exemptContTax() As AttributeType
        Get
            Return Me.exemptContTaxField
        End Get
        Set
            Me.exemptContTaxField = value
            Me.RaisePropertyChanged("exemptContTax")
        End Set
    End Property
    
    Public Property exemptUtlTax() As AttributeType
        Get
            Return Me.exemptUtlTaxField
        End Get
        Set
            Me.exemptUtlTaxField = value
            Me.RaisePropertyChanged("exemptUtlTax")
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
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            ' Setting active raises a notification named active on this object only. The property
            ' of the same name on AeCConETypeAttributes is unaffected.
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This protected helper is shared by all 42 setters above, and each one passes its own
        ' property name as the argument.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the three child arrays of an aeCConA item. The names in each XmlArrayItemAttribute set the
''' item element names inside each wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCConATypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCAddressDListField() As AeCAddressDType
    
    Private aeCConCListField() As AeCConCType
    
    Private aeCConSListField() As AeCConSType
    
    ''' <summary>
    ''' A Nothing array here still lets the surrounding aeCConA element serialize; only the
    ''' aeCAddressDList wrapper is left out.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCAddressD", IsNullable:=false)>  _
    Public Property aeCAddressDList() As AeCAddressDType()
        Get
            Return Me.aeCAddressDListField
        End Get
        Set
            Me.aeCAddressDListField = value
            ' Assigning Nothing is allowed and still raises the notification, so listeners must
            ' handle a Nothing list.
            Me.RaisePropertyChanged("aeCAddressDList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCConC", IsNullable:=false)>  _
    Public Property aeCConCList() As AeCConCType()
        Get
            Return Me.aeCConCListField
        End Get
        Set
            Me.aeCConCListField = value
            Me.RaisePropertyChanged("aeCConCList")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCConS", IsNullable:=false)>  _
    Public Property aeCConSList() As AeCConSType()
        Get
            Return Me.aeCConSListField
        End Get
        Set
            Me.aeCConSListField = value
            Me.RaisePropertyChanged("aeCConSList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The item type of aeCAddressDList, using the same attributes-then-details pair as AeCConAType.
''' Its details type declares no members, so details serializes as an empty element whenever it is
''' set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCAddressDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCAddressDTypeAttributes
    
    Private detailsField As AeCAddressDTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCAddressDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' When details is Nothing the element is omitted. When it holds an AeCAddressDTypeDetails
    ''' instance, an empty details element is written instead.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCAddressDTypeDetails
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
''' The item type of aeCConCList, built on the same two-part pattern. DebuggerStepThroughAttribute
''' makes the debugger step over its accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCConCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeCConCTypeAttributes
    
    Private detailsField As AeCConCTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConCTypeDetails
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
''' A flat set of 12 AttributeType values for one aeCAddressD item. Compared with
''' AeCConATypeAttributes it adds conAddType and otherwise keeps a subset of the same property
''' names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCAddressDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    ''' <summary>
    ''' Of the three attributes classes, only this one has conAddType; it is serialized and notified
    ''' like every other member.
    ''' </summary>
    Private conAddTypeField As AttributeType
    
    Private address1Field As AttributeType
    
    Private address2Field As AttributeType
    
    Private cityField As AttributeType
    
    Private stateField As AttributeType
    
    Private zipCodeField As AttributeType
    
    Private phoneField As AttributeType
    
    Private faxField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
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
    
    Public Property conAddType() As AttributeType
        Get
            Return Me.conAddTypeField
        End Get
        Set
            Me.conAddTypeField = value
            Me.RaisePropertyChanged("conAddType")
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
    
    Public Property zipCode() As AttributeType
        Get
            Return Me.zipCodeField
        End Get
        Set
            Me.zipCodeField = value
            Me.RaisePropertyChanged("zipCode")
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
''' Declares no data members, so an instance serializes as an empty details element inside an
''' aeCAddressD item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCAddressDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing without subscribers. Because this helper is protected, a derived
        ' class can use it to raise the event.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
