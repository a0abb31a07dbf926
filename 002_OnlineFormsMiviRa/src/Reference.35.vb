' These classes carry one kind of record and its user-field records as XML for XmlSerializer,
' under the namespace set on each type. AeCApiPrjDType holds one attributes object and one details
' object. The details object holds two arrays of nested records, and AeCApiPrjDUdfType repeats the
' same attributes-then-details shape for each user-field entry. Every property setter stores its
' value and then raises PropertyChanged with the property's name, so bound views or listeners can
' react to edits. The classes keep no logic beyond this: all values pass through unchanged in both
' directions.
Imports System.ComponentModel
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjDType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as the first child element, because of Order:=0 on its property. It is Nothing until
    ''' assigned or read from XML.
    ''' </summary>
    Private attributesField As AeCApiPrjDTypeAttributes
    
    ''' <summary>
    ''' Written second, after attributes, because of Order:=1. When any member of a type sets Order,
    ''' XmlSerializer requires every serialized member of that type to set it too, so a new element
    ''' property here needs its own Order value.
    ''' </summary>
    Private detailsField As AeCApiPrjDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiPrjDTypeAttributes
        Get
            ' Returns the stored reference itself. Changes made to the returned object's own
            ' properties raise that object's PropertyChanged, not this one's.
            Return Me.attributesField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads the
            ' property back sees the new value. There is no equality check, so assigning the same
            ' object again still raises the event.
            Me.attributesField = value
            ' The name is a plain string that the compiler does not check. If the property is
            ' renamed, this literal must be changed to match, or listeners that filter on the name
            ' will miss the change.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiPrjDTypeDetails
        Get
            ' Nothing when the XML carried no details element or nothing was assigned.
            Return Me.detailsField
        End Get
        Set
            ' Same store-then-notify order as the attributes setter. The value is not validated,
            ' and Nothing is accepted.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class here declares its own event and raiser instead of sharing a base class.
    ''' Subscribing to this object therefore reports only changes to attributes and details, never
    ''' changes inside them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so only this class or a subclass can raise the event. A subclass can reuse it for
    ''' its own added properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so setters are
        ' safe to call during deserialization before any listener exists. A new event-args object
        ' is created on every call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjDTypeAttributes
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the 36 fields in this class holds an AttributeType reference and starts as Nothing.
    ''' XmlSerializer leaves out the element for any field still Nothing, so a partly filled record
    ''' produces XML with only the assigned elements.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private invoiceAmtField As AttributeType
    
    Private acceptedAmtField As AttributeType
    
    Private retainageField As AttributeType
    
    Private preTaxAmountField As AttributeType
    
    Private contractLineNoField As AttributeType
    
    Private percentCompleteField As AttributeType
    
    Private retainagePaidField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    Private invoiceMarkupAmtField As AttributeType
    
    Private retainedAmountField As AttributeType
    
    Private adjContractLineSeqField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private longDescField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private verifyPunchlistYnField As AttributeType
    
    Private invoiceRetainedAmountField As AttributeType
    
    Private invoiceTax1AmtField As AttributeType
    
    Private invoiceTax2AmtField As AttributeType
    
    Private invoiceTaxRebateAmtField As AttributeType
    
    Private overrideTermsYnField As AttributeType
    
    Private invoiceRetainagePaidField As AttributeType
    
    Private voidYnField As AttributeType
    
    Private contractLineSeqField As AttributeType
    
    Private extRefcodeField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            ' None of the properties in this class carries an XmlElementAttribute, so each maps to
            ' a child element with the property's exact name, such as tranxNo. Renaming a property
            ' changes the XML it reads and writes.
            Return Me.tranxNoField
        End Get
        Set
            ' All 36 setters in this class follow the same two steps: store the value, then notify
            ' using the property's name.
            Me.tranxNoField = value
            ' Raised even when the new value is Nothing, so listeners must allow for a cleared
            ' property.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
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
    Public Property invoiceAmt() As AttributeType
        Get
            Return Me.invoiceAmtField
        End Get
        Set
            Me.invoiceAmtField = value
            ' The string matches the property name letter for letter, including case. Case matters
            ' to listeners that compare names.
            Me.RaisePropertyChanged("invoiceAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property acceptedAmt() As AttributeType
        Get
            Return Me.acceptedAmtField
        End Get
        Set
            Me.acceptedAmtField = value
            Me.RaisePropertyChanged("acceptedAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainage() As AttributeType
        Get
            Return Me.retainageField
        End Get
        Set
            Me.retainageField = value
            Me.RaisePropertyChanged("retainage")
        End Set
    End Property
    
    '''<remarks/>
    Public Property preTaxAmount() As AttributeType
        Get
            Return Me.preTaxAmountField
        End Get
        Set
            Me.preTaxAmountField = value
            Me.RaisePropertyChanged("preTaxAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractLineNo() As AttributeType
        Get
            Return Me.contractLineNoField
        End Get
        Set
            Me.contractLineNoField = value
            Me.RaisePropertyChanged("contractLineNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property percentComplete() As AttributeType
        Get
            Return Me.percentCompleteField
        End Get
        Set
            Me.percentCompleteField = value
            Me.RaisePropertyChanged("percentComplete")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainagePaid() As AttributeType
        Get
            Return Me.retainagePaidField
        End Get
        Set
            Me.retainagePaidField = value
            Me.RaisePropertyChanged("retainagePaid")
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
    Public Property invoiceMarkupAmt() As AttributeType
        Get
            Return Me.invoiceMarkupAmtField
        End Get
        Set
            Me.invoiceMarkupAmtField = value
            Me.RaisePropertyChanged("invoiceMarkupAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainedAmount() As AttributeType
        Get
            Return Me.retainedAmountField
        End Get
        Set
            Me.retainedAmountField = value
            Me.RaisePropertyChanged("retainedAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjContractLineSeq() As AttributeType
        Get
            Return Me.adjContractLineSeqField
        End Get
        Set
            Me.adjContractLineSeqField = value
            ' Like every property here, this one converts nothing: the AttributeType object is
            ' kept exactly as assigned.
            Me.RaisePropertyChanged("adjContractLineSeq")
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
    Public Property adjTranxNo() As AttributeType
        Get
            Return Me.adjTranxNoField
        End Get
        Set
            Me.adjTranxNoField = value
            Me.RaisePropertyChanged("adjTranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax1Amt() As AttributeType
        Get
            Return Me.tax1AmtField
        End Get
        Set
            Me.tax1AmtField = value
            Me.RaisePropertyChanged("tax1Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax2Amt() As AttributeType
        Get
            Return Me.tax2AmtField
        End Get
        Set
            Me.tax2AmtField = value
            Me.RaisePropertyChanged("tax2Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property taxRebateAmt() As AttributeType
        Get
            Return Me.taxRebateAmtField
        End Get
        Set
            Me.taxRebateAmtField = value
            Me.RaisePropertyChanged("taxRebateAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discountAmt() As AttributeType
        Get
            Return Me.discountAmtField
        End Get
        Set
            Me.discountAmtField = value
            Me.RaisePropertyChanged("discountAmt")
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
    Public Property markupAmt() As AttributeType
        Get
            Return Me.markupAmtField
        End Get
        Set
            Me.markupAmtField = value
            ' Setting one property never touches another. Any relation between amounts in this
            ' record is not kept by this class.
            Me.RaisePropertyChanged("markupAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property verifyPunchlistYn() As AttributeType
        Get
            Return Me.verifyPunchlistYnField
        End Get
        Set
            Me.verifyPunchlistYnField = value
            Me.RaisePropertyChanged("verifyPunchlistYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceRetainedAmount() As AttributeType
        Get
            Return Me.invoiceRetainedAmountField
        End Get
        Set
            Me.invoiceRetainedAmountField = value
            Me.RaisePropertyChanged("invoiceRetainedAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTax1Amt() As AttributeType
        Get
            Return Me.invoiceTax1AmtField
        End Get
        Set
            Me.invoiceTax1AmtField = value
            Me.RaisePropertyChanged("invoiceTax1Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTax2Amt() As AttributeType
        Get
            Return Me.invoiceTax2AmtField
        End Get
        Set
            Me.invoiceTax2AmtField = value
            Me.RaisePropertyChanged("invoiceTax2Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTaxRebateAmt() As AttributeType
        Get
            Return Me.invoiceTaxRebateAmtField
        End Get
        Set
            Me.invoiceTaxRebateAmtField = value
            Me.RaisePropertyChanged("invoiceTaxRebateAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property overrideTermsYn() As AttributeType
        Get
            Return Me.overrideTermsYnField
        End Get
        Set
            Me.overrideTermsYnField = value
            Me.RaisePropertyChanged("overrideTermsYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceRetainagePaid() As AttributeType
        Get
            Return Me.invoiceRetainagePaidField
        End Get
        Set
            Me.invoiceRetainagePaidField = value
            Me.RaisePropertyChanged("invoiceRetainagePaid")
        End Set
    End Property
    
    '''<remarks/>
    Public Property voidYn() As AttributeType
        Get
            Return Me.voidYnField
        End Get
        Set
            Me.voidYnField = value
            ' Notification here is per property. Setting ten values raises ten separate events,
            ' one name each.
            Me.RaisePropertyChanged("voidYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractLineSeq() As AttributeType
        Get
            Return Me.contractLineSeqField
        End Get
        Set
            Me.contractLineSeqField = value
            Me.RaisePropertyChanged("contractLineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property extRefcode() As AttributeType
        Get
            Return Me.extRefcodeField
        End Get
        Set
            Me.extRefcodeField = value
            ' Last property in declaration order; its element comes after the others when written.
            Me.RaisePropertyChanged("extRefcode")
        End Set
    End Property
    
    ''' <summary>
    ''' Belongs to this attributes object alone. A listener on the outer AeCApiPrjDType is not told
    ''' when a property here changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same raiser pattern as the outer record. No handler attached means no effect.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCApiPrjDTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as a wrapper element named aeCApiPrjDUdfList, holding one aeCApiPrjDUdf element
    ''' per array item. IsNullable:=false means Nothing items are written without an xsi:nil marker.
    ''' </summary>
    Private aeCApiPrjDUdfListField() As AeCApiPrjDUdfType
    
    Private aeCApiPrjSubListField() As AeCApiPrjSubType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjDUdf", IsNullable:=false)>  _
    Public Property aeCApiPrjDUdfList() As AeCApiPrjDUdfType()
        Get
            ' Returns the array itself, not a copy. Assigning to an element of the returned array
            ' changes this object's contents without going through the setter, so no
            ' PropertyChanged is raised for that edit.
            Return Me.aeCApiPrjDUdfListField
        End Get
        Set
            ' Only replacing the whole array raises the event. To notify listeners after changing
            ' items, assign a new or rebuilt array here.
            Me.aeCApiPrjDUdfListField = value
            Me.RaisePropertyChanged("aeCApiPrjDUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiPrjSub", IsNullable:=false)>  _
    Public Property aeCApiPrjSubList() As AeCApiPrjSubType()
        Get
            ' Nothing when no list was assigned or deserialized. Callers should check before
            ' indexing or looping.
            Return Me.aeCApiPrjSubListField
        End Get
        Set
            ' Accepts an empty array as well as Nothing. XmlSerializer writes the two differently:
            ' an empty array gives an empty wrapper element, and Nothing gives no element.
            Me.aeCApiPrjSubListField = value
            Me.RaisePropertyChanged("aeCApiPrjSubList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Identical raiser to the other classes. The propertyName passed in is forwarded unchanged
        ' to listeners.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiPrjDUdfType
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Attributes of one user-field entry, written first because of Order:=0. Its type is separate
    ''' from the outer record's attributes type, even though the layout matches.
    ''' </summary>
    Private attributesField As AeCApiPrjDUdfTypeAttributes
    
    ''' <summary>
    ''' Details of the same entry, written second because of Order:=1. As with the outer record,
    ''' every element member of this type must keep an Order value.
    ''' </summary>
    Private detailsField As AeCApiPrjDUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiPrjDUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Stores, then notifies under the name attributes. A listener watching several record
            ' types must check the sender to tell which object changed.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiPrjDUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Same store-then-notify order. Nothing is allowed and simply clears the details
            ' element from later output.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' One event per user-field entry. Changes made inside its attributes or details objects are
    ''' reported only by those objects.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each entry raises on its own. A list holding many entries gives no combined notification
        ' when several change.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
