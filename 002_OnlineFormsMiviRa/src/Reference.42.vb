
''' <summary>
''' Data classes that XmlSerializer maps to and from XML in one fixed namespace, with no validation
''' or logic beyond storing values. AeSFndCTypeDetails holds two arrays: one of AeSFndCUdfType and
''' one of AeSFndDType. Each element type pairs an attributes object with a details object.
''' AeSFndCUdfTypeAttributes carries a funding code, sixty numbered custom slots and edit date and
''' clerk values, all typed AttributeType. Every property setter first stores the value and then
''' raises PropertyChanged with that property's name, so any bound listener is told about each
''' assignment, including one that repeats the current value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing array for aeSFndCUdfList. It is Nothing until assigned, and serialization writes no
    ''' list element while it stays Nothing.
    ''' </summary>
    Private aeSFndCUdfListField() As AeSFndCUdfType
    
    ''' <summary>
    ''' Backing array for aeSFndDList. Like the other list, it is Nothing until a caller or the
    ''' deserializer assigns it.
    ''' </summary>
    Private aeSFndDListField() As AeSFndDType
    
    ''' <summary>
    ''' The property becomes a wrapper element named aeSFndCUdfList holding one aeSFndCUdf child per
    ''' entry. With IsNullable False, a Nothing entry is left out instead of being written as a nil
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSFndCUdf", IsNullable:=false)>  _
    Public Property aeSFndCUdfList() As AeSFndCUdfType()
        Get
            ' Returns the stored array itself, so writing to its elements in place changes this
            ' object without raising PropertyChanged. Only assigning a whole new array notifies
            ' listeners.
            Return Me.aeSFndCUdfListField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads the property
            ' inside PropertyChanged already sees the new array.
            Me.aeSFndCUdfListField = value
            ' Raised on every assignment, even when the same array or Nothing is assigned again.
            ' The string must match the property name exactly, because listeners match on it.
            Me.RaisePropertyChanged("aeSFndCUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper pattern as aeSFndCUdfList: an aeSFndDList element containing one aeSFndD child
    ''' per non-Nothing entry.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSFndD", IsNullable:=false)>  _
    Public Property aeSFndDList() As AeSFndDType()
        Get
            ' Hands out the live array, with the same in-place mutation caveat as the other list
            ' getter.
            Return Me.aeSFndDListField
        End Get
        Set
            ' Stored before notification, so handlers observe the updated value.
            Me.aeSFndDListField = value
            ' Fires for each set, whether or not the value changed; for example, assigning an
            ' empty array raises "aeSFndDList" just as a three-item array would.
            Me.RaisePropertyChanged("aeSFndDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners such as data bindings subscribe here. With no subscribers, RaiseEvent in Visual
    ''' Basic simply does nothing, so setters work the same with or without listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Single point through which every setter in this class reports a change. It is Protected, so
    ''' only this class or a derived class can raise the event; outside code learns of changes only
    ''' by subscribing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A fresh PropertyChangedEventArgs is built for each call, and this object is passed as
        ' the sender, so one handler shared across several instances can tell them apart.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type, unlike the anonymous types around it, so the schema can refer to it from the
''' aeSFndCUdf array items.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndCUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes part. It is Nothing until set, and then no attributes element is
    ''' serialized.
    ''' </summary>
    Private attributesField As AeSFndCUdfTypeAttributes
    
    ''' <summary>
    ''' Holds the details part, under the same Nothing rule as attributesField.
    ''' </summary>
    Private detailsField As AeSFndCUdfTypeDetails
    
    ''' <summary>
    ''' Order 0 and Order 1 make XmlSerializer write attributes before details and expect that
    ''' sequence when reading. Once any member of a class sets Order, every serialized member of
    ''' that class must set it as well, or the serializer throws when it builds its mapping. A new
    ''' property added here therefore needs an Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSFndCUdfTypeAttributes
        Get
            ' Returns the stored reference, so changes made through the returned object do not
            ' raise this class's event.
            Return Me.attributesField
        End Get
        Set
            ' Assignment first, so a handler reading attributes sees the new object.
            Me.attributesField = value
            ' Reports only that the reference was replaced; changes inside the attributes object
            ' come through that object's own PropertyChanged event.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places details after attributes in the element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSFndCUdfTypeDetails
        Get
            ' Returns the stored reference unchanged, and it may be Nothing.
            Return Me.detailsField
        End Get
        Set
            ' Assignment precedes notification, matching every other setter.
            Me.detailsField = value
            ' Fired on every assignment, including a repeat of the same reference.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Same notification contract as the container class: raising with no subscribers is harmless.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Only the two setters above call this, each passing its own property name as a literal
    ''' string.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Builds new event args on each call, with this instance as the sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous schema type, defined inline under its parent element. None of its 63 properties
''' carries an XML attribute, so each serializes as a child element named exactly as the property,
''' for example custom007.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndCUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for fundingCode. Like every field in this class, it stays Nothing until
    ''' assigned and is then left out of the output.
    ''' </summary>
    Private fundingCodeField As AttributeType
    
    ''' <summary>
    ''' First of sixty numbered backing fields, custom001Field to custom060Field. Each one is
    ''' independent and backs one property.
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
    ''' Backing field for editDate. It has the same AttributeType as the others, so nothing in this
    ''' class treats it as a date.
    ''' </summary>
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' Backing field for editClerk. It is stored and serialized exactly like the custom slots.
    ''' </summary>
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Serialized as a fundingCode element. Setting it raises "fundingCode".
    ''' </summary>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            ' Stored before notification, so handlers read the new value.
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    ''' <summary>
    ''' The numbered properties all follow one pattern: the getter returns the field, and the setter
    ''' stores the value and then raises the property's own name. For example, setting custom001
    ''' raises "custom001".
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' The name string is hand-written in each setter. If a property is renamed, its
            ' literal must change too, or listeners will watch a name that never fires.
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    ''' <summary>
    ''' Same pattern as custom001, under its own element name and event name.
    ''' </summary>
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
    
    ''' <summary>
    ''' The three-digit zero padding (custom010, not custom10) is part of the element name, so XML
    ''' with unpadded names would not bind to these properties.
    ''' </summary>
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
    
    ''' <summary>
    ''' Identical pattern; every custom slot can be set independently, and an unset slot is simply
    ''' absent from the XML.
    ''' </summary>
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
    
    ''' <summary>
    ''' Same store-then-notify setter as the slots before it.
    ''' </summary>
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
    
    ''' <summary>
    ''' Same pattern. As for every slot, assigning Nothing clears it and still raises the event.
    ''' </summary>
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
    
    ''' <summary>
    ''' Same pattern, under its own element and event name.
    ''' </summary>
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
    ''' Last numbered slot. A custom061 would need a new field, a new property and a matching event
    ''' name.
    ''' </summary>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            ' Stored before the "custom060" notification.
            Me.custom060Field = value
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an editDate element. Its value is whatever AttributeType holds, with no date
    ''' parsing here.
    ''' </summary>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            ' Assignment first, so a handler reading editDate sees the new value.
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an editClerk element under the same store-then-notify rule.
    ''' </summary>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            ' Stored before the "editClerk" notification is raised.
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' One event covers all 63 properties; handlers tell them apart only by PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared by all 63 setters, which is why each must pass its own exact name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' New args for each call, so a handler that keeps one args object keeps only that single
        ' change.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous type with no fields or properties, so it serializes as an empty details element and
''' reading it back keeps no content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndCUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The event exists to satisfy INotifyPropertyChanged. No setter in this class raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected and not called within this class, so only a derived class could raise
    ''' PropertyChanged here.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same event-raising body as the other classes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named schema type for the aeSFndD array items, with the same shape as AeSFndCUdfType: one
''' attributes object and one details object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Attributes part of the entry. It is Nothing until set and then omitted from the XML.
    ''' </summary>
    Private attributesField As AeSFndDTypeAttributes
    
    ''' <summary>
    ''' Details part of the entry, under the same Nothing rule.
    ''' </summary>
    Private detailsField As AeSFndDTypeDetails
    
    ''' <summary>
    ''' Order 0 places attributes first. As in AeSFndCUdfType, every serialized member of this class
    ''' must keep an Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSFndDTypeAttributes
        Get
            ' Returns the stored reference, so in-place edits through it raise nothing from this
            ' class.
            Return Me.attributesField
        End Get
        Set
            ' Stored before notification, so handlers read the new value.
            Me.attributesField = value
            ' Reports only that the reference was replaced, not changes inside the attributes
            ' object.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 writes details after attributes, and the same sequence is expected when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSFndDTypeDetails
        Get
            ' May return Nothing when no details were set or none were present in the XML.
            Return Me.detailsField
        End Get
        Set
            ' Same store-then-notify order as every other setter in these classes.
            Me.detailsField = value
            ' Raised for every assignment, even one that repeats the current reference.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Notification for the two properties of this class. It does nothing when there are no
    ''' subscribers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Called only by the two setters above, each with its own literal property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each call creates new args with this instance as the sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
