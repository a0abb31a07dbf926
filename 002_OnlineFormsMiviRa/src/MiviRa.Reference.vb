' Holds XML-serializable data classes plus one message wrapper for a service update call. The
' first class is a flat record of 22 AttributeType properties. A second class holds an array of
' extension records, and each of those pairs an attributes object (transNo, custom001 to
' custom060, editDate, editClerk) with a details object that has no data members. Every property
' setter stores the value and then calls the class's own RaisePropertyChanged, so bound views see
' each assignment. The request class carries one body member for the outgoing message. Option
' Strict blocks implicit narrowing and late binding, and Option Explicit requires every variable
' to be declared.
Option Strict On
Option Explicit On



''' <summary>
''' These attributes drive XmlSerializer and tooling. AnonymousType:=True means the class maps to a
''' schema type defined inline in its element, so no type name is written to the XML and the element
''' name comes from the containing member. DebuggerStepThrough makes the debugger step over these
''' accessors. DesignerCategory("code") opens the file in code view. Serializable permits runtime
''' serialization of the fields, including the event's backing delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each backing field starts as Nothing. XmlSerializer writes no element for a property whose
    ''' value is Nothing, so an unset field is simply absent from the outgoing XML rather than sent
    ''' empty.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private invoiceNoField As AttributeType
    
    Private invoiceDateField As AttributeType
    
    ''' <summary>
    ''' The fields are declared in the same order as the properties below. XmlSerializer emits
    ''' elements in property declaration order when no Order is given, so reordering the properties
    ''' changes the element sequence on the wire.
    ''' </summary>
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
    ''' The property name, including its lowercase first letter, is the XML element name because no
    ''' XmlElement attribute renames it. Renaming the property renames the element and breaks the
    ''' exchange with the other side.
    ''' </summary>
    Public Property transNo() As AttributeType
        Get
            ' The getter returns the stored reference as is. A caller that mutates the returned
            ' AttributeType changes this record's state without any PropertyChanged being raised.
            Return Me.transNoField
        End Get
        Set
            ' The value is stored before the event fires, so a handler that reads the property
            ' back sees the new value. There is no equality check, so reassigning the same
            ' reference still raises the event.
            Me.transNoField = value
            ' The string passed must match the property name exactly, because binding engines
            ' compare PropertyChangedEventArgs.PropertyName against their bound path. Assigning
            ' transNo raises an event whose PropertyName is "transNo", which refreshes only
            ' controls bound to transNo.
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
    
    ''' <summary>
    ''' billingStartDate and billingEndDate are independent properties. No code here checks that one
    ''' comes before the other, so any such rule has to be enforced by whoever fills the record.
    ''' </summary>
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
    ''' billingPeriod is the last declared property, so its element is written last within this
    ''' record's content. A new property added below it would be serialized after it.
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
    
    ''' <summary>
    ''' The event implements INotifyPropertyChanged, which lets data-binding frameworks subscribe
    ''' without knowing the concrete class. Every setter in this class raises it with that setter's
    ''' own property name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected access lets a subclass raise notifications for properties it adds itself. Every
    ''' setter in this class routes through this one method instead of raising the event directly.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' VB's RaiseEvent does nothing when no handler is attached, so setting a property on an
        ' unbound instance needs no null check. The sender passed is Me, letting one handler serve
        ' several instances.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is an anonymous-type container whose only content is a list of extension records. It shares
''' the notification pattern of the other classes. Like them, it relies on the implicit public
''' parameterless constructor that XmlSerializer needs, so adding only a parameterized constructor
''' would stop deserialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The array field is Nothing until assigned. When it is Nothing, XmlSerializer omits the list
    ''' wrapper element entirely. An empty array instead produces the wrapper with no children.
    ''' </summary>
    Private aeUtlCommMeterInvUdfListField() As AeUtlCommMeterInvUdfType
    
    ''' <summary>
    ''' XmlArrayItem names each array entry aeUtlCommMeterInvUdf, while the wrapper element takes
    ''' the property name. For a three-element array, the output is one aeUtlCommMeterInvUdfList
    ''' element holding three aeUtlCommMeterInvUdf children. IsNullable:=False means an entry is
    ''' never written as an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeUtlCommMeterInvUdf", IsNullable:=false)>  _
    Public Property aeUtlCommMeterInvUdfList() As AeUtlCommMeterInvUdfType()
        Get
            Return Me.aeUtlCommMeterInvUdfListField
        End Get
        Set
            ' Only assigning a whole new array raises PropertyChanged. Replacing element 0 of the
            ' existing array in place raises nothing, so bound views must be refreshed by
            ' reassigning the array.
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
''' Unlike the other classes, this one has no AnonymousType setting, so it maps to a named schema
''' type. By default that type is named after the class, so renaming the class changes the XML type
''' name. It is the element type of the array in AeUtlCommMeterInvTypeDetails.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The attributes object holds the scalar values of one extension record. It stays Nothing, and
    ''' its element is omitted, until a caller assigns it.
    ''' </summary>
    Private attributesField As AeUtlCommMeterInvUdfTypeAttributes
    
    ''' <summary>
    ''' The details object has no data members. When assigned, it serializes as an element with no
    ''' child content. When left as Nothing, the element is omitted.
    ''' </summary>
    Private detailsField As AeUtlCommMeterInvUdfTypeDetails
    
    ''' <summary>
    ''' Order:=0 puts the attributes element before details. Once any member of a class sets Order,
    ''' XmlSerializer requires every element member of that class to set it too, so a property added
    ''' here without Order makes serializer construction throw.
    ''' </summary>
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
    
    ''' <summary>
    ''' Order:=1 keeps details after attributes. Swapping the two Order values would reverse the
    ''' element sequence, which a receiver validating against a sequence would reject.
    ''' </summary>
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
    ''' The sender passed is this record, not the containing details object. A handler on the
    ''' containing list never hears about changes here unless it subscribes to each record
    ''' separately.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This anonymous-type class carries the 63 AttributeType values of one extension record: transNo,
''' sixty numbered custom slots, and the editDate and editClerk pair. No Order is set, so the
''' elements follow property declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' transNo appears here as well as in the main record. Nothing in these classes copies or
    ''' checks one against the other, so keeping them consistent is up to whoever fills the objects.
    ''' </summary>
    Private transNoField As AttributeType
    
    ''' <summary>
    ''' The numbered fields custom001 through custom060 follow the same pattern with no validation.
    ''' Each one is independent, and any left as Nothing is omitted from the XML.
    ''' </summary>
    Private custom001Field As AttributeType
    
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    Private custom060Field As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are declared after all sixty custom fields, and their properties
    ''' follow the same order. Their elements are therefore written after custom060.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' This setter follows the store-then-notify order used throughout. A handler that reads
    ''' transNo during the event already sees the newly assigned value.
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
    
    ''' <summary>
    ''' The zero-padded suffix is part of the element name. custom001 and custom1 would be different
    ''' elements, so a name must keep its three digits to match what the other side expects.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    ''' <summary>
    ''' custom060 is the highest numbered slot. A further slot would need a new field and property
    ''' added after this one, and before editDate, to keep the numbered elements contiguous in the
    ''' output.
    ''' </summary>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate uses the same element name as the main record's editDate. Because each one sits
    ''' inside a different parent element, the two never collide in the XML.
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
    
    ''' <summary>
    ''' editClerk is the last element member, so it is written last in this record's content.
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
    ''' Each class declares its own event and raising method rather than sharing a base class.
    ''' Subscribers must attach to each instance they care about.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This anonymous-type class has no data members. It is the value of the details property on each
''' extension record, and a non-Nothing instance is written as an element with no content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The event is declared so the class meets INotifyPropertyChanged like its siblings. With no
    ''' properties, no code in this class raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' MessageContract makes this class the shape of a service message rather than a plain data type.
''' IsWrapped:=False means the body member's element becomes the message body content directly, with
''' no extra operation-named wrapper element around it. EditorBrowsable Advanced can hide the class
''' from default IntelliSense lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeUtlCommMeterInvRequest
    
    ''' <summary>
    ''' MessageBodyMember places this field in the message body under the given XML namespace.
    ''' Order:=0 fixes its position among body members, and it is currently the only one.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeUtlCommMeterInv As updateAeUtlCommMeterInv
    
    ''' <summary>
    ''' The parameterless constructor lets the service runtime create the message when reading it.
    ''' It leaves the body member as Nothing, so a caller using it must assign the field before
    ''' sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor lets a caller build the request in one step. The argument is stored by
    ''' reference without a null check, so passing Nothing leaves the body member unset.
    ''' </summary>
    Public Sub New(ByVal updateAeUtlCommMeterInv As updateAeUtlCommMeterInv)
        MyBase.New
        ' Me is needed because the parameter shares the field's name. Without it, the assignment
        ' would write the parameter to itself and the field would stay Nothing.
        Me.updateAeUtlCommMeterInv = updateAeUtlCommMeterInv
    End Sub
End Class
