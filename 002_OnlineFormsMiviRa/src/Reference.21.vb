' Defines XML-serializable message classes for a web service namespace, each exposing public
' read/write properties that the XmlSerializer maps to child elements of the same name. The
' wrapper types AeGisFacilityType and AeBRegEUdfType each hold an attributes object and a details
' object, written in a fixed order. The attributes classes hold one AttributeType value per named
' column. The details classes declare no properties. Every property setter stores its value and
' then raises PropertyChanged with the property's own name, so a bound view or other listener sees
' the new value immediately. Each instance keeps its state only in its own fields, and no call
' order is required beyond setting a property before reading it back.
Imports System.Xml.Serialization
Imports System.ComponentModel

''' <summary>
''' AnonymousType:=true makes the serializer treat this class as the inline content of its enclosing
''' element rather than as a named schema type. The namespace given here qualifies every element
''' produced from its properties, so incoming XML whose elements use another namespace will not bind
''' to them. DebuggerStepThrough makes the debugger step over these trivial accessors, and
''' DesignerCategory("code") opens the file in code view instead of a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeBFacEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Like every backing field in this class, it starts as Nothing. A property left at Nothing is
    ''' omitted from the serialized XML rather than written as an empty element.
    ''' </summary>
    Private regionCodeField As AttributeType

    Private facIdField As AttributeType

    ''' <summary>
    ''' The sixty numbered slots, custom001 through custom060, are separate fields rather than an
    ''' array. Adding a slot therefore needs a field, a property and a matching name string, and the
    ''' numbered name becomes the XML element name.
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
    ''' The edit fields are declared after custom060, so the serializer writes them after all the
    ''' numbered slots. Moving these declarations can change the element order that the receiving
    ''' side sees.
    ''' </summary>
    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' Each property here follows the same pattern: the getter returns the backing field unchanged,
    ''' and the setter assigns the field and then notifies listeners. There is no equality check or
    ''' validation, so assigning the same object again, or Nothing, still raises PropertyChanged.
    ''' </summary>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            ' The literal must match the property name exactly, because listeners such as data
            ' bindings find the changed member by this string. If the property is renamed without
            ' changing the literal, bound views silently stop refreshing.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property

    ''' <summary>
    ''' For example, serializing a fresh instance on which only facId was set produces a single
    ''' facId child element, and the other sixty-three properties are left out because they are
    ''' still Nothing.
    ''' </summary>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property

    ''' <summary>
    ''' The sixty custom properties differ only in name. Each one serializes as an element of that
    ''' exact name, for example &lt;custom001&gt;, in the class's namespace.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' Notification is raised after the field changes. A handler that reads custom001
            ' therefore sees the value just assigned, not the old one.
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

    ''' <summary>
    ''' Setting custom020 to a value v stores v in custom020Field and raises PropertyChanged with
    ''' PropertyName "custom020". No other slot is touched, so handlers can tell the twenty numbered
    ''' slots before it apart from this one by name alone.
    ''' </summary>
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

    ''' <summary>
    ''' Slot numbers here are part of the XML contract. Setting custom040 places the value under a
    ''' &lt;custom040&gt; element, and a receiver that expects that data under another number will
    ''' not find it.
    ''' </summary>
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
    ''' custom060 is the last numbered slot. An incoming &lt;custom061&gt; element has no matching
    ''' property, so the XmlSerializer treats it as unknown and skips it rather than failing the
    ''' whole read.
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
    ''' editDate is typed AttributeType like the other members, so this class performs no date
    ''' parsing or formatting. Whatever the AttributeType instance holds is passed through as is.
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
    ''' editClerk is the final property, so it is the last child element written for this type.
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
    ''' With no subscribers, RaiseEvent does nothing. Handlers run synchronously inside the setter,
    ''' so an exception thrown by a handler surfaces from the property assignment after the field
    ''' has already changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Declared Protected so derived classes can raise notifications for their own members. The
    ''' name is passed through without checking that such a property exists.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built for each call, and the sender is always this
        ' instance, never a parent object.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no properties, so the serializer writes it as an empty element. On reading, any child
''' content is ignored as unknown elements instead of being kept.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeBFacEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Not anonymous, so this is a named schema type in the same namespace. It acts as a wrapper that
''' pairs one attributes record with one details record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeGisFacilityType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Both fields start as Nothing. A wrapper whose attributes were never set serializes with no
    ''' attributes element at all.
    ''' </summary>
    Private attributesField As AeGisFacilityTypeAttributes

    Private detailsField As AeGisFacilityTypeDetails

    ''' <summary>
    ''' Once Order is given on any member, the XmlSerializer requires it on every serialized member
    ''' of the class. A new property added here without an Order value causes the serializer setup
    ''' to throw. Order 0 puts attributes before details.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeGisFacilityTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Replacing the whole attributes object raises a change for "attributes" only. Changes
            ' made later inside the contained object raise their own events on that object, not on
            ' this wrapper.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 puts details after attributes. Readers that enforce the schema sequence reject the
    ''' reverse order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeGisFacilityTypeDetails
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
''' Inline content of the attributes element of AeGisFacilityType. It carries the same
''' anonymous-type and namespace settings as the other attributes class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeGisFacilityTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Nine backing fields, all AttributeType and all starting as Nothing. Unset ones are omitted
    ''' from the output.
    ''' </summary>
    Private gisId1Field As AttributeType

    Private gisId2Field As AttributeType

    Private regionCodeField As AttributeType

    Private facIdField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' With no Order attributes in this class, element sequence follows the member order the
    ''' serializer reflects. Regrouping the declarations, for example moving gisId3 and gisId4 next
    ''' to gisId2, may change the XML sequence.
    ''' </summary>
    Private seqField As AttributeType

    ''' <summary>
    ''' gisId3 and gisId4 come after seq in the declarations, so they serialize after seq rather
    ''' than beside gisId1 and gisId2.
    ''' </summary>
    Private gisId3Field As AttributeType

    Private gisId4Field As AttributeType

    ''' <summary>
    ''' Same store-then-notify pattern as the other attributes class. Assigning Nothing clears the
    ''' value and drops the gisId1 element from later output.
    ''' </summary>
    Public Property gisId1() As AttributeType
        Get
            Return Me.gisId1Field
        End Get
        Set
            Me.gisId1Field = value
            Me.RaisePropertyChanged("gisId1")
        End Set
    End Property

    Public Property gisId2() As AttributeType
        Get
            Return Me.gisId2Field
        End Get
        Set
            Me.gisId2Field = value
            Me.RaisePropertyChanged("gisId2")
        End Set
    End Property

    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property

    ''' <summary>
    ''' This class has facId, regionCode, editDate and editClerk members with the same names as
    ''' those in AeBFacEUdfTypeAttributes. The classes are unrelated types, so a value must be
    ''' copied across explicitly.
    ''' </summary>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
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
    ''' Setting seq to an AttributeType value s stores s and raises PropertyChanged with "seq". No
    ''' sequence numbering or increment happens here; the caller supplies the value.
    ''' </summary>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property

    Public Property gisId3() As AttributeType
        Get
            Return Me.gisId3Field
        End Get
        Set
            Me.gisId3Field = value
            Me.RaisePropertyChanged("gisId3")
        End Set
    End Property

    ''' <summary>
    ''' gisId4 is the last property declared, so it is written last among this class's child
    ''' elements.
    ''' </summary>
    Public Property gisId4() As AttributeType
        Get
            Return Me.gisId4Field
        End Get
        Set
            Me.gisId4Field = value
            Me.RaisePropertyChanged("gisId4")
        End Set
    End Property

    ''' <summary>
    ''' Listeners must attach to each attributes instance separately. Replacing the object on the
    ''' wrapper leaves handlers attached to the old instance, which no longer receives updates.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty like AeBFacEUdfTypeDetails. It is serialized as an empty details element that follows
''' attributes in AeGisFacilityType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeGisFacilityTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same two-member wrapper shape as AeGisFacilityType, but it holds AeBRegEUdfTypeAttributes and
''' AeBRegEUdfTypeDetails instances instead.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeBRegEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeBRegEUdfTypeAttributes

    Private detailsField As AeBRegEUdfTypeDetails

    ''' <summary>
    ''' As in the other wrapper, Order values must be present on both members. Here they fix
    ''' attributes first and details second.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBRegEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Only "attributes" is reported. A listener tracking both members needs to handle the
            ' two names separately.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' A null details value is omitted, so the serialized wrapper may contain only an attributes
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBRegEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    ''' <summary>
    ''' Raised only from the two setters above, on the thread that performs the assignment.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this wrapper, so a shared handler can tell which wrapper changed from the
        ' sender argument together with the property name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
