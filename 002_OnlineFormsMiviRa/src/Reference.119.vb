''' <summary>
''' Declares XML-serializable data classes and two message classes for calls to a web service, all
''' in one XML namespace. Each data class keeps its values in private fields behind properties.
''' Every setter stores the new value and then raises PropertyChanged with the property's name, so
''' listeners hear about each assignment. The classes nest: AeCApiEType holds one attributes object
''' and one details object, the details object holds arrays such as AeCApiDType entries, and each
''' AeCApiDType again holds its own attributes and details. findAeXSubEByDocumentRequest carries one
''' body object out, and findAeXSubEByDocumentResponse carries back an array of AeXSubEType items;
''' no value is checked or converted on the way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like every field in this class, this starts as Nothing, and the serializer leaves a Nothing
    ''' member out of the XML instead of writing an empty element.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private seqField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private invoiceClassField As AttributeType
    
    Private sortOrderField As AttributeType
    
    Private uomField As AttributeType
    
    ''' <summary>
    ''' ratePercent and amount are stored as AttributeType rather than as numbers, so this class
    ''' does no arithmetic, rounding or range check; any numeric handling happens outside it.
    ''' </summary>
    Private ratePercentField As AttributeType
    
    Private amountField As AttributeType
    
    Private activeField As AttributeType
    
    Private utilityTypeField As AttributeType
    
    Private rateTypeField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are never filled in automatically by this class; they hold only what
    ''' a caller or the deserializer assigns.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' No XmlElement attribute renames this property, so its exact spelling is the XML element
    ''' name; renaming the property changes what is read from and written to the wire.
    ''' </summary>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads assetTag
            ' inside its callback already sees the new value.
            Me.assetTagField = value
            ' The event is raised on every set, even when the same object is assigned again,
            ' because the old and new values are never compared.
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' This literal must match the property name exactly; listeners that filter on
            ' PropertyName would silently miss changes if the two drifted apart.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    Public Property invoiceClass() As AttributeType
        Get
            Return Me.invoiceClassField
        End Get
        Set
            Me.invoiceClassField = value
            Me.RaisePropertyChanged("invoiceClass")
        End Set
    End Property
    
    Public Property sortOrder() As AttributeType
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("sortOrder")
        End Set
    End Property
    
    Public Property uom() As AttributeType
        Get
            Return Me.uomField
        End Get
        Set
            ' Assigning Nothing is accepted, still raises the event, and makes the uom element
            ' disappear from the next serialized output.
            Me.uomField = value
            Me.RaisePropertyChanged("uom")
        End Set
    End Property
    
    Public Property ratePercent() As AttributeType
        Get
            Return Me.ratePercentField
        End Get
        Set
            Me.ratePercentField = value
            Me.RaisePropertyChanged("ratePercent")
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
    
    Public Property active() As AttributeType
        Get
            ' The getter returns the stored reference itself, so changes made through it alter
            ' this object's data without raising this class's event.
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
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
    
    Public Property rateType() As AttributeType
        Get
            Return Me.rateTypeField
        End Get
        Set
            Me.rateTypeField = value
            Me.RaisePropertyChanged("rateType")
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
    ''' Each class declares its own event because it inherits Object directly; a handler attached to
    ''' one instance hears only that instance's setters.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Builds a fresh PropertyChangedEventArgs for each call and raises the event synchronously on
    ''' the calling thread. RaiseEvent does nothing when no handler is attached, so setters work
    ''' without listeners. Being Protected, only this class or a derived class can raise it with a
    ''' chosen name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class declares no data members, so it serializes as an empty element. When it is read,
''' child elements found in its place are skipped by the serializer rather than stored. Nothing in
''' this class raises its event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Serializable()>  _
Public Class AeUmAssetDistRateTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same raiser as in the other classes, though no setter here calls it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' attributes carries Order 0 and details carries Order 1, so attributes is always written
    ''' first. Once one member has an explicit Order, the serializer requires every other serialized
    ''' member of the class to have one, so any property added here needs an Order too.
    ''' </summary>
    Private attributesField As AeCApiETypeAttributes
    
    ''' <summary>
    ''' Starts as Nothing, and then no details element is written; readers of a deserialized object
    ''' must allow for that when the element was absent.
    ''' </summary>
    Private detailsField As AeCApiETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiETypeAttributes
        Get
            ' Returns the nested object itself; editing its properties raises that object's
            ' PropertyChanged, not this one's.
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole attributes object is the only change to it that this class
            ' reports.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' As elsewhere, the event fires after the field is updated.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Raises PropertyChanged synchronously; with no subscribers RaiseEvent is a no-op.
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
Public Class AeCApiETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' None of these properties has an explicit Order, so the element sequence follows the
    ''' properties as the serializer finds them, which in practice is their order in source; moving
    ''' a property can move its element.
    ''' </summary>
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    ''' <summary>
    ''' Kept as AttributeType rather than Date, so no date parsing or validation happens in this
    ''' class.
    ''' </summary>
    Private invoiceDateField As AttributeType
    
    Private currStatusLoginField As AttributeType
    
    Private currStatusDateField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' Amount-like values here are independent fields; nothing derives one from another or keeps
    ''' them in step.
    ''' </summary>
    Private latePayAmtField As AttributeType
    
    Private poInvStatusField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private poCodeField As AttributeType
    
    Private tranxNoField As AttributeType
    
    Private currInvRateField As AttributeType
    
    Private markupField As AttributeType
    
    Private discPercField As AttributeType
    
    Private discAmtField As AttributeType
    
    Private shipPercField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private currCodeField As AttributeType
    
    ''' <summary>
    ''' origInvoiceNo, adjustmentNo and adjustmentDate are plain stored values; no code here links
    ''' an adjustment to the invoice it names.
    ''' </summary>
    Private origInvoiceNoField As AttributeType
    
    Private adjustmentNoField As AttributeType
    
    Private adjustmentDateField As AttributeType
    
    ''' <summary>
    ''' Last field; with no Order attributes, its property is also the last element written for this
    ''' class.
    ''' </summary>
    Private capitalProjectField As AttributeType
    
    '''<remarks/>
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            ' Stores first, then notifies, the same order used by every setter in these classes.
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
            ' The string passed here is a literal, not derived from the property, so a rename has
            ' to update both places.
            Me.RaisePropertyChanged("addressCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceNo() As AttributeType
        Get
            ' Returns Nothing until the property is set or filled from incoming XML.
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
            ' Any value, including Nothing, is accepted without validation; Nothing clears the
            ' field and still raises the event.
            Me.invoiceDateField = value
            Me.RaisePropertyChanged("invoiceDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currStatusLogin() As AttributeType
        Get
            Return Me.currStatusLoginField
        End Get
        Set
            Me.currStatusLoginField = value
            Me.RaisePropertyChanged("currStatusLogin")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currStatusDate() As AttributeType
        Get
            Return Me.currStatusDateField
        End Get
        Set
            Me.currStatusDateField = value
            Me.RaisePropertyChanged("currStatusDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            ' The name description also appears in other classes here, but each object raises its
            ' own event, so a listener on one object learns nothing about another.
            Me.RaisePropertyChanged("description")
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
    Public Property poInvStatus() As AttributeType
        Get
            Return Me.poInvStatusField
        End Get
        Set
            Me.poInvStatusField = value
            Me.RaisePropertyChanged("poInvStatus")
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
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            ' tranxNo is stored as given; this class does not generate or check it.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currInvRate() As AttributeType
        Get
            Return Me.currInvRateField
        End Get
        Set
            Me.currInvRateField = value
            Me.RaisePropertyChanged("currInvRate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markup() As AttributeType
        Get
            Return Me.markupField
        End Get
        Set
            Me.markupField = value
            Me.RaisePropertyChanged("markup")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discPerc() As AttributeType
        Get
            Return Me.discPercField
        End Get
        Set
            ' Setting discPerc does not touch discAmt, and shipPerc does not touch shipAmt;
            ' keeping each pair consistent is left to the caller.
            Me.discPercField = value
            Me.RaisePropertyChanged("discPerc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discAmt() As AttributeType
        Get
            Return Me.discAmtField
        End Get
        Set
            Me.discAmtField = value
            Me.RaisePropertyChanged("discAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shipPerc() As AttributeType
        Get
            Return Me.shipPercField
        End Get
        Set
            Me.shipPercField = value
            Me.RaisePropertyChanged("shipPerc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shipAmt() As AttributeType
        Get
            Return Me.shipAmtField
        End Get
        Set
            Me.shipAmtField = value
            Me.RaisePropertyChanged("shipAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            ' Not updated when other properties change; a caller that wants a current editClerk or
            ' editDate must set them itself.
            Me.RaisePropertyChanged("editClerk")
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
            ' Only the value is stored; nothing here follows linkTranxNum to another object.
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
    Public Property origInvoiceNo() As AttributeType
        Get
            Return Me.origInvoiceNoField
        End Get
        Set
            Me.origInvoiceNoField = value
            ' origInvoiceNo is not checked against invoiceNo; the two may hold any values.
            Me.RaisePropertyChanged("origInvoiceNo")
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
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            ' Last setter of the class; it follows the same assign-then-notify sequence as the
            ' rest.
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new event-args object is created on every call, so handlers must not rely on receiving
        ' the same instance twice.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Array fields start as Nothing. A Nothing array is left out of the XML, while a zero-length
    ''' array is written as an empty wrapper element; on reading, a missing wrapper leaves Nothing
    ''' and an empty wrapper gives a zero-length array.
    ''' </summary>
    Private aeCApiDListField() As AeCApiDType
    
    Private aeCApiEUdfListField() As AeCApiEUdfType
    
    Private aeCApiEAcctListField() As AeCApiEAcctType
    
    ''' <summary>
    ''' Each list is independent; the lengths of the four arrays are never compared or kept equal.
    ''' </summary>
    Private aeCApiEFundListField() As AeCApiEFundType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiD", IsNullable:=false)>  _
    Public Property aeCApiDList() As AeCApiDType()
        Get
            ' Returns the live array; replacing an entry inside it raises no event, only assigning
            ' a new array through the setter does.
            Return Me.aeCApiDListField
        End Get
        Set
            ' Stores the caller's array reference, not a copy, so later changes to that array are
            ' visible here.
            Me.aeCApiDListField = value
            Me.RaisePropertyChanged("aeCApiDList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiEUdf", IsNullable:=false)>  _
    Public Property aeCApiEUdfList() As AeCApiEUdfType()
        Get
            ' Entries are written as aeCApiEUdf elements inside an aeCApiEUdfList wrapper. With
            ' IsNullable false a Nothing entry produces no element, so an array of 3 with a
            ' Nothing in the middle reads back as 2 entries.
            Return Me.aeCApiEUdfListField
        End Get
        Set
            Me.aeCApiEUdfListField = value
            Me.RaisePropertyChanged("aeCApiEUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiEAcct", IsNullable:=false)>  _
    Public Property aeCApiEAcctList() As AeCApiEAcctType()
        Get
            ' Items become aeCApiEAcct elements; the property name gives the wrapper element.
            Return Me.aeCApiEAcctListField
        End Get
        Set
            Me.aeCApiEAcctListField = value
            Me.RaisePropertyChanged("aeCApiEAcctList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiEFund", IsNullable:=false)>  _
    Public Property aeCApiEFundList() As AeCApiEFundType()
        Get
            Return Me.aeCApiEFundListField
        End Get
        Set
            ' Assigning Nothing removes the whole aeCApiEFundList element from the next output and
            ' still raises the event.
            Me.aeCApiEFundListField = value
            Me.RaisePropertyChanged("aeCApiEFundList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised only by the four array setters above.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same two-part shape as AeCApiEType. Without AnonymousType it is a named XML type, which lets
''' aeCApiDList in AeCApiETypeDetails hold it as a typed array item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds this entry's attributes object; Nothing unless set or read from XML.
    ''' </summary>
    Private attributesField As AeCApiDTypeAttributes
    
    Private detailsField As AeCApiDTypeDetails
    
    ''' <summary>
    ''' Order 0 here and Order 1 on details fix the element sequence no matter how the properties
    ''' are arranged in source.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Only replacing the attributes object is reported; changes inside it fire on that
            ' object.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Like the other setters, notification follows the assignment.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Synchronous raise; no-op without subscribers.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A flat set of AttributeType properties with no explicit Order and no collections.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' tranxNo also appears in AeCApiETypeAttributes, but nothing in these classes connects the two
    ''' values; matching them is up to callers.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private itemField As AttributeType
    
    Private itemQtyField As AttributeType
    
    Private itemUnitCostField As AttributeType
    
    Private itemInvAmtField As AttributeType
    
    Private itemTaxAmtField As AttributeType
    
    Private invoiceLineField As AttributeType
    
    ''' <summary>
    ''' receivedQty, invoiceQtyPrior and invoiceQtyAccept are stored separately; no total or
    ''' difference is computed from them here.
    ''' </summary>
    Private receivedQtyField As AttributeType
    
    Private invoiceQtyPriorField As AttributeType
    
    Private invoiceQtyAcceptField As AttributeType
    
    Private acceptRejectField As AttributeType
    
    Private poLineField As AttributeType
    
    Private invoiceUnitPriceField As AttributeType
    
    Private subledgerTypeField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private longDescField As AttributeType
    
    ''' <summary>
    ''' The tax, rebate, discount, ship and markup amounts and their invoice counterparts are all
    ''' independent fields; setting one never recalculates another.
    ''' </summary>
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private invoiceMarkupAmtField As AttributeType
    
    Private invoiceTax1AmtField As AttributeType
    
    Private invoiceTax2AmtField As AttributeType
    
    Private invoiceTaxRebateAmtField As AttributeType
    
    Private invoiceShipAmtField As AttributeType
    
    Private invoiceDiscountAmtField As AttributeType
    
    ''' <summary>
    ''' overrideTermsYn and voidYn are AttributeType rather than Boolean, so this class does no flag
    ''' conversion.
    ''' </summary>
    Private overrideTermsYnField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private miscelChargeField As AttributeType
    
    Private voidYnField As AttributeType
    
    ''' <summary>
    ''' origLineSeq and adjTranxNo are stored as given; no lookup of the referenced line or
    ''' transaction happens here.
    ''' </summary>
    Private origLineSeqField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private extRefcodeField As AttributeType
    
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            ' Assign first, then notify, as in every setter of this class.
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    Public Property item() As AttributeType
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
            Me.RaisePropertyChanged("item")
        End Set
    End Property
    
    Public Property itemQty() As AttributeType
        Get
            Return Me.itemQtyField
        End Get
        Set
            Me.itemQtyField = value
            ' Quantities are not checked for sign or range; a caller can store any value.
            Me.RaisePropertyChanged("itemQty")
        End Set
    End Property
    
    Public Property itemUnitCost() As AttributeType
        Get
            Return Me.itemUnitCostField
        End Get
        Set
            Me.itemUnitCostField = value
            Me.RaisePropertyChanged("itemUnitCost")
        End Set
    End Property
    
    Public Property itemInvAmt() As AttributeType
        Get
            Return Me.itemInvAmtField
        End Get
        Set
            Me.itemInvAmtField = value
            ' itemInvAmt is not derived from itemQty and itemUnitCost; all three are set
            ' independently.
            Me.RaisePropertyChanged("itemInvAmt")
        End Set
    End Property
    
    Public Property itemTaxAmt() As AttributeType
        Get
            Return Me.itemTaxAmtField
        End Get
        Set
            Me.itemTaxAmtField = value
            Me.RaisePropertyChanged("itemTaxAmt")
        End Set
    End Property
    
    Public Property invoiceLine() As AttributeType
        Get
            Return Me.invoiceLineField
        End Get
        Set
            Me.invoiceLineField = value
            Me.RaisePropertyChanged("invoiceLine")
        End Set
    End Property
    
    Public Property receivedQty() As AttributeType
        Get
            Return Me.receivedQtyField
        End Get
        Set
            Me.receivedQtyField = value
            Me.RaisePropertyChanged("receivedQty")
        End Set
    End Property
    
    Public Property invoiceQtyPrior() As AttributeType
        Get
            Return Me.invoiceQtyPriorField
        End Get
        Set
            Me.invoiceQtyPriorField = value
            Me.RaisePropertyChanged("invoiceQtyPrior")
        End Set
    End Property
    
    Public Property invoiceQtyAccept() As AttributeType
        Get
            Return Me.invoiceQtyAcceptField
        End Get
        Set
            Me.invoiceQtyAcceptField = value
            Me.RaisePropertyChanged("invoiceQtyAccept")
        End Set
    End Property
    
    Public Property acceptReject() As AttributeType
        Get
            Return Me.acceptRejectField
        End Get
        Set
            Me.acceptRejectField = value
            ' The event argument names the property exactly as declared, including its casing.
            Me.RaisePropertyChanged("acceptReject")
        End Set
    End Property
    
    Public Property poLine() As AttributeType
        Get
            Return Me.poLineField
        End Get
        Set
            Me.poLineField = value
            Me.RaisePropertyChanged("poLine")
        End Set
    End Property
    
    Public Property invoiceUnitPrice() As AttributeType
        Get
            Return Me.invoiceUnitPriceField
        End Get
        Set
            Me.invoiceUnitPriceField = value
            ' invoiceUnitPrice and itemUnitCost are separate fields; neither is copied into the
            ' other.
            Me.RaisePropertyChanged("invoiceUnitPrice")
        End Set
    End Property
    
    Public Property subledgerType() As AttributeType
        Get
            Return Me.subledgerTypeField
        End Get
        Set
            Me.subledgerTypeField = value
            Me.RaisePropertyChanged("subledgerType")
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
    
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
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
    
    Public Property tax1Amt() As AttributeType
        Get
            Return Me.tax1AmtField
        End Get
        Set
            Me.tax1AmtField = value
            ' Changing tax1Amt does not raise events for any related amount, since only this
            ' property's name is passed.
            Me.RaisePropertyChanged("tax1Amt")
        End Set
    End Property
    
    Public Property tax2Amt() As AttributeType
        Get
            Return Me.tax2AmtField
        End Get
        Set
            Me.tax2AmtField = value
            Me.RaisePropertyChanged("tax2Amt")
        End Set
    End Property
    
    Public Property taxRebateAmt() As AttributeType
        Get
            Return Me.taxRebateAmtField
        End Get
        Set
            Me.taxRebateAmtField = value
            Me.RaisePropertyChanged("taxRebateAmt")
        End Set
    End Property
    
    Public Property discountAmt() As AttributeType
        Get
            Return Me.discountAmtField
        End Get
        Set
            Me.discountAmtField = value
            Me.RaisePropertyChanged("discountAmt")
        End Set
    End Property
    
    Public Property shipAmt() As AttributeType
        Get
            Return Me.shipAmtField
        End Get
        Set
            Me.shipAmtField = value
            Me.RaisePropertyChanged("shipAmt")
        End Set
    End Property
    
    Public Property markupAmt() As AttributeType
        Get
            Return Me.markupAmtField
        End Get
        Set
            Me.markupAmtField = value
            Me.RaisePropertyChanged("markupAmt")
        End Set
    End Property
    
    Public Property invoiceMarkupAmt() As AttributeType
        Get
            Return Me.invoiceMarkupAmtField
        End Get
        Set
            Me.invoiceMarkupAmtField = value
            ' Each invoice amount is independent of its non-invoice counterpart, for example
            ' invoiceMarkupAmt and markupAmt.
            Me.RaisePropertyChanged("invoiceMarkupAmt")
        End Set
    End Property
    
    Public Property invoiceTax1Amt() As AttributeType
        Get
            Return Me.invoiceTax1AmtField
        End Get
        Set
            Me.invoiceTax1AmtField = value
            Me.RaisePropertyChanged("invoiceTax1Amt")
        End Set
    End Property
    
    Public Property invoiceTax2Amt() As AttributeType
        Get
            Return Me.invoiceTax2AmtField
        End Get
        Set
            Me.invoiceTax2AmtField = value
            Me.RaisePropertyChanged("invoiceTax2Amt")
        End Set
    End Property
    
    Public Property invoiceTaxRebateAmt() As AttributeType
        Get
            Return Me.invoiceTaxRebateAmtField
        End Get
        Set
            Me.invoiceTaxRebateAmtField = value
            Me.RaisePropertyChanged("invoiceTaxRebateAmt")
        End Set
    End Property
    
    Public Property invoiceShipAmt() As AttributeType
        Get
            Return Me.invoiceShipAmtField
        End Get
        Set
            Me.invoiceShipAmtField = value
            Me.RaisePropertyChanged("invoiceShipAmt")
        End Set
    End Property
    
    Public Property invoiceDiscountAmt() As AttributeType
        Get
            Return Me.invoiceDiscountAmtField
        End Get
        Set
            Me.invoiceDiscountAmtField = value
            Me.RaisePropertyChanged("invoiceDiscountAmt")
        End Set
    End Property
    
    Public Property overrideTermsYn() As AttributeType
        Get
            Return Me.overrideTermsYnField
        End Get
        Set
            Me.overrideTermsYnField = value
            Me.RaisePropertyChanged("overrideTermsYn")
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
    
    Public Property miscelCharge() As AttributeType
        Get
            Return Me.miscelChargeField
        End Get
        Set
            Me.miscelChargeField = value
            Me.RaisePropertyChanged("miscelCharge")
        End Set
    End Property
    
    Public Property voidYn() As AttributeType
        Get
            Return Me.voidYnField
        End Get
        Set
            Me.voidYnField = value
            ' Assigning Nothing clears the value and still notifies listeners.
            Me.RaisePropertyChanged("voidYn")
        End Set
    End Property
    
    Public Property origLineSeq() As AttributeType
        Get
            Return Me.origLineSeqField
        End Get
        Set
            Me.origLineSeqField = value
            Me.RaisePropertyChanged("origLineSeq")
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
    
    Public Property extRefcode() As AttributeType
        Get
            Return Me.extRefcodeField
        End Get
        Set
            Me.extRefcodeField = value
            ' Last property; its element comes last unless the serializer's ordering of properties
            ' differs from their order in source.
            Me.RaisePropertyChanged("extRefcode")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Synchronous raise; listeners run before the setter returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeXSubETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Partial, so other declarations of this class can add members, and those members share this
    ''' event and raiser.
    ''' </summary>
    Private subCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private activeField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            ' The field is stored before listeners are told, so a handler sees the new subCode.
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            ' Accepts any value without checks.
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
            ' active is stored as AttributeType, so no true or false conversion happens here.
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            ' Not set automatically on edits; callers supply editClerk themselves.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised synchronously by each setter above; no-op when nothing is subscribed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeXSubETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As declared here the class has no data members, so it serializes to an empty element and its
    ''' event is never raised by this code.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class findAeXSubEByDocumentRequest
    
    ''' <summary>
    ''' An unwrapped message contract: this one body member goes into the SOAP body directly, in the
    ''' service namespace, with no extra wrapper element around it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeXSubEByDocument As findAeXSubEByDocument
    
    ''' <summary>
    ''' Leaves the body member as Nothing; it has to be assigned before the request carries any
    ''' content.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter shares its name with the field, so Me is needed to tell them apart when
    ''' storing.
    ''' </summary>
    Public Sub New(ByVal findAeXSubEByDocument As findAeXSubEByDocument)
        MyBase.New
        ' Stores the given reference; passing Nothing gives the same result as the parameterless
        ' constructor.
        Me.findAeXSubEByDocument = findAeXSubEByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class findAeXSubEByDocumentResponse
    
    ''' <summary>
    ''' The response body is an array whose entries are written as aeXSubE elements; with IsNullable
    ''' false, Nothing entries produce no element and are not read back.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeXSubE", IsNullable:=false)>  _
    Public aeXSubEList() As AeXSubEType
    
    ''' <summary>
    ''' Leaves aeXSubEList as Nothing, so code reading a response must check for Nothing before
    ''' taking its length or indexing it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeXSubEList() As AeXSubEType)
        MyBase.New
        ' Keeps the caller's array reference, not a copy, so later edits to that array show up in
        ' this response.
        Me.aeXSubEList = aeXSubEList
    End Sub
End Class
