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
    ''' Holds the value behind tranxNo. Every field in this class starts as Nothing. XmlSerializer
    ''' leaves a member whose value is Nothing out of its output entirely, so an instance with only
    ''' a few properties set produces XML that carries only those child elements.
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
    
    Private totalAmountField As AttributeType
    
    Private invReceivedDateField As AttributeType
    
    Private summaryAmountField As AttributeType
    
    Private entClerkField As AttributeType
    
    Private entDateField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            ' Getters only return the field. Reading a property never raises PropertyChanged and
            ' never creates a value on demand, so a property that was never assigned reads back as
            ' Nothing.
            Return Me.tranxNoField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads tranxNo
            ' back inside its PropertyChanged callback already sees the new value.
            Me.tranxNoField = value
            ' There is no comparison with the old value, so assigning the same object twice raises
            ' PropertyChanged twice. The literal must equal the property name exactly, because
            ' listeners filter on PropertyName. If the property is renamed without changing this
            ' string, bound listeners wait for a name that is never raised.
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
            ' No XmlElementAttribute renames this property, so XmlSerializer reads and writes it
            ' as a child element named exactly invoiceNo, in the namespace set on the class.
            ' Element matching is case sensitive, so changing the spelling or the case of the
            ' property changes the XML that is produced and accepted.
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
            ' XmlSerializer fills a new object through these public setters, so PropertyChanged
            ' fires during deserialization too. The serializer has just created the instance with
            ' the default constructor, so no handler is attached yet and those events reach no
            ' listener.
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
            ' The setter accepts Nothing and stores it like any other value. Clearing latePayAmt
            ' this way still raises PropertyChanged, and the element then disappears from the next
            ' serialized output.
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
            ' Each setter raises exactly one notification, for its own name. Assigning status does
            ' not notify listeners of any other property, even one whose meaning depends on it.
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
            ' No member of this class sets an Order. Element order therefore follows the member
            ' order XmlSerializer finds by reflection, which matches the declaration order here,
            ' so inserting or moving a property can change the sequence of elements the receiver
            ' gets.
            Me.RaisePropertyChanged("entDate")
        End Set
    End Property
    
    ''' <summary>
    ''' This is the single member of INotifyPropertyChanged. Implementing it lets binding code and
    ''' other listeners subscribe to this object through the interface without knowing its concrete
    ''' class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The sub is Protected rather than Private, so a derived class can raise notifications for its
    ''' own members through the same event. It sends exactly the name it is given and checks
    ''' nothing, so an empty or misspelled name still goes out.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' VB's RaiseEvent does nothing when no handler is attached, so the event needs no Nothing
        ' check. Handlers run synchronously on the setter's thread, in subscription order, before
        ' the setter returns. An exception from a handler leaves the property assignment after the
        ' field has already changed.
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
    ''' The entries are held as a plain array, and Nothing and a zero-length array are different
    ''' states. For Nothing, XmlSerializer writes no aeCApiConDList wrapper at all; for a
    ''' zero-length array, it writes an empty wrapper element.
    ''' </summary>
    Private aeCApiConDListField() As AeCApiConDType
    
    ''' <summary>
    ''' The UDF entries are held in a second array, independent of the D list, so the two lists can
    ''' differ in length or be absent separately.
    ''' </summary>
    Private aeCApiConEUdfListField() As AeCApiConEUdfType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConD", IsNullable:=false)>  _
    Public Property aeCApiConDList() As AeCApiConDType()
        Get
            ' The getter returns the array reference itself, not a copy. A caller that replaces an
            ' element of the returned array changes this object's content directly, and no
            ' PropertyChanged is raised for that. Only assigning an array through the setter
            ' notifies listeners.
            Return Me.aeCApiConDListField
        End Get
        Set
            ' Because of the XmlArrayItemAttribute, each array entry is written as an aeCApiConD
            ' element inside the aeCApiConDList wrapper. IsNullable set to False means a Nothing
            ' entry produces no element and no nil marker. For example, an array of a, Nothing and
            ' b is written as two items and read back as an array of length 2.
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
            ' Assigning the same array again still raises PropertyChanged, because the setter only
            ' stores the reference. A listener that rebuilds its view on every notification redoes
            ' that work each time.
            Me.aeCApiConEUdfListField = value
            Me.RaisePropertyChanged("aeCApiConEUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class here declares its own event and raising helper rather than sharing a base class.
    ''' A change to notification behaviour must therefore be repeated in every class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always Me. A handler subscribed to several of these objects can tell which
        ' instance changed from its sender argument, and which member changed from PropertyName.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is an anonymous XML type, like the attribute holder above. XmlSerializer maps it only as
''' the content of the element that holds it, so its properties, not its class name, decide the XML
''' shape. SerializableAttribute matters only to runtime formatter serialization; XmlSerializer
''' ignores it and uses the public read-write properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The 38 fields in this class all start as Nothing. contractNo is also the name of a member of
    ''' the approver and bid attribute classes below, but those classes are independent and nothing
    ''' links the values.
    ''' </summary>
    Private contractNoField As AttributeType

    Private contractTypeField As AttributeType

    Private statusCodeField As AttributeType

    Private contractorField As AttributeType

    Private addressCodeField As AttributeType

    Private contactNameField As AttributeType

    Private requestDateField As AttributeType

    Private awardDateField As AttributeType

    Private startDateField As AttributeType

    Private endDateField As AttributeType

    Private retainageField As AttributeType

    Private archApproverField As AttributeType

    Private progMangApproverField As AttributeType

    Private contMangApproverField As AttributeType

    Private originalAwardAmtField As AttributeType

    Private retainageAmtField As AttributeType

    Private markUpField As AttributeType

    Private fundingCodeField As AttributeType

    Private subCodeField As AttributeType

    Private contractTermCodeField As AttributeType

    Private discountDaysField As AttributeType

    Private discountPercField As AttributeType

    Private termDaysField As AttributeType

    Private liquidDamagesField As AttributeType

    Private liquidDamgStartField As AttributeType

    Private liquidDamgAmountField As AttributeType

    Private currCodeField As AttributeType

    Private currEncRateField As AttributeType

    Private descriptionField As AttributeType

    Private longDescField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Private linkTranxNumField As AttributeType

    Private bidNegotiatedField As AttributeType

    Private surveyIdField As AttributeType

    Private reviewDateField As AttributeType

    Private retainageFundingCodeField As AttributeType

    Private retainageSubCodeField As AttributeType

    ''' <summary>
    ''' This property works like the ones above: the getter returns the field, and the setter stores
    ''' the value and then raises PropertyChanged under the matching name.
    ''' </summary>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            ' Setting contractNo raises one PropertyChanged with PropertyName "contractNo". A
            ' handler of that event that assigns contractNo unconditionally triggers the setter
            ' again and recurses until the stack overflows. Handlers must guard any write-back to
            ' the property they react to.
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property

    Public Property contractType() As AttributeType
        Get
            Return Me.contractTypeField
        End Get
        Set
            Me.contractTypeField = value
            Me.RaisePropertyChanged("contractType")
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

    Public Property contactName() As AttributeType
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
            Me.RaisePropertyChanged("contactName")
        End Set
    End Property

    Public Property requestDate() As AttributeType
        Get
            Return Me.requestDateField
        End Get
        Set
            Me.requestDateField = value
            Me.RaisePropertyChanged("requestDate")
        End Set
    End Property

    Public Property awardDate() As AttributeType
        Get
            Return Me.awardDateField
        End Get
        Set
            Me.awardDateField = value
            Me.RaisePropertyChanged("awardDate")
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

    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property

    Public Property retainage() As AttributeType
        Get
            Return Me.retainageField
        End Get
        Set
            Me.retainageField = value
            ' For retainage and every other property here, the serializer writes whatever the
            ' stored object holds. This class checks no range, format or relation between fields,
            ' for example between startDate and endDate.
            Me.RaisePropertyChanged("retainage")
        End Set
    End Property

    Public Property archApprover() As AttributeType
        Get
            Return Me.archApproverField
        End Get
        Set
            Me.archApproverField = value
            Me.RaisePropertyChanged("archApprover")
        End Set
    End Property

    Public Property progMangApprover() As AttributeType
        Get
            Return Me.progMangApproverField
        End Get
        Set
            Me.progMangApproverField = value
            Me.RaisePropertyChanged("progMangApprover")
        End Set
    End Property

    Public Property contMangApprover() As AttributeType
        Get
            Return Me.contMangApproverField
        End Get
        Set
            Me.contMangApproverField = value
            Me.RaisePropertyChanged("contMangApprover")
        End Set
    End Property

    Public Property originalAwardAmt() As AttributeType
        Get
            Return Me.originalAwardAmtField
        End Get
        Set
            Me.originalAwardAmtField = value
            Me.RaisePropertyChanged("originalAwardAmt")
        End Set
    End Property

    Public Property retainageAmt() As AttributeType
        Get
            Return Me.retainageAmtField
        End Get
        Set
            Me.retainageAmtField = value
            Me.RaisePropertyChanged("retainageAmt")
        End Set
    End Property

    Public Property markUp() As AttributeType
        Get
            Return Me.markUpField
        End Get
        Set
            Me.markUpField = value
            Me.RaisePropertyChanged("markUp")
        End Set
    End Property

    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property

    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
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

    Public Property discountDays() As AttributeType
        Get
            Return Me.discountDaysField
        End Get
        Set
            Me.discountDaysField = value
            Me.RaisePropertyChanged("discountDays")
        End Set
    End Property

    Public Property discountPerc() As AttributeType
        Get
            Return Me.discountPercField
        End Get
        Set
            Me.discountPercField = value
            Me.RaisePropertyChanged("discountPerc")
        End Set
    End Property

    Public Property termDays() As AttributeType
        Get
            Return Me.termDaysField
        End Get
        Set
            Me.termDaysField = value
            Me.RaisePropertyChanged("termDays")
        End Set
    End Property

    Public Property liquidDamages() As AttributeType
        Get
            Return Me.liquidDamagesField
        End Get
        Set
            Me.liquidDamagesField = value
            Me.RaisePropertyChanged("liquidDamages")
        End Set
    End Property

    Public Property liquidDamgStart() As AttributeType
        Get
            Return Me.liquidDamgStartField
        End Get
        Set
            Me.liquidDamgStartField = value
            Me.RaisePropertyChanged("liquidDamgStart")
        End Set
    End Property

    Public Property liquidDamgAmount() As AttributeType
        Get
            Return Me.liquidDamgAmountField
        End Get
        Set
            Me.liquidDamgAmountField = value
            Me.RaisePropertyChanged("liquidDamgAmount")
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

    Public Property currEncRate() As AttributeType
        Get
            Return Me.currEncRateField
        End Get
        Set
            Me.currEncRateField = value
            Me.RaisePropertyChanged("currEncRate")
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

    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property

    Public Property bidNegotiated() As AttributeType
        Get
            Return Me.bidNegotiatedField
        End Get
        Set
            Me.bidNegotiatedField = value
            Me.RaisePropertyChanged("bidNegotiated")
        End Set
    End Property

    Public Property surveyId() As AttributeType
        Get
            Return Me.surveyIdField
        End Get
        Set
            Me.surveyIdField = value
            Me.RaisePropertyChanged("surveyId")
        End Set
    End Property

    Public Property reviewDate() As AttributeType
        Get
            Return Me.reviewDateField
        End Get
        Set
            Me.reviewDateField = value
            Me.RaisePropertyChanged("reviewDate")
        End Set
    End Property

    Public Property retainageFundingCode() As AttributeType
        Get
            Return Me.retainageFundingCodeField
        End Get
        Set
            Me.retainageFundingCodeField = value
            Me.RaisePropertyChanged("retainageFundingCode")
        End Set
    End Property

    Public Property retainageSubCode() As AttributeType
        Get
            Return Me.retainageSubCodeField
        End Get
        Set
            Me.retainageSubCodeField = value
            ' retainageSubCode is the last of the 38 properties. With no Order set, it follows the
            ' others in the output, so a new property declared after it is written after it.
            Me.RaisePropertyChanged("retainageSubCode")
        End Set
    End Property

    ''' <summary>
    ''' This event is separate from the events of the other classes. Subscribing here sees changes
    ''' only to this object's own 38 properties, not to objects nested inside the AttributeType
    ''' values they hold.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is allocated for every assignment, even when no listener
        ' is attached, because the arguments are built before RaiseEvent runs.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This details holder groups four child lists. Each list is written as a wrapper element named
''' after its property, holding one child element per non-Nothing array entry.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The approvers array holds AeCPrjConApproversType objects. Each of those serializes as an
    ''' attributes element followed by a details element.
    ''' </summary>
    Private aeCPrjConApproversListField() As AeCPrjConApproversType

    Private aeCPrjConBidListField() As AeCPrjConBidType

    Private aeCPrjConDListField() As AeCPrjConDType

    Private aeCPrjConEUdfListField() As AeCPrjConEUdfType

    ''' <summary>
    ''' The item name in this attribute is the name the serializer looks for inside the wrapper when
    ''' reading. An element with any other name inside aeCPrjConApproversList is not read into this
    ''' array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConApprovers", IsNullable:=false)>  _
    Public Property aeCPrjConApproversList() As AeCPrjConApproversType()
        Get
            Return Me.aeCPrjConApproversListField
        End Get
        Set
            Me.aeCPrjConApproversListField = value
            Me.RaisePropertyChanged("aeCPrjConApproversList")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConBid", IsNullable:=false)>  _
    Public Property aeCPrjConBidList() As AeCPrjConBidType()
        Get
            Return Me.aeCPrjConBidListField
        End Get
        Set
            Me.aeCPrjConBidListField = value
            Me.RaisePropertyChanged("aeCPrjConBidList")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConD", IsNullable:=false)>  _
    Public Property aeCPrjConDList() As AeCPrjConDType()
        Get
            Return Me.aeCPrjConDListField
        End Get
        Set
            Me.aeCPrjConDListField = value
            ' The setter replaces the whole array, and no member adds or removes single entries.
            ' Adding one row means building a longer array and assigning it, which raises a single
            ' PropertyChanged for the list name.
            Me.RaisePropertyChanged("aeCPrjConDList")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("aeCPrjConEUdf", IsNullable:=false)>  _
    Public Property aeCPrjConEUdfList() As AeCPrjConEUdfType()
        Get
            Return Me.aeCPrjConEUdfListField
        End Get
        Set
            Me.aeCPrjConEUdfListField = value
            Me.RaisePropertyChanged("aeCPrjConEUdfList")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is a named XML type, unlike the anonymous attribute and details holders, so the serializer
''' gives it the type name AeCPrjConApproversType. Each instance pairs one attributes object with
''' one details object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConApproversType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Either part may be Nothing. The serializer then omits that element, so a row can be written
    ''' with attributes and no details.
    ''' </summary>
    Private attributesField As AeCPrjConApproversTypeAttributes

    Private detailsField As AeCPrjConApproversTypeDetails

    ''' <summary>
    ''' Order values 0 and 1 place the attributes element before details, both when writing and when
    ''' reading. Once any member of a class has an Order, XmlSerializer requires one on every
    ''' serialized element member and throws when building the serializer otherwise. A property
    ''' added here therefore needs its own Order value, for example 2.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCPrjConApproversTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCPrjConApproversTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Replacing details swaps the whole object. Listeners of this row hear only "details",
            ' not the changes made inside the new object before it was assigned.
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A bid row has the same two-part shape as the approver row, with attributes first and details
''' second, fixed by the same Order values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConBidType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeCPrjConBidTypeAttributes

    Private detailsField As AeCPrjConBidTypeDetails

    ''' <summary>
    ''' The value is held as AeCPrjConBidTypeAttributes, so the element name comes from the
    ''' property, attributes, while its content comes from that anonymous class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCPrjConBidTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCPrjConBidTypeDetails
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
''' One line of the project contract's D list uses the same attributes-then-details layout. Changes
''' inside the nested objects raise events on those objects, not on this wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeCPrjConDTypeAttributes

    Private detailsField As AeCPrjConDTypeDetails

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCPrjConDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCPrjConDTypeDetails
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
''' Five fields describe one approver row. contractNo appears here as well as in the contract's own
''' attribute holder, and nothing in this class checks that the two values agree.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConApproversTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private contractNoField As AttributeType

    Private loginField As AttributeType

    Private dollarAmtField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property

    Public Property login() As AttributeType
        Get
            Return Me.loginField
        End Get
        Set
            Me.loginField = value
            Me.RaisePropertyChanged("login")
        End Set
    End Property

    ''' <summary>
    ''' dollarAmt is stored as an AttributeType like every other field in this class. The setter
    ''' does no arithmetic or validation, so any value, including Nothing, is kept as given.
    ''' </summary>
    Public Property dollarAmt() As AttributeType
        Get
            Return Me.dollarAmtField
        End Get
        Set
            Me.dollarAmtField = value
            Me.RaisePropertyChanged("dollarAmt")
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
''' This details holder declares no properties. A non-Nothing instance serializes as an empty
''' details element, and child elements in incoming XML are not kept when it is read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConApproversTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The event lets the class satisfy INotifyPropertyChanged like the other classes in this file.
    ''' With no properties, nothing in this class calls RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The bid attribute holder carries seven fields for one bidder entry on a contract. Like the other
''' anonymous holders, it is written only as the content of a bid row's attributes element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConBidTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private contractNoField As AttributeType

    Private bidderField As AttributeType

    ''' <summary>
    ''' amount is independent of the contract-level amounts in AeCPrjConETypeAttributes. No member
    ''' compares or totals bids against them.
    ''' </summary>
    Private amountField As AttributeType

    Private minorityIdField As AttributeType

    Private qualifiedField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' As in the approver holder, contractNo is repeated on each bid row. A row moved between
    ''' contracts keeps its old value until this setter is called.
    ''' </summary>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property

    Public Property bidder() As AttributeType
        Get
            Return Me.bidderField
        End Get
        Set
            Me.bidderField = value
            Me.RaisePropertyChanged("bidder")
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

    Public Property minorityId() As AttributeType
        Get
            Return Me.minorityIdField
        End Get
        Set
            Me.minorityIdField = value
            Me.RaisePropertyChanged("minorityId")
        End Set
    End Property

    Public Property qualified() As AttributeType
        Get
            Return Me.qualifiedField
        End Get
        Set
            Me.qualifiedField = value
            Me.RaisePropertyChanged("qualified")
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
    ''' Listeners attached here hear about bid attribute changes only. The owning AeCPrjConBidType
    ''' raises "attributes" only when the whole object is replaced, not when a property here
    ''' changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Only the property name is passed, never the old or new value. A listener that needs the
        ' new value reads the property back, which works because every setter stores the field
        ' before raising.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
