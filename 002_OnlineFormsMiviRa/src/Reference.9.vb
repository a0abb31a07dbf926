' Defines data classes that the .NET XmlSerializer reads from and writes to XML elements in one
' fixed service namespace. AeIPoeDTypeDetails holds three arrays. Each array item pairs an
' attributes object with a details object under ordered child elements, and the attributes classes
' carry AttributeType-valued fields. All logic runs through property accessors: each setter stores
' the value in its backing field and then raises PropertyChanged with the property's name, and
' each getter returns the stored reference unchanged. Instances share no state, and the only
' ordering rule is the element sequence the serializer follows.
Option Strict On
Option Explicit On



''' <summary>
''' AnonymousType:=true maps this class to an unnamed complex type nested inside its parent
''' element's schema definition, so no top-level type name exists for it. Serializable lets runtime
''' formatters persist instances. DebuggerStepThrough makes the debugger step over these trivial
''' accessors. DesignerCategory("code") makes Visual Studio open the file in the code editor rather
''' than a designer surface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeIPoeDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for the aeIPoeAction items. Nothing initialises it, so a fresh instance holds
    ''' Nothing, and the XmlSerializer then writes no aeIPoeActionList wrapper element at all. An
    ''' empty array instead produces an empty wrapper element.
    ''' </summary>
    Private aeIPoeActionListField() As AeIPoeActionType
    
    ''' <summary>
    ''' Backing store for the aeIPoeDUdf items. It starts as Nothing, so the list element is left
    ''' out of the output until an array, even a zero-length one, is assigned.
    ''' </summary>
    Private aeIPoeDUdfListField() As AeIPoeDUdfType
    
    ''' <summary>
    ''' Backing store for the aeIPoeP items. As with the other two arrays, Nothing and zero-length
    ''' serialize differently: the first omits the wrapper element, the second writes it empty.
    ''' </summary>
    Private aeIPoePListField() As AeIPoePType
    
    ''' <summary>
    ''' The property name becomes the wrapper element, and each array entry is written as a child
    ''' element named aeIPoeAction. With IsNullable:=false, a Nothing entry inside the array is
    ''' skipped rather than written as an xsi:nil element, so element count can be lower than array
    ''' length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeAction", IsNullable:=false)>  _
    Public Property aeIPoeActionList() As AeIPoeActionType()
        Get
            ' Returns the stored array reference itself. A caller that replaces an element in
            ' place, for example aeIPoeActionList(0) = x, changes this object's data without
            ' raising PropertyChanged.
            Return Me.aeIPoeActionListField
        End Get
        Set
            ' Assigns without validation or an equality check. Nothing is accepted, and
            ' reassigning the same array still raises the event on the next line.
            Me.aeIPoeActionListField = value
            ' Raised after the field is written, so a handler that reads the property sees the new
            ' array. The literal string must match the property name exactly; renaming the
            ' property without editing this string would leave listeners waiting for a name that
            ' never arrives.
            Me.RaisePropertyChanged("aeIPoeActionList")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are serialized as aeIPoeDUdf children of the aeIPoeDUdfList wrapper, with Nothing
    ''' entries omitted because IsNullable is false.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeDUdf", IsNullable:=false)>  _
    Public Property aeIPoeDUdfList() As AeIPoeDUdfType()
        Get
            Return Me.aeIPoeDUdfListField
        End Get
        Set
            ' Stores the caller's array reference, so later changes the caller makes to that same
            ' array are visible here without any notification.
            Me.aeIPoeDUdfListField = value
            Me.RaisePropertyChanged("aeIPoeDUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are serialized as aeIPoeP children of the aeIPoePList wrapper. This member carries no
    ''' Order value, so these three lists are written in declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIPoeP", IsNullable:=false)>  _
    Public Property aeIPoePList() As AeIPoePType()
        Get
            Return Me.aeIPoePListField
        End Get
        Set
            ' Same store-then-notify sequence as the other setters. No copy is taken of the
            ' incoming array.
            Me.aeIPoePListField = value
            Me.RaisePropertyChanged("aeIPoePList")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared as a plain event, so RaiseEvent with no subscribers does nothing rather than
    ''' failing. That makes every setter usable on objects nobody is listening to, such as instances
    ''' the XmlSerializer builds while reading.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can signal changes to its own members through the same event.
    ''' A new PropertyChangedEventArgs is created on each call, and handlers receive this instance
    ''' as sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the details containers, this type is named (no AnonymousType), so it maps to a reusable
''' complex type in the namespace. Each instance is one aeIPoeAction array entry, made of an
''' attributes part and a details part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeActionType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the field values for this action entry. It stays Nothing until assigned, and a Nothing
    ''' value means no attributes element is written.
    ''' </summary>
    Private attributesField As AeIPoeActionTypeAttributes
    
    ''' <summary>
    ''' Holds the details part of the entry. Its class has no serializable members, so when set it
    ''' serializes as an empty details element.
    ''' </summary>
    Private detailsField As AeIPoeActionTypeDetails
    
    ''' <summary>
    ''' Order:=0 makes attributes the first child element and Order:=1 makes details the second. The
    ''' XmlSerializer rejects a type where some serialized members specify Order and others do not,
    ''' so any member added to this class needs an Order value too.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoeActionTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replaces the whole attributes object. Changes made later inside that object raise
            ' its own PropertyChanged, not this one.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 keeps details after attributes on write. The serializer follows this sequence when
    ''' reading the element back.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoeActionTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Stores the reference and then notifies with the name "details", in the same order as
            ' the other setters.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Separate from the events of the attributes and details objects it holds. Listeners here hear
    ''' only about whole-object replacement of those two members.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Identical helper to the other classes. Each class carries its own copy because they share no
    ''' base class beyond Object.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous type nested inside its parent's schema. It holds eleven AttributeType properties, and
''' because none carries an XmlElement attribute, each is written as an element named exactly after
''' the property, in declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeIPoeActionTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First field in declaration order, which also places its element first when the object is
    ''' serialized.
    ''' </summary>
    Private seqField As AttributeType
    
    Private poItemField As AttributeType
    
    Private expActionCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private contactNameField As AttributeType
    
    Private loginField As AttributeType
    
    Private entryDateField As AttributeType
    
    Private expDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private poCodeField As AttributeType
    
    ''' <summary>
    ''' Element name is seq. Nothing is accepted and simply leaves the element out of the output.
    ''' </summary>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' The name string matches the property name; keep the two in step if either changes.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    ''' <summary>
    ''' poItem also appears in AeIPoeDUdfTypeAttributes, but each class stores its own value with no
    ''' link between the two.
    ''' </summary>
    Public Property poItem() As AttributeType
        Get
            Return Me.poItemField
        End Get
        Set
            Me.poItemField = value
            Me.RaisePropertyChanged("poItem")
        End Set
    End Property
    
    ''' <summary>
    ''' Setter stores and notifies, following the same pattern as every member in the class.
    ''' </summary>
    Public Property expActionCode() As AttributeType
        Get
            Return Me.expActionCodeField
        End Get
        Set
            Me.expActionCodeField = value
            Me.RaisePropertyChanged("expActionCode")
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
    
    Public Property contactName() As AttributeType
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
            Me.RaisePropertyChanged("contactName")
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
    ''' Typed as AttributeType like the other fields, so these members hold no .NET date type and
    ''' perform no date handling or checks.
    ''' </summary>
    Public Property entryDate() As AttributeType
        Get
            Return Me.entryDateField
        End Get
        Set
            Me.entryDateField = value
            Me.RaisePropertyChanged("entryDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Holds expDate. No ordering check between entryDate and expDate happens here, so any pair of
    ''' values is stored as given.
    ''' </summary>
    Public Property expDate() As AttributeType
        Get
            Return Me.expDateField
        End Get
        Set
            Me.expDateField = value
            Me.RaisePropertyChanged("expDate")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate, editClerk and poCode close the property list in this class and also in
    ''' AeIPoeDUdfTypeAttributes, in the same relative order.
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
    ''' Last member, so its element is written last within the attributes element.
    ''' </summary>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            ' Raised after the field is set, consistent with the other ten setters in the class.
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Each of the eleven setters raises this event once per assignment, including assignments of
    ''' Nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no fields or properties, so it serializes as an empty details element and deserializing
''' ignores nothing of its own. The event exists only to satisfy INotifyPropertyChanged; this
''' class's own code never raises it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeIPoeActionTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared so the class meets the interface contract even though no member here changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named type for each aeIPoeDUdf array entry. It mirrors AeIPoeActionType: attributes first and
''' details second, controlled by Order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoeDUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the sixty-four attribute values for this entry. Nothing omits the attributes element
    ''' from output.
    ''' </summary>
    Private attributesField As AeIPoeDUdfTypeAttributes
    
    Private detailsField As AeIPoeDUdfTypeDetails
    
    ''' <summary>
    ''' Order:=0 keeps attributes ahead of details. As in AeIPoeActionType, any new serialized
    ''' member must carry an Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoeDUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 places details second.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoeDUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assigns the details object, which has no members of its own, and then notifies with
            ' "details".
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised only when attributes or details is replaced as a whole.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous type with sixty-four AttributeType properties: poItem, custom001 to custom060, then
''' editDate, editClerk and poCode. Element names equal the property names, and output order follows
''' declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeIPoeDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First in declaration order, so poItem precedes all sixty custom elements in the output.
    ''' </summary>
    Private poItemField As AttributeType
    
    ''' <summary>
    ''' The custom fields are numbered with three zero-padded digits from 001 to 060. Their element
    ''' names keep the padding, so matching XML must use the same padded form, such as custom001
    ''' rather than custom1.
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
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private poCodeField As AttributeType
    
    ''' <summary>
    ''' Same store-then-notify accessor as the matching poItem in AeIPoeActionTypeAttributes, but
    ''' backed by this class's own field.
    ''' </summary>
    Public Property poItem() As AttributeType
        Get
            Return Me.poItemField
        End Get
        Set
            Me.poItemField = value
            Me.RaisePropertyChanged("poItem")
        End Set
    End Property
    
    ''' <summary>
    ''' Each customNNN property follows this shape. Its getter returns customNNNField, and its
    ''' setter assigns that field and raises PropertyChanged with the string "customNNN".
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' When adding or renumbering custom properties, the field, the property and this
            ' string have to change together, or listeners get a name that matches no property.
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
    
    ''' <summary>
    ''' Holds custom010. The padding stays at three digits even though two would be enough, which
    ''' keeps the names sorted in numeric order.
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
    
    ''' <summary>
    ''' Holds custom020, following the same pattern as the neighbouring properties.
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
    
    ''' <summary>
    ''' Holds custom031. No grouping or meaning is attached to any number range in the code.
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
    
    ''' <summary>
    ''' Holds custom050. Values are stored as given, without conversion or validation.
    ''' </summary>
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
    ''' Last custom property. Adding a custom061 would place its element after this one only if it
    ''' is declared here, before editDate.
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
    ''' editDate follows the custom block, so its element comes after custom060 in the output.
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
    ''' Holds editClerk. Nothing in this class fills it automatically when other fields change.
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
    ''' Last property, so poCode is the final element inside the attributes element.
    ''' </summary>
    Public Property poCode() As AttributeType
        Get
            Return Me.poCodeField
        End Get
        Set
            Me.poCodeField = value
            Me.RaisePropertyChanged("poCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised once for each of the sixty-four setters per assignment. Bulk population, such as
    ''' deserialization, produces one event per element read.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty anonymous type, like AeIPoeActionTypeDetails. It serializes as an empty details element,
''' and its event is never raised by its own code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeIPoeDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Named type for each aeIPoeP array entry, following the same attributes-then-details layout with
''' Order values as the other two entry types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPoePType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the attributes part for this entry. Nothing leaves the attributes element out of the
    ''' output.
    ''' </summary>
    Private attributesField As AeIPoePTypeAttributes
    
    Private detailsField As AeIPoePTypeDetails
    
    ''' <summary>
    ''' Order:=0 writes attributes first. Any further serialized member also needs an explicit
    ''' Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPoePTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 writes details after attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPoePTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Stores the reference and then notifies with "details", with no equality check.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Signals only whole-object replacement of attributes or details, not changes inside them.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same helper as in every class here. Passing a name that matches no property still raises the
    ''' event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
