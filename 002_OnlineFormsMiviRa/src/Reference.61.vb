' Defines XML-serializable data classes for a nested record. One class holds a sub-detail line's
' scalar values, another holds three arrays of child entries, and each child entry pairs an
' attributes object with a details object. XmlSerializer attributes fix the XML namespace, the
' array item names and the attributes-before-details element order. Properties without attributes
' are written as elements named after the property, so renaming a property changes the XML. Every
' class implements INotifyPropertyChanged the same way: a setter stores its value, then passes its
' own name to that class's RaisePropertyChanged, which invokes any attached handlers. The classes
' share no state and link only through properties that hold child objects or arrays.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' The namespace on XmlTypeAttribute qualifies this type's elements. AnonymousType:=true makes the
''' serializer treat the type as declared inline within its parent element, not as a named schema
''' type. DebuggerStepThrough makes the debugger step over these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApoESubDetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each private field backs the public property with the same stem. None has an initializer, so
    ''' a value that was never assigned and was absent from the deserialized XML stays Nothing, and
    ''' callers must allow for that.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private seqField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private whseField As AttributeType
    
    Private dispQtyField As AttributeType
    
    Private invoiceQtyField As AttributeType
    
    Private poSubDetailField As AttributeType
    
    Private extTotalField As AttributeType
    
    Private discountAmtField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private priorInvoiceQtyField As AttributeType
    
    Private editDateField As AttributeType
    
    Private tax1AmtField As AttributeType
    
    Private tax2AmtField As AttributeType
    
    Private taxRebateAmtField As AttributeType
    
    Private shipAmtField As AttributeType
    
    Private markupAmtField As AttributeType
    
    Private invoiceMarkupAmtField As AttributeType
    
    Private invoiceTax1AmtField As AttributeType
    
    Private invoiceTax2AmtField As AttributeType
    
    Private invoiceTaxRebateAmtField As AttributeType
    
    Private invoiceShipAmtField As AttributeType
    
    Private invoiceDiscountAmtField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private binLocationField As AttributeType
    
    Private capitalProjectField As AttributeType
    
    Private componentIdField As AttributeType
    
    Private componentField As AttributeType
    
    Private reversedQtyField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            ' The getter returns the stored field directly, with no lazy creation and no default
            ' value substituted.
            Return Me.tranxNoField
        End Get
        Set
            ' The value is stored before the notification, so a handler that reads tranxNo already
            ' sees the new value. There is no equality test, so assigning the same value again, or
            ' Nothing, still raises the event.
            Me.tranxNoField = Value
            ' The string must match the property name exactly, because handlers and data bindings
            ' compare it. For example, setting tranxNo raises one event whose PropertyName is
            ' "tranxNo"; a rename that misses this literal leaves bindings stale.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            ' Any value is accepted, including Nothing, and nothing here checks lineSeq against
            ' tranxNo or seq, so keeping them consistent is left to the caller.
            Me.lineSeqField = Value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = Value
            ' Handlers run synchronously inside this setter. If one throws, the exception leaves
            ' the setter with seq already changed, because the assignment above has run.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = Value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = Value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property whse() As AttributeType
        Get
            ' With no XmlElement attribute, the serializer names the child element after the
            ' property, so this value is written and read as a whse element in the class's
            ' namespace, matched case-sensitively.
            Return Me.whseField
        End Get
        Set
            Me.whseField = Value
            Me.RaisePropertyChanged("whse")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dispQty() As AttributeType
        Get
            Return Me.dispQtyField
        End Get
        Set
            Me.dispQtyField = Value
            Me.RaisePropertyChanged("dispQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceQty() As AttributeType
        Get
            Return Me.invoiceQtyField
        End Get
        Set
            ' Setting invoiceQty changes only this field and raises only "invoiceQty";
            ' priorInvoiceQty, extTotal and the invoice amounts are never recalculated by this
            ' class.
            Me.invoiceQtyField = Value
            Me.RaisePropertyChanged("invoiceQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property poSubDetail() As AttributeType
        Get
            Return Me.poSubDetailField
        End Get
        Set
            Me.poSubDetailField = Value
            Me.RaisePropertyChanged("poSubDetail")
        End Set
    End Property
    
    '''<remarks/>
    Public Property extTotal() As AttributeType
        Get
            Return Me.extTotalField
        End Get
        Set
            ' extTotal is stored as given, not derived from the quantities or amounts, so it can
            ' disagree with them unless the caller keeps them in step.
            Me.extTotalField = Value
            Me.RaisePropertyChanged("extTotal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discountAmt() As AttributeType
        Get
            Return Me.discountAmtField
        End Get
        Set
            Me.discountAmtField = Value
            Me.RaisePropertyChanged("discountAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = Value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property priorInvoiceQty() As AttributeType
        Get
            Return Me.priorInvoiceQtyField
        End Get
        Set
            Me.priorInvoiceQtyField = Value
            Me.RaisePropertyChanged("priorInvoiceQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            ' Deserialization fills properties through these setters, but the object is brand new
            ' then and has no handlers, so no events reach anyone while XML is read.
            Me.editDateField = Value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax1Amt() As AttributeType
        Get
            Return Me.tax1AmtField
        End Get
        Set
            Me.tax1AmtField = Value
            Me.RaisePropertyChanged("tax1Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property tax2Amt() As AttributeType
        Get
            Return Me.tax2AmtField
        End Get
        Set
            Me.tax2AmtField = Value
            Me.RaisePropertyChanged("tax2Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property taxRebateAmt() As AttributeType
        Get
            Return Me.taxRebateAmtField
        End Get
        Set
            Me.taxRebateAmtField = Value
            Me.RaisePropertyChanged("taxRebateAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shipAmt() As AttributeType
        Get
            Return Me.shipAmtField
        End Get
        Set
            Me.shipAmtField = Value
            Me.RaisePropertyChanged("shipAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markupAmt() As AttributeType
        Get
            Return Me.markupAmtField
        End Get
        Set
            Me.markupAmtField = Value
            Me.RaisePropertyChanged("markupAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceMarkupAmt() As AttributeType
        Get
            Return Me.invoiceMarkupAmtField
        End Get
        Set
            Me.invoiceMarkupAmtField = Value
            Me.RaisePropertyChanged("invoiceMarkupAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTax1Amt() As AttributeType
        Get
            Return Me.invoiceTax1AmtField
        End Get
        Set
            ' Notifications fire in the order properties are assigned: setting invoiceTax1Amt and
            ' then invoiceTax2Amt delivers "invoiceTax1Amt" first and "invoiceTax2Amt" second.
            Me.invoiceTax1AmtField = Value
            Me.RaisePropertyChanged("invoiceTax1Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTax2Amt() As AttributeType
        Get
            Return Me.invoiceTax2AmtField
        End Get
        Set
            Me.invoiceTax2AmtField = Value
            Me.RaisePropertyChanged("invoiceTax2Amt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceTaxRebateAmt() As AttributeType
        Get
            Return Me.invoiceTaxRebateAmtField
        End Get
        Set
            Me.invoiceTaxRebateAmtField = Value
            Me.RaisePropertyChanged("invoiceTaxRebateAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceShipAmt() As AttributeType
        Get
            Return Me.invoiceShipAmtField
        End Get
        Set
            Me.invoiceShipAmtField = Value
            Me.RaisePropertyChanged("invoiceShipAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceDiscountAmt() As AttributeType
        Get
            Return Me.invoiceDiscountAmtField
        End Get
        Set
            Me.invoiceDiscountAmtField = Value
            Me.RaisePropertyChanged("invoiceDiscountAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            ' Only reassigning the property raises an event here; changes made inside the object
            ' that description returns do not notify listeners of this class.
            Me.descriptionField = Value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property binLocation() As AttributeType
        Get
            Return Me.binLocationField
        End Get
        Set
            Me.binLocationField = Value
            Me.RaisePropertyChanged("binLocation")
        End Set
    End Property
    
    '''<remarks/>
    Public Property capitalProject() As AttributeType
        Get
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = Value
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    '''<remarks/>
    Public Property componentId() As AttributeType
        Get
            Return Me.componentIdField
        End Get
        Set
            Me.componentIdField = Value
            Me.RaisePropertyChanged("componentId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property component() As AttributeType
        Get
            Return Me.componentField
        End Get
        Set
            Me.componentField = Value
            Me.RaisePropertyChanged("component")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reversedQty() As AttributeType
        Get
            Return Me.reversedQtyField
        End Get
        Set
            ' reversedQty is the last property declared. A property added below it needs its own
            ' backing field and a RaisePropertyChanged call with its exact name to behave like the
            ' others.
            Me.reversedQtyField = Value
            Me.RaisePropertyChanged("reversedQty")
        End Set
    End Property
    
    ''' <summary>
    ''' A field-like event: VB keeps its handlers in a hidden delegate field named
    ''' PropertyChangedEvent, which RaisePropertyChanged reads. AddHandler combines a handler into
    ''' that delegate and RemoveHandler takes it out.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can notify for its own members. The name is not checked
    ''' against real properties, so a misspelt string raises an event that no binding recognizes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local means a handler removed on another thread after this
        ' read cannot turn the call below into a NullReferenceException.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the call is skipped, so a setter then
        ' costs only its assignment.
        If (Not (handler) Is Nothing) Then
            ' Me is passed as the sender and a new args object is built on each call. Handlers of
            ' a multicast delegate run in the order they were added, and one that throws stops the
            ' rest from running.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApoESubDetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as a wrapper element named after the property, holding one aeCApoESubDetDisb
    ''' element per array entry. IsNullable:=false means Nothing entries are left out instead of
    ''' being written as xsi:nil placeholders.
    ''' </summary>
    Private aeCApoESubDetDisbListField() As AeCApoESubDetDisbType
    
    ''' <summary>
    ''' Same wrapper pattern, with each entry written as an aeCApoESubDetAcct element.
    ''' </summary>
    Private aeCApoESubDetAcctListField() As AeCApoESubDetAcctType
    
    ''' <summary>
    ''' Entries here become aeCApoESubDetFund elements. All three arrays start as Nothing until
    ''' assigned or read from XML.
    ''' </summary>
    Private aeCApoESubDetFundListField() As AeCApoESubDetFundType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDetDisb", IsNullable:=false)>  _
    Public Property aeCApoESubDetDisbList() As AeCApoESubDetDisbType()
        Get
            ' The getter returns the array itself, so writing arr(0) = x through it changes this
            ' object without raising PropertyChanged; only assigning a whole new array notifies.
            Return Me.aeCApoESubDetDisbListField
        End Get
        Set
            ' Array assignment stores the reference, not a copy, so the caller's later edits to
            ' that same array show up here without any event.
            Me.aeCApoESubDetDisbListField = Value
            Me.RaisePropertyChanged("aeCApoESubDetDisbList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDetAcct", IsNullable:=false)>  _
    Public Property aeCApoESubDetAcctList() As AeCApoESubDetAcctType()
        Get
            Return Me.aeCApoESubDetAcctListField
        End Get
        Set
            Me.aeCApoESubDetAcctListField = Value
            ' Subscribers learn only that the list was replaced, not which entries changed, so
            ' they must re-read the whole array.
            Me.RaisePropertyChanged("aeCApoESubDetAcctList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDetFund", IsNullable:=false)>  _
    Public Property aeCApoESubDetFundList() As AeCApoESubDetFundType()
        Get
            Return Me.aeCApoESubDetFundListField
        End Get
        Set
            Me.aeCApoESubDetFundListField = Value
            ' A Nothing array is accepted and stored like any other, so readers of
            ' aeCApoESubDetFundList must test for Nothing before indexing it.
            Me.RaisePropertyChanged("aeCApoESubDetFundList")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements ties this event to INotifyPropertyChanged, so binding code that knows only the
    ''' interface can subscribe.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event's backing delegate is read once here; the test and the call below both use
        ' this snapshot.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Each of the three list setters reaches this call with its own list's property name.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApoESubDetDisbType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order:=0 on attributes and Order:=1 on details make the serializer write the attributes
    ''' element before the details element, and expect that order when reading. Once one member of a
    ''' class uses Order, the serializer requires it on every serialized element member, so a new
    ''' property here needs an Order too.
    ''' </summary>
    Private attributesField As AeCApoESubDetDisbTypeAttributes
    
    ''' <summary>
    ''' When details is Nothing, no details element is written.
    ''' </summary>
    Private detailsField As AeCApoESubDetDisbTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApoESubDetDisbTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = Value
            ' Replacing attributes swaps the whole object; listeners receive "attributes" and
            ' nothing about which values inside it differ.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApoESubDetDisbTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = Value
            ' Setting details to Nothing is allowed and still raises the event.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApoESubDetDisbTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class repeats tranxNo, lineSeq and seq from the sub-detail attributes class but keeps
    ''' its own copies; nothing links an entry's values to those of the object whose list holds it.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private seqField As AttributeType
    
    Private docNoField As AttributeType
    
    Private itemNoField As AttributeType
    
    Private invoiceQtyField As AttributeType
    
    Private extUnitCostField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = Value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = Value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = Value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property docNo() As AttributeType
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = Value
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property itemNo() As AttributeType
        Get
            Return Me.itemNoField
        End Get
        Set
            Me.itemNoField = Value
            Me.RaisePropertyChanged("itemNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invoiceQty() As AttributeType
        Get
            Return Me.invoiceQtyField
        End Get
        Set
            ' This invoiceQty is separate from the one on AeCApoESubDetTypeAttributes; setting one
            ' never changes the other.
            Me.invoiceQtyField = Value
            Me.RaisePropertyChanged("invoiceQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property extUnitCost() As AttributeType
        Get
            Return Me.extUnitCostField
        End Get
        Set
            ' extUnitCost is stored as given, and nothing here combines it with invoiceQty.
            Me.extUnitCostField = Value
            Me.RaisePropertyChanged("extUnitCost")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = Value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = Value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    ''' <summary>
    ''' The handler list lives in this instance's hidden event field; subscribing to one entry says
    ''' nothing about changes in other entries of the same array.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The snapshot means handlers added during this call start with the next notification, not
        ' this one.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' The event is raised on the thread that ran the setter, so UI listeners may need to
            ' marshal to their own thread.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApoESubDetDisbTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeCApoESubDetDisbTypeDetails has no properties, so it serializes as an empty details
    ''' element. Nothing in the class calls RaisePropertyChanged, though a derived class could call
    ''' it through the protected method.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApoESubDetAcctType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same attributes-then-details pairing as the Disb entry type, using the account-specific
    ''' attribute and details classes.
    ''' </summary>
    Private attributesField As AeCApoESubDetAcctTypeAttributes
    
    ''' <summary>
    ''' A Nothing details value is left out of the XML.
    ''' </summary>
    Private detailsField As AeCApoESubDetAcctTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApoESubDetAcctTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = Value
            ' Replacing attributes raises "attributes" once, whatever the new object contains.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApoESubDetAcctTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = Value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApoESubDetAcctTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has four distinct fields named seq, sequence, refSequence and seqNo; each is
    ''' serialized under its own property name, and none is derived from another.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private seqField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private expenseAmtField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = Value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = Value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = Value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            ' fundingCode is stored without checking it against subCode or any list of known
            ' codes.
            Me.fundingCodeField = Value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = Value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expenseAmt() As AttributeType
        Get
            Return Me.expenseAmtField
        End Get
        Set
            Me.expenseAmtField = Value
            ' expenseAmt is not summed or compared against the sub-detail's amounts anywhere in
            ' this class.
            Me.RaisePropertyChanged("expenseAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = Value
            Me.RaisePropertyChanged("sequence")
        End Set
    End Property
    
    '''<remarks/>
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = Value
            ' refSequence is not checked against sequence; any pairing between them is up to the
            ' caller.
            Me.RaisePropertyChanged("refSequence")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = Value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = Value
            ' editDate and editClerk are set only when a caller or the deserializer assigns them;
            ' no setter here updates them on its own.
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = Value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Each instance has its own subscriber list, so listeners must attach to every entry they want
    ''' to watch.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This snapshot keeps the test and the invocation below working on the same delegate.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' The PropertyName passed here is exactly the string the setter supplied.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApoESubDetAcctTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeCApoESubDetAcctTypeDetails is also empty: it serializes as an empty details element and
    ''' raises no events on its own.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApoESubDetFundType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The fund entry follows the same pair layout, with attributes before details in the XML.
    ''' </summary>
    Private attributesField As AeCApoESubDetFundTypeAttributes
    
    ''' <summary>
    ''' details starts as Nothing and is omitted from the XML while it stays that way.
    ''' </summary>
    Private detailsField As AeCApoESubDetFundTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApoESubDetFundTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = Value
            ' Subscribers to a fund entry hear "attributes" only when the whole attributes object
            ' is replaced.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApoESubDetFundTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = Value
            ' Raised after the new details object is stored, even when it is Nothing.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Binding code subscribes through INotifyPropertyChanged; nothing ties this event to the
    ''' parent's list or to the sub-detail.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The hidden delegate field is read once, so concurrent unsubscribing cannot null it
        ' between the check and the call.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' All handlers receive the same sender and args object for a given change.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
