' Defines plain data classes that XmlSerializer maps to and from elements in one XML namespace, so
' a web-service payload can be read into objects and written back out. AeCApiDTypeDetails, the
' outermost class here, holds two independent wrapped arrays. One holds AeCApiDUdfType items and
' the other holds AeCApoESubDetType items, and each item splits into an attributes object and a
' details object. Every class keeps its values in private fields behind properties. Each setter
' stores the reference it is given as is and then raises PropertyChanged with the property's name.
' No setter validates, copies or compares the incoming value.
Imports System.ComponentModel
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class AeCApiDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' AnonymousType marks this class as having no named schema type, so it only appears inline
    ''' inside its parent element. For this backing array, Nothing and a zero-length array differ to
    ''' the serializer: Nothing leaves the wrapper element out, while an empty array writes an empty
    ''' wrapper element.
    ''' </summary>
    Private aeCApiDUdfListField() As AeCApiDUdfType

    ''' <summary>
    ''' Kept apart from aeCApiDUdfListField, so the two lists can differ in length and nothing here
    ''' links an entry in one to an entry in the other.
    ''' </summary>
    Private aeCApoESubDetListField() As AeCApoESubDetType

    ''' <summary>
    ''' Written as a wrapper element named after the property, with one aeCApiDUdf child per item.
    ''' IsNullable false makes a Nothing entry get skipped rather than written as a nil element, so
    ''' a round trip can shrink the array. For example, three entries with a Nothing in the middle
    ''' are written as two aeCApiDUdf elements and read back with length 2.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApiDUdf", IsNullable:=false)>  _
    Public Property aeCApiDUdfList() As AeCApiDUdfType()
        Get
            ' Returns the stored array itself. Replacing an element through the returned array
            ' changes this object without raising PropertyChanged; only assigning a whole array
            ' notifies.
            Return Me.aeCApiDUdfListField
        End Get
        Set
            ' The field is set before the event is raised, so a handler that reads aeCApiDUdfList
            ' inside its callback sees the new array rather than the old one.
            Me.aeCApiDUdfListField = value
            Me.RaisePropertyChanged("aeCApiDUdfList")
        End Set
    End Property

    ''' <summary>
    ''' Same wrapping rule as the other list, but each item element is named aeCApoESubDet. A
    ''' Nothing entry is likewise dropped on output because IsNullable is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCApoESubDet", IsNullable:=false)>  _
    Public Property aeCApoESubDetList() As AeCApoESubDetType()
        Get
            Return Me.aeCApoESubDetListField
        End Get
        Set
            Me.aeCApoESubDetListField = value
            ' This literal must match the property name exactly. A rename that misses it leaves
            ' listeners that filter on e.PropertyName silently ignoring the change.
            Me.RaisePropertyChanged("aeCApoESubDetList")
        End Set
    End Property

    ''' <summary>
    ''' Handlers run synchronously inside the setter that raised them. An exception thrown by a
    ''' handler therefore escapes the assignment after the backing field has already changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' VB's RaiseEvent does nothing when no handler is attached, so no null check is needed.
    ''' Protected access lets a derived class raise the same notification for members it adds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class AeCApiDUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' A named XML type, unlike the anonymous classes around it. It pairs an attributes object with
    ''' a details object for one aeCApiDUdf item.
    ''' </summary>
    Private attributesField As AeCApiDUdfTypeAttributes

    Private detailsField As AeCApiDUdfTypeDetails

    ''' <summary>
    ''' Order 0 writes attributes before details, and a reader expects them in that sequence. Once
    ''' one member carries Order, XmlSerializer requires it on every element member of the class, so
    ''' an added property needs one too, such as Order 2. Without it, building the serializer fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApiDUdfTypeAttributes
        Get
            ' Returns the stored reference, so edits made through it reach this object without a
            ' PropertyChanged for attributes.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Fires on every assignment, including assigning Nothing or the very same object
            ' again, because the setter never compares old and new values.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 places details after attributes. If this value is swapped with the one on
    ''' attributes, output order flips and input in the old order is no longer read as expected.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApiDUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Same store-then-notify order as attributes, so a handler reacting to "details"
            ' already sees the new object.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    ''' <summary>
    ''' Each AeCApiDUdfType has its own event, so listeners attached to one item hear nothing from
    ''' its attributes or details children.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is Me. A handler shared across many items can use it to tell which item
        ' changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class AeCApiDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Holds 64 properties: tranxNo, lineSeq, custom001 through custom060, editDate and editClerk,
    ''' all of type AttributeType. None carries an Order or element-name attribute, so each is
    ''' written as a child element named after its property.
    ''' </summary>
    Private tranxNoField As AttributeType

    ''' <summary>
    ''' Backing field for lineSeq. Like every field in this class, it starts as the default for
    ''' AttributeType until the serializer or a caller sets it.
    ''' </summary>
    Private lineSeqField As AttributeType

    ''' <summary>
    ''' The custom fields are numbered with three zero-padded digits, so a plain text sort keeps
    ''' them in numeric order. For example, custom009 sorts before custom010.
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
    ''' Backing field for custom020. The custom run continues unchanged up to custom060, each field
    ''' having exactly one matching property.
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
    ''' Backing field for editDate. It is held as AttributeType like the custom fields, not as a
    ''' date type, so no date parsing happens in this class.
    ''' </summary>
    Private editDateField As AttributeType

    ''' <summary>
    ''' Backing field for editClerk. It is the last field, matching the last property declared
    ''' below.
    ''' </summary>
    Private editClerkField As AttributeType

    ''' <summary>
    ''' The first property after the fields. Its element name is tranxNo, taken straight from the
    ''' property name because no attribute renames it.
    ''' </summary>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            Me.tranxNoField = value
            ' Raises "tranxNo" after the store, so a listener comparing e.PropertyName to
            ' "tranxNo" reads the value just set.
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property

    ''' <summary>
    ''' Sits between tranxNo and custom001 in declaration. Moving it can change where its element
    ''' appears in the written output.
    ''' </summary>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property

    ''' <summary>
    ''' Opens the sixty numbered properties. Each one follows the same pattern of storing to its own
    ''' field and then raising its own name.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' For example, assigning custom001 twice with the same value raises two
            ' PropertyChanged events named "custom001", since nothing checks for an unchanged
            ' value.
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
            ' Each literal is tied to its own property. If custom010's setter raised "custom001"
            ' by a copy mistake, listeners would be told about the wrong member.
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
            ' Every custom setter stands alone. Assigning thirty of them in a row raises thirty
            ' separate events, one per assignment, with no batching.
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

    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' The last numbered property. A new custom061 would need its own field, property and
            ' matching literal to behave like the others.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property

    ''' <summary>
    ''' Keeps the same element naming as the custom properties, so its element is editDate.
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
    ''' The last property, so under declaration order its element comes after editDate.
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
    ''' One event serves all 64 properties. Handlers tell them apart only by the name string each
    ''' setter passes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built on each call, so every assignment allocates one
        ' even when no handler is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class AeCApiDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Declares no data members, so an instance is written as an empty details element. When
    ''' reading, any child elements inside details have no member to fill and are passed over, which
    ''' XmlSerializer reports through its UnknownElement event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Kept in the same form as the other classes, so a derived class that adds properties can
        ' notify through it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute()>  _
Partial Public Class AeCApoESubDetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Built the same way as AeCApiDUdfType but with its own attribute and detail types. The arrays
    ''' in AeCApiDTypeDetails are typed, so items of one list cannot be placed in the other.
    ''' </summary>
    Private attributesField As AeCApoESubDetTypeAttributes

    Private detailsField As AeCApoESubDetTypeDetails

    ''' <summary>
    ''' Order 0 writes attributes first. The every-member-needs-Order rule applies here as well, so
    ''' additions must carry an Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCApoESubDetTypeAttributes
        Get
            ' Returns the stored object without copying it, so edits made through the returned
            ' value raise no PropertyChanged on this item.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Store then notify, so a handler reading attributes inside the callback gets the
            ' newly assigned object.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 keeps details after attributes in both written and read XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCApoESubDetTypeDetails
        Get
            ' Returns the stored reference, which may be Nothing until the serializer or a caller
            ' sets it.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Raises "details" on every assignment, including Nothing, since no value is compared
            ' first.
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    ''' <summary>
    ''' Scoped to this item, so listeners on the parent list hear nothing when an item's attributes
    ''' or details change.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Passes Me as sender, letting one handler shared by many aeCApoESubDet items identify the
        ' item that changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
