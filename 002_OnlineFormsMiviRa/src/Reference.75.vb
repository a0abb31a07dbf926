' Defines the XML-serialized data classes and the WCF message and client types for two SOAP
' operations: an update call built around AeSAdjETypeDetails, and a lookup request keyed by
' AeIRecEKeyType. Data nests from AeSAdjETypeDetails, which holds an array of AeSAdjEUdfType, down
' to a pairing of an attributes object (tranxNum, custom001 to custom060, editDate, editClerk)
' with a details object. Every data class keeps its values in private backing fields and raises
' PropertyChanged with the property's name whenever a setter runs, so bound views and other
' listeners see each assignment. updateAeSAdjEPortTypeClient wraps the caller's payload in
' updateAeSAdjERequest and sends it over the ClientBase channel, either blocking and returning
' only the success member or returning a Task of the whole response. findAeIRecEByKey carries a
' key and an optional facade attribute whose presence on the wire depends on facadeSpecified.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSAdjETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing array for aeSAdjEUdfList. With XmlArrayItem, each array element is written as an
    ''' aeSAdjEUdf child inside an aeSAdjEUdfList wrapper. A Nothing array leaves the wrapper out of
    ''' the XML, while an empty array writes an empty wrapper.
    ''' </summary>
    Private aeSAdjEUdfListField() As AeSAdjEUdfType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSAdjEUdf", IsNullable:=false)>  _
    Public Property aeSAdjEUdfList() As AeSAdjEUdfType()
        Get
            ' Returns the stored array reference itself. Replacing an element of the returned
            ' array changes this object but raises no PropertyChanged; only assigning a whole new
            ' array through the setter notifies listeners.
            Return Me.aeSAdjEUdfListField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads
            ' aeSAdjEUdfList back already sees the new array. There is no equality check, so
            ' assigning the same array again still raises the event.
            Me.aeSAdjEUdfListField = value
            ' The string must match the property name exactly. A misspelling still compiles but
            ' leaves bindings that listen for "aeSAdjEUdfList" stale.
            Me.RaisePropertyChanged("aeSAdjEUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attach here. In VB, RaiseEvent does nothing when no handler is attached, so
    ''' setters are safe to call on an object nobody observes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so only this class and derived classes can raise the event; every setter funnels
    ''' through here with its own property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built on each call, with Me as the sender, so one
        ' handler shared across many instances can tell which object changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSAdjEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes child. Its XmlElement Order of 0 puts this element ahead of details in
    ''' the serialized XML and in the XML read back.
    ''' </summary>
    Private attributesField As AeSAdjEUdfTypeAttributes
    
    ''' <summary>
    ''' Holds the details child, written second because its Order is 1. XmlSerializer requires that
    ''' once one element member of a type has an Order, every element member of that type has one
    ''' too.
    ''' </summary>
    Private detailsField As AeSAdjEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSAdjEUdfTypeAttributes
        Get
            ' Returns the stored reference directly. Changing fields on the returned object raises
            ' that object's own PropertyChanged, not this one's.
            Return Me.attributesField
        End Get
        Set
            ' Assigning Nothing is accepted; the serializer then omits the attributes element.
            Me.attributesField = value
            ' Raised after the field is updated, so a handler that reads attributes gets the new
            ' object.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSAdjEUdfTypeDetails
        Get
            ' Returns the current details object, which may be Nothing if it was never set or was
            ' absent from the received XML.
            Return Me.detailsField
        End Get
        Set
            ' Stores the reference as given; no copy is made here, so the caller and this object
            ' share the same details instance.
            Me.detailsField = value
            ' Listeners keyed on "details" are notified on every assignment, including assigning
            ' the same reference again.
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
Partial Public Class AeSAdjEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for tranxNum. Unlike AeSAdjEUdfType, none of these properties carries an
    ''' XmlElement Order, so the element sequence comes from the member order that XmlSerializer
    ''' reads through reflection.
    ''' </summary>
    Private tranxNumField As AttributeType
    
    ''' <summary>
    ''' First of sixty numbered custom slots, custom001 through custom060. Each has an identical
    ''' backing field and property, all typed AttributeType.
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
    
    ''' <summary>
    ''' The custom slots differ only in their three-digit suffix, which also becomes the XML element
    ''' name and the PropertyChanged name. That suffix has to stay zero-padded to three digits to
    ''' match.
    ''' </summary>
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
    
    ''' <summary>
    ''' Fields are declared in numeric order. Inserting a new member among them would also change
    ''' where its element appears when serialized, because no Order fixes the sequence.
    ''' </summary>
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
    
    ''' <summary>
    ''' custom060 is the last numbered slot; editDate and editClerk follow it.
    ''' </summary>
    Private custom060Field As AttributeType
    
    ''' <summary>
    ''' Typed AttributeType like every other member here rather than as a date, so any conversion or
    ''' formatting of the edit date belongs to AttributeType or the caller.
    ''' </summary>
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' Backing field for editClerk, also AttributeType; the class applies no validation to it.
    ''' </summary>
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property tranxNum() As AttributeType
        Get
            ' Returns the stored AttributeType reference, which is Nothing until a value is
            ' assigned or deserialized.
            Return Me.tranxNumField
        End Get
        Set
            ' Every setter in this class follows the same two steps: store, then notify. A change
            ' to the pattern needs repeating across all sixty-three properties.
            Me.tranxNumField = value
            ' The name passed here must match the property name exactly, because binding code
            ' compares these strings. A typo compiles without error but leaves that property's
            ' bindings stale.
            Me.RaisePropertyChanged("tranxNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            ' Nothing is an accepted value; the serializer then omits the custom001 element rather
            ' than writing an empty one.
            Me.custom001Field = value
            ' The raised name carries the same zero padding as the property, "custom001" and not
            ' "custom1".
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
            ' No range or format check happens in any setter. Whatever AttributeType instance is
            ' assigned is sent as is.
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
            ' As with every setter here, assigning the same instance again still raises
            ' PropertyChanged, because nothing compares old and new values.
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
            Me.custom030Field = value
            ' When this object is being filled in during deserialization, each setter raises
            ' PropertyChanged as the reader assigns it. Handlers attached before that point fire
            ' once for each element read.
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
            ' The getter and setter pair for custom040 mirrors all the others: the getter returns
            ' the field directly, and the setter writes the field and then raises the event.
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
            ' To trace one change: setting custom050 stores the value in custom050Field, then
            ' raises PropertyChanged with PropertyName "custom050" and this instance as sender.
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
            ' Last of the numbered custom slots. Any added slot would need its own backing field,
            ' property and matching name string.
            Me.custom060Field = value
            ' Notification name for the final custom slot.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            ' Returns the editDate wrapper object, not a parsed date value.
            Return Me.editDateField
        End Get
        Set
            ' The stored reference is shared with the caller, so later changes the caller makes to
            ' that AttributeType instance show up here without any event on this object.
            Me.editDateField = value
            ' Listeners on "editDate" are told after the new reference is in place.
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            ' Returns the editClerk wrapper, or Nothing when none was set or received.
            Return Me.editClerkField
        End Get
        Set
            ' Like the other members, editClerk takes any AttributeType, including Nothing.
            Me.editClerkField = value
            ' Notifies listeners using the exact property name "editClerk".
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class in this file declares its own PropertyChanged event, so a listener must subscribe
    ''' to every nested object whose changes it wants; events do not bubble from children to
    ''' parents.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same raising helper as in the other classes, kept per class because none of them shares a
    ''' base type other than Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always this attributes instance, even when the change concerns a single
        ' custom slot.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSAdjEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Only change-notification members are declared in this class body. An instance of it is what
    ''' AeSAdjEUdfType.details holds.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected helper that any property on this type would call to raise PropertyChanged.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raises with Me as sender; it does nothing when no handler is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class updateAeSAdjERequest
    
    ''' <summary>
    ''' With IsWrapped set to False on the message contract, this member is written directly as the
    ''' SOAP body element, with no extra wrapper element around it. Order 0 fixes its position in
    ''' the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeSAdjE As updateAeSAdjE
    
    ''' <summary>
    ''' Leaves updateAeSAdjE as Nothing, so the caller must assign it before sending, or the body
    ''' will carry no payload.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that sets the single body member in one step; the client's
    ''' updateAeSAdjE method builds the request the other way, through the parameterless constructor
    ''' and a field assignment.
    ''' </summary>
    Public Sub New(ByVal updateAeSAdjE As updateAeSAdjE)
        MyBase.New
        ' Stores the caller's reference as is; the request and the caller share the same payload
        ' object.
        Me.updateAeSAdjE = updateAeSAdjE
    End Sub
End Class

'''<remarks/>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Partial Public Class updateAeSAdjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of MiviRa.updateAeSAdjEPortType)
    Implements MiviRa.updateAeSAdjEPortType
    
    ''' <summary>
    ''' Uses the endpoint configuration for this contract from the application config. ClientBase
    ''' throws if the config holds no endpoint for the contract, or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the endpoint by its configuration name, which is needed when the config defines
    ''' several endpoints for this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviours from the named configuration but overrides its address with the
    ''' given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but the address arrives as an EndpointAddress, which can also
    ''' carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely in code from a binding and an address, without reading any
    ''' endpoint configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the port-type operation. It is hidden from IntelliSense by
    ''' EditorBrowsable Advanced and is reached through the interface cast in updateAeSAdjE below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSAdjEPortType_updateAeSAdjE(ByVal request As MiviRa.updateAeSAdjERequest) As MiviRa.updateAePPhsPredResponse Implements MiviRa.updateAeSAdjEPortType.updateAeSAdjE
        ' Sends the request over the ClientBase channel and blocks until the reply arrives.
        ' Communication errors and SOAP faults surface as exceptions from this call.
        Return MyBase.Channel.updateAeSAdjE(request)
    End Function
    
    ''' <summary>
    ''' Friendlier entry point: the caller passes only the payload, and gets back just the success
    ''' member of the reply.
    ''' </summary>
    Public Function updateAeSAdjE(ByVal updateAeSAdjE1 As MiviRa.updateAeSAdjE) As MiviRa.success
        ' Builds the message contract with the parameterless constructor, leaving the body member
        ' empty until the next line sets it.
        Dim inValue As MiviRa.updateAeSAdjERequest = New MiviRa.updateAeSAdjERequest()
        inValue.updateAeSAdjE = updateAeSAdjE1
        ' The cast to the interface is what routes this call to the explicit implementation above.
        ' Calling updateAeSAdjE on Me directly would resolve to this same public method instead.
        Dim retVal As MiviRa.updateAePPhsPredResponse = CType(Me,MiviRa.updateAeSAdjEPortType).updateAeSAdjE(inValue)
        ' Returns only the success part of the response. If the reply carries no success element,
        ' this returns Nothing.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit synchronous implementation, also hidden from
    ''' IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeSAdjEPortType_updateAeSAdjEAsync(ByVal request As MiviRa.updateAeSAdjERequest) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse) Implements MiviRa.updateAeSAdjEPortType.updateAeSAdjEAsync
        ' Starts the call on the channel and returns at once. Faults and communication errors are
        ' stored in the Task and surface when it is awaited.
        Return MyBase.Channel.updateAeSAdjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the whole response, so callers read .success
    ''' themselves after awaiting the Task.
    ''' </summary>
    Public Function updateAeSAdjEAsync(ByVal updateAeSAdjE As MiviRa.updateAeSAdjE) As System.Threading.Tasks.Task(Of MiviRa.updateAePPhsPredResponse)
        Dim inValue As MiviRa.updateAeSAdjERequest = New MiviRa.updateAeSAdjERequest()
        ' The parameter shares its name with the method and with the request field;
        ' inValue.updateAeSAdjE is the request's member, and the right-hand side is the argument.
        inValue.updateAeSAdjE = updateAeSAdjE
        ' Goes through the interface cast for the same reason as the synchronous wrapper, so the
        ' call reaches the explicit async implementation.
        Return CType(Me,MiviRa.updateAeSAdjEPortType).updateAeSAdjEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeIRecEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The key whose docNum identifies the record to look up; it is written as the first child
    ''' element.
    ''' </summary>
    Private aeIRecEKeyField As AeIRecEKeyType
    
    ''' <summary>
    ''' Serialized as an XML attribute rather than an element, because of XmlAttributeAttribute on
    ''' the facade property.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Follows XmlSerializer's Specified convention for facade. While this flag is False, the
    ''' facade attribute is left out of the XML entirely, and when the attribute is present in
    ''' received XML the serializer sets the flag to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Facade starts as PURCHASING, but because facadeSpecified starts False, this default is
        ' not sent unless the caller also sets facadeSpecified to True.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIRecEKey() As AeIRecEKeyType
        Get
            ' Returns the key reference, which is Nothing until set.
            Return Me.aeIRecEKeyField
        End Get
        Set
            ' Stores the caller's key object without copying it.
            Me.aeIRecEKeyField = value
            Me.RaisePropertyChanged("aeIRecEKey")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Returns PURCHASING when nothing else was assigned, whether or not the value will
            ' actually be serialized.
            Return Me.facadeField
        End Get
        Set
            ' Setting facade does not set facadeSpecified. Callers must set both, or the chosen
            ' value stays off the wire.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML; it only tells the serializer whether to
            ' emit facade.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting the flag to False drops facade from the output even after a value has been
            ' assigned to it.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners see changes to aeIRecEKey, facade and facadeSpecified as three separate property
    ''' names.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised after each assignment, with this request object as sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeIRecEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as a String because xs:integer has no fixed size. The text should be an optionally
    ''' signed run of digits, for example "1042".
    ''' </summary>
    Private docNumField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property docNum() As String
        Get
            ' Returns the raw text of the document number, or Nothing when unset, in which case
            ' the attribute is omitted.
            Return Me.docNumField
        End Get
        Set
            ' No check is made here that the string is numeric. A value that is not a valid
            ' xs:integer is only caught, if at all, by the serializer or the service.
            Me.docNumField = value
            ' Notifies listeners keyed on "docNum" after the new text is stored.
            Me.RaisePropertyChanged("docNum")
        End Set
    End Property
    
    ''' <summary>
    ''' Change notification for the key's single property.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this key instance, which may be shared with the findAeIRecEByKey that
        ' holds it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Partial Public Class findAeIRecEByKeyRequest
    
    ''' <summary>
    ''' As in updateAeSAdjERequest, IsWrapped False puts this member directly in the SOAP body at
    ''' Order 0, with no extra wrapper element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIRecEByKey As findAeIRecEByKey
    
    ''' <summary>
    ''' Leaves the body member as Nothing; it must be assigned before the request is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the single body member in one step.
    ''' </summary>
    Public Sub New(ByVal findAeIRecEByKey As findAeIRecEByKey)
        MyBase.New
        ' The parameter shadows the field name, so Me. is what selects the field as the target.
        Me.findAeIRecEByKey = findAeIRecEByKey
    End Sub
End Class
