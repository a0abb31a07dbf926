' Defines the XML-serializable data types and the WCF client used to exchange records with a SOAP
' service; Option Strict Off lets this file rely on implicit conversions and late binding. A
' lookup starts from a caller's findAeCApiConEByKey value, which is wrapped in a
' findAeCApiConEByKeyRequest and sent through the client's channel. It comes back as a
' findAeCApiConEByKeyResponse, whose aeCApiConE member the synchronous wrapper unwraps. Each data
' class keeps values in private fields behind properties whose setters store the value and then
' raise PropertyChanged, so bound listeners see every assignment. updateAeCPrjConE pairs an
' optional facade attribute with a facadeSpecified flag that decides whether the attribute is
' written at all.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml
Imports System.Xml.Serialization



''' <summary>
''' Record with two child elements, attributes then details, in the service's XML namespace.
''' XmlSerializer demands that once any element member carries an Order value, every element member
''' of the type does too. Any property added here therefore needs its own Order, or building the
''' serializer throws InvalidOperationException. DebuggerStepThrough makes the debugger step over
''' these accessors instead of into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes child object, which stays Nothing until assigned. XmlSerializer omits
    ''' an element whose reference is Nothing, so an unset value produces no attributes element in
    ''' the request.
    ''' </summary>
    Private attributesField As AeCApiConEUdfTypeAttributes
    
    ''' <summary>
    ''' Holds the details child object. Order 1 on its property makes it serialize after attributes,
    ''' and an element arriving out of that order may not bind on deserialization.
    ''' </summary>
    Private detailsField As AeCApiConEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiConEUdfTypeAttributes
        Get
            ' The getter returns the stored reference itself, so changing members of the returned
            ' object raises events on that child object, not on this one.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The setter raises the event after storing the value, so a handler reading attributes
            ' already sees the new object. It fires even when the same reference is assigned
            ' again, because no equality check is made.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiConEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged so that data binding can observe this type. Handlers
    ''' receive the property name passed to RaisePropertyChanged, which must match the public
    ''' property name exactly for bindings to refresh.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared helper for the setters. Being Protected, it also lets subclasses raise change
    ''' notifications for their own properties through the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In VB, RaiseEvent does nothing when no handler is attached, so setters are safe to call
        ' before anyone subscribes and need no null check on the event.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCApiConEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every member of this class uses the same AttributeType, so the sixty numbered slots and the
    ''' transaction and edit fields share one shape on the wire. None of them has an XmlElement
    ''' attribute, so each element name defaults to its property name, and no Order is required
    ''' because no member sets one.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    ''' <summary>
    ''' Numbered slots run from 001 to 060 without gaps. Code that addresses them by index must
    ''' therefore build the name with three-digit zero padding, so slot 7 becomes custom007.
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
    ''' Holds the edit date element. Like the other slots it is Nothing until set, and when it is
    ''' Nothing the serializer leaves the element out.
    ''' </summary>
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' Last backing field. Together with tranxNo and the sixty numbered slots, it makes sixty-three
    ''' optional child elements for this anonymous schema type.
    ''' </summary>
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            ' Stores the new value before notifying, the same order every setter in this class
            ' follows. A handler that reads tranxNo during the event therefore gets the updated
            ' value.
            Me.tranxNoField = value
            ' The literal string must be kept in step with the property name. Renaming the
            ' property without changing this string would leave listeners watching a name that is
            ' never raised.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            ' Assigning Nothing is accepted and still raises the event. It then removes the
            ' custom001 element from the serialized output.
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            ' Like every numbered setter, this one raises the event on each assignment. Code that
            ' fills all sixty slots in a loop therefore triggers sixty separate notifications.
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' custom060 is the highest numbered slot, so an index above 60 has no matching
            ' property here.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            ' Returns the stored AttributeType as-is. Any conversion of its content into a date
            ' happens elsewhere, since nothing in this class interprets it.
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
            ' Stored and announced the same way as every other slot. Neither this setter nor the
            ' editDate setter fills the other value automatically.
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' One event covers all sixty-three properties, so a handler must switch on PropertyName to
    ''' tell which slot changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same helper as in the other data classes. Each class declares its own copy because each has
    ''' its own event to raise.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCApiConEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The details type has no properties, so it serializes as an empty element and never calls
    ''' RaisePropertyChanged. Nothing ever raises this event, but it satisfies the
    ''' INotifyPropertyChanged contract.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so any subclass that adds members could still raise the change event through it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCApiConEByKeyRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCApiConEByKey As findAeCApiConEByKey
    
    ''' <summary>
    ''' A parameterless constructor is required so the message serializer can create the request
    ''' before filling the body member from the incoming message.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets callers build a request in one step. Passing Nothing leaves the body member empty, and
    ''' the message then carries no element for it.
    ''' </summary>
    Public Sub New(ByVal findAeCApiConEByKey As findAeCApiConEByKey)
        MyBase.New
        Me.findAeCApiConEByKey = findAeCApiConEByKey
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCApiConEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCApiConE As AeCApiConEType
    
    ''' <summary>
    ''' Used when WCF deserializes a reply. aeCApiConE stays Nothing if the reply body has no
    ''' matching element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Builds a response around an existing record, for example in tests or on a service side that
    ''' reuses this contract.
    ''' </summary>
    Public Sub New(ByVal aeCApiConE As AeCApiConEType)
        MyBase.New
        Me.aeCApiConE = aeCApiConE
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeCApiConEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeCApiConEByKeyPortType)
    Implements OnlineForms.MiviRa.findAeCApiConEByKeyPortType
    
    ''' <summary>
    ''' Takes its endpoint from the application's configuration. ClientBase throws
    ''' InvalidOperationException if zero or several endpoints are configured for this contract, and
    ''' in that case a named overload must be used.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects one named endpoint element from configuration, which resolves the ambiguity when
    ''' several endpoints exist for the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the binding from the named configuration but replaces its address with the given
    ''' string. This lets one configuration serve several servers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, except that an EndpointAddress can also carry identity or
    ''' headers along with the URI.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Bypasses configuration entirely. Binding and address come from code, which suits callers
    ''' with no config file.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCApiConEByKeyPortType_findAeCApiConEByKey(ByVal request As OnlineForms.MiviRa.findAeCApiConEByKeyRequest) As OnlineForms.MiviRa.findAeCApiConEByKeyResponse Implements OnlineForms.MiviRa.findAeCApiConEByKeyPortType.findAeCApiConEByKey
        ' Explicit implementation of the service contract. MyBase.Channel creates the channel on
        ' first use and opens the client if it isn't open yet, and faults or transport errors
        ' surface here as exceptions. EditorBrowsable Advanced hides this member from IntelliSense
        ' in favour of the simpler wrapper.
        Return MyBase.Channel.findAeCApiConEByKey(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCApiConEByKey(ByVal findAeCApiConEByKey1 As OnlineForms.MiviRa.findAeCApiConEByKey) As OnlineForms.MiviRa.AeCApiConEType
        ' A parameter can't take the name findAeCApiConEByKey here, because in VB a function's own
        ' name is the implicit return variable; hence the suffix 1. The wrapper packs the argument
        ' into a request, sends it, and unpacks the reply.
        Dim inValue As OnlineForms.MiviRa.findAeCApiConEByKeyRequest = New OnlineForms.MiviRa.findAeCApiConEByKeyRequest()
        inValue.findAeCApiConEByKey = findAeCApiConEByKey1
        ' The cast to the interface routes the call through the explicit implementation above, so
        ' both entry points share a single channel path.
        Dim retVal As OnlineForms.MiviRa.findAeCApiConEByKeyResponse = CType(Me,OnlineForms.MiviRa.findAeCApiConEByKeyPortType).findAeCApiConEByKey(inValue)
        ' Only the record is returned and the response wrapper is discarded. A reply without the
        ' element yields Nothing here.
        Return retVal.aeCApiConE
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCApiConEByKeyPortType_findAeCApiConEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeCApiConEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCApiConEByKeyResponse) Implements OnlineForms.MiviRa.findAeCApiConEByKeyPortType.findAeCApiConEByKeyAsync
        ' Returns the channel's task without awaiting it. Faults therefore appear when the caller
        ' awaits the task or reads its result, not when this call is made.
        Return MyBase.Channel.findAeCApiConEByKeyAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCApiConEByKeyAsync(ByVal findAeCApiConEByKey As OnlineForms.MiviRa.findAeCApiConEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCApiConEByKeyResponse)
        ' Here the parameter can share the type's name because the function is named
        ' findAeCApiConEByKeyAsync, which doesn't clash with it.
        Dim inValue As OnlineForms.MiviRa.findAeCApiConEByKeyRequest = New OnlineForms.MiviRa.findAeCApiConEByKeyRequest()
        inValue.findAeCApiConEByKey = findAeCApiConEByKey
        ' Unlike the synchronous wrapper, this returns the task of the whole response, so callers
        ' must read aeCApiConE from the awaited result themselves.
        Return CType(Me,OnlineForms.MiviRa.findAeCApiConEByKeyPortType).findAeCApiConEByKeyAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCPrjConE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record sent in an update request, serialized as the first and only child element. It is
    ''' Nothing until set, and then no element is written.
    ''' </summary>
    Private aeCPrjConEField As AeCPrjConEType
    
    ''' <summary>
    ''' Value of the facade XML attribute on the request element. Its type is an enum, so it can't
    ''' be Nothing and always holds some member.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer's Specified convention: when a property named facadeSpecified exists, the
    ''' facade attribute is written only if this flag is True. On reading, the flag is set when the
    ''' attribute is present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Sets a default facade but leaves facadeSpecified False. A freshly built request therefore
    ''' sends no facade attribute at all, even though facade reads CONTRACT locally.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Only the local value changes here. For CONTRACT to reach the service, a caller must also
        ' set facadeSpecified to True.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCPrjConE() As AeCPrjConEType
        Get
            Return Me.aeCPrjConEField
        End Get
        Set
            Me.aeCPrjConEField = value
            Me.RaisePropertyChanged("aeCPrjConE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' After deserialization this returns CONTRACT when the incoming element had no facade
            ' attribute, because the constructor default is never overwritten in that case.
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not turn on facadeSpecified. Setting facade to some value
            ' while leaving the flag False still sends no attribute.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag itself out of the XML; it only steers whether facade is
            ' emitted.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' This flag raises its own change event, separate from facade, so a binding can react
            ' to the attribute being switched on or off.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners get one notification per setter call on aeCPrjConE, facade or facadeSpecified;
    ''' nothing is raised for members changed inside the nested record.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCPrjConEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same two-part layout as AeCApiConEUdfType: an attributes element at Order 0, stored here and
    ''' Nothing until assigned.
    ''' </summary>
    Private attributesField As AeCPrjConETypeAttributes
    
    ''' <summary>
    ''' Details element at Order 1. Because both elements carry Order, any new element member of
    ''' this type also needs one.
    ''' </summary>
    Private detailsField As AeCPrjConETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCPrjConETypeAttributes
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
    Public Property details() As AeCPrjConETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised by both setters after the field is stored, so handlers always observe the new value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Kept Protected as in the sibling types. Subclasses can therefore announce changes to added
    ''' members without redeclaring the event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
