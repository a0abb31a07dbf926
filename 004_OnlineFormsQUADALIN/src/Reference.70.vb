' Holds the XML data shapes and the SOAP client for a warehouse lookup web service call. Every
' data class here stores its values in private fields and exposes them through properties whose
' setters raise PropertyChanged, so bound UI or other listeners can see changes. Attribute and
' detail classes nest inside a parent element type, and child element order is fixed with
' XmlElement Order where it is declared. A request is built by wrapping a query object in a
' message contract. The client sends it over a WCF channel and unwraps the response's array for
' the caller. Apart from that, the classes share no state.
Imports System.ServiceModel
Imports System.Xml.Serialization



''' <summary>
''' Flat bag of AttributeType slots: a warehouse slot, sixty numbered custom slots, and edit date
''' and clerk slots. AnonymousType:=true makes XmlSerializer treat it as an inline type of its
''' parent element rather than a named schema type. The class is named "Attributes", but its
''' properties carry no XmlAttribute marker, so XmlSerializer writes each one as a child element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeIWhsEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for warehouse. It stays Nothing until assigned, and XmlSerializer leaves a
    ''' Nothing reference element out of the output, since no IsNullable is set.
    ''' </summary>
    Private warehouseField As AttributeType
    
    ''' <summary>
    ''' First of sixty numbered backing fields, custom001Field through custom060Field. Each one
    ''' follows the same Nothing-until-set rule as warehouseField.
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
    ''' Edit date and clerk slots come after the custom range. They are also AttributeType, so any
    ''' date or clerk formatting lives inside that type, not here.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every property in this class uses the same pattern: the getter returns the field, and the
    ''' setter stores the value and then notifies.
    ''' </summary>
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            ' The value is stored before the event fires. A handler that reads warehouse back
            ' inside PropertyChanged therefore already sees the new value.
            Me.warehouseField = value
            ' No equality check is made first. Assigning the same instance again still raises
            ' PropertyChanged. The string must match the property name exactly, or bound listeners
            ' will ignore the notice.
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    ''' <summary>
    ''' custom001 through custom060 repeat this shape unchanged. When renaming one, change the
    ''' property, its field and the literal passed to RaisePropertyChanged together.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' Literal names like this one are not checked by the compiler. A typo here compiles
            ' but notifies listeners about a property that does not exist.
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
    ''' custom060 is the last numbered slot. Adding custom061 would need a new field, a new property
    ''' and a matching literal, with nothing else depending on the count.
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
    ''' Same setter pattern as the custom slots. The raised name "editDate" is the property name,
    ''' not the field name.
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
    ''' INotifyPropertyChanged event. In VB this declaration also creates the hidden
    ''' PropertyChangedEvent delegate field that RaisePropertyChanged reads.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared notification helper, called by every setter in the class. It is Protected, so only
    ''' this class or a subclass can raise the event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local first. If a listener detaches on another thread
        ' between the null test and the call, the local copy still holds the old handler and
        ' cannot turn into Nothing.
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the method does nothing. Plain serialization and deserialization
        ' therefore run without any listener attached.
        If (Not (propertyChangedHandler) Is Nothing) Then
            ' A new PropertyChangedEventArgs is built for each call, with Me as sender, so
            ' listeners can tell which instance changed.
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Declares no data members, only the notification plumbing. An instance therefore serializes as an
''' empty element, and its RaisePropertyChanged is never called from within the class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeIWhsEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same copy-then-invoke pattern as above. It is kept so that a subclass adding properties can
    ''' raise notices the same way.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Named, non-anonymous parent type for a security record. It pairs an attributes element with a
''' details element, which are written and read in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIWhsSecurityType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until set. A record without attributes then serializes with no attributes element at
    ''' all.
    ''' </summary>
    Private attributesField As AeIWhsSecurityTypeAttributes
    
    ''' <summary>
    ''' Holds the details part. In the shown code that type carries no data, so this element is
    ''' always empty when present.
    ''' </summary>
    Private detailsField As AeIWhsSecurityTypeDetails
    
    ''' <summary>
    ''' Order:=0 places attributes before details. XmlSerializer requires that when one element
    ''' member of a type has an Order, every element member of that type has one too. So any
    ''' property added here needs its own Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIWhsSecurityTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 keeps details after attributes. Swapping the numbers would change the element
    ''' sequence sent on the wire.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIWhsSecurityTypeDetails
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
    ''' Raises the event for attributes and details changes. It notifies only when the reference is
    ''' replaced, not when a property inside the nested object changes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Four AttributeType slots for a security entry: warehouse, role, edit date and edit clerk. Like
''' the user-defined attribute bag above, it is anonymous and written as child elements in
''' declaration order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeIWhsSecurityTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private warehouseField As AttributeType
    
    ''' <summary>
    ''' Role slot, Nothing until assigned. Its setter raises "roleId", matching the property name.
    ''' </summary>
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Same store-then-notify setter as the other attribute bags. The notice fires after the field
    ''' holds the new value.
    ''' </summary>
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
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
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Empty details type for the security record. Apart from the event plumbing it has no members, so
''' it round-trips as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeIWhsSecurityTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' WCF message contract for the request side. IsWrapped:=false puts the findAeIWhsEByDocument
''' element straight into the SOAP body, with no extra operation wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIWhsEByDocumentRequest
    
    ''' <summary>
    ''' A public field, not a property, with no change notice. The namespace on the body member sets
    ''' the namespace of the element written into the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIWhsEByDocument As findAeIWhsEByDocument
    
    ''' <summary>
    ''' Leaves the body member Nothing. A caller must fill findAeIWhsEByDocument before sending, or
    ''' the body carries no query element.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that stores the query object by reference. Later changes to that
    ''' object are still seen when the message is serialized.
    ''' </summary>
    Public Sub New(ByVal findAeIWhsEByDocument As findAeIWhsEByDocument)
        MyBase.New
        Me.findAeIWhsEByDocument = findAeIWhsEByDocument
    End Sub
End Class

''' <summary>
''' Response message contract, also unwrapped. Its single body member is the returned array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIWhsEByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is written as an aeIWhsE element. IsNullable:=false means a Nothing entry
    ''' is left out rather than sent as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeIWhsE", IsNullable:=false)>  _
    Public aeIWhsEList() As AeIWhsEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the array reference as given. A Nothing array leaves aeIWhsEList Nothing.
    ''' </summary>
    Public Sub New(ByVal aeIWhsEList() As AeIWhsEType)
        MyBase.New
        Me.aeIWhsEList = aeIWhsEList
    End Sub
End Class

''' <summary>
''' WCF client proxy. ClientBase supplies the Channel and the connection lifetime, and this class
''' implements the port-type interface so calls can reach that channel. Instances should be closed
''' or aborted by the caller, as with any ClientBase.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeIWhsEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeIWhsEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeIWhsEByDocumentPortType
    
    ''' <summary>
    ''' Parameterless ClientBase construction reads the endpoint for this contract from the
    ''' application configuration. It fails if no matching endpoint, or more than one, is
    ''' configured.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint element from configuration when several exist for the same contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the configured binding for the named endpoint but replaces its address with the given
    ''' string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the string overload, but takes a prepared EndpointAddress, which can also carry
    ''' identity or headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client fully in code, with no configuration file needed. The binding must match
    ''' what the service expects.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation with a prefixed name, so it does not clash with the public
    ''' convenience method of the same operation. EditorBrowsable Advanced hides it from normal
    ''' IntelliSense.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeIWhsEByDocumentPortType_findAeIWhsEByDocument(ByVal request As OnlineForms.QUADALIN.findAeIWhsEByDocumentRequest) As OnlineForms.QUADALIN.findAeIWhsEByDocumentResponse Implements OnlineForms.QUADALIN.findAeIWhsEByDocumentPortType.findAeIWhsEByDocument
        ' Passes the full request message straight to the channel proxy, which serializes it and
        ' performs the SOAP call.
        Return MyBase.Channel.findAeIWhsEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call. It wraps the query in a request, sends it and hands back only
    ''' the array, so the caller never sees the message contract types.
    ''' </summary>
    Public Function findAeIWhsEByDocument(ByVal findAeIWhsEByDocument1 As OnlineForms.QUADALIN.findAeIWhsEByDocument) As OnlineForms.QUADALIN.AeIWhsEType()
        ' A new request is built on every call, so requests are not shared between calls on the
        ' same client.
        Dim inValue As OnlineForms.QUADALIN.findAeIWhsEByDocumentRequest = New OnlineForms.QUADALIN.findAeIWhsEByDocumentRequest()
        inValue.findAeIWhsEByDocument = findAeIWhsEByDocument1
        ' Casting Me to the interface routes the call to the prefixed implementation above. The
        ' convenience method cannot call that member by its interface name directly, because the
        ' implementing method has a different public name.
        Dim retVal As OnlineForms.QUADALIN.findAeIWhsEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeIWhsEByDocumentPortType).findAeIWhsEByDocument(inValue)
        ' Returns the array as deserialized. It can be Nothing when the response holds no list, so
        ' callers should test before looping.
        Return retVal.aeIWhsEList
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit implementation. It returns the channel's task without
    ''' awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeIWhsEByDocumentPortType_findAeIWhsEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeIWhsEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIWhsEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeIWhsEByDocumentPortType.findAeIWhsEByDocumentAsync
        ' No await here, so any fault surfaces when the caller awaits the returned task.
        Return MyBase.Channel.findAeIWhsEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous version, this returns the whole response message, not just the array.
    ''' Callers must read aeIWhsEList from the awaited result.
    ''' </summary>
    Public Function findAeIWhsEByDocumentAsync(ByVal findAeIWhsEByDocument As OnlineForms.QUADALIN.findAeIWhsEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeIWhsEByDocumentResponse)
        Dim inValue As OnlineForms.QUADALIN.findAeIWhsEByDocumentRequest = New OnlineForms.QUADALIN.findAeIWhsEByDocumentRequest()
        inValue.findAeIWhsEByDocument = findAeIWhsEByDocument
        ' Same interface cast as the synchronous path, for the same reason: it reaches the
        ' prefixed Async implementation.
        Return CType(Me,OnlineForms.QUADALIN.findAeIWhsEByDocumentPortType).findAeIWhsEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Query object for a document-based lookup. It carries a template record, an optional sort list
''' and a facade selector written as an XML attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class findAePProEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Template record for the search. It is written first because of its Order:=0.
    ''' </summary>
    Private aePProEField As AePProEType
    
    ''' <summary>
    ''' Sort specification. It is Nothing by default, in which case XmlSerializer writes no list
    ''' element.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Holds the facade value. The constructor gives it a default, but that value is sent only if
    ''' facadeFieldSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Presence flag for the facade attribute, following the XmlSerializer "Specified" convention.
    ''' It starts False.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Sets facade to WORKMGT but leaves facadeSpecified False. A freshly built query therefore
    ''' omits the facade attribute unless the caller sets facadeSpecified to True.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' This default also shows up locally when the property is read, even though nothing is
        ' sent. After deserialization without the attribute, the value stays WORKMGT.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePProE() As AePProEType
        Get
            Return Me.aePProEField
        End Get
        Set
            Me.aePProEField = value
            Me.RaisePropertyChanged("aePProE")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray Order:=1 writes the list element after the template. Each SortObjectType inside it
    ''' is written as a sortOrder element, and Nothing entries are dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute on this element rather than as a child, so it takes no Order.
    ''' XmlSerializer emits it only while facadeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Setting facade alone does not make it appear in the XML. facadeSpecified must also
            ' be set to True.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still reads it by name to
    ''' decide whether to write facade, and sets it to True when a facade attribute is read in.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared notifier for the four properties of this query. Its local-copy guard means no
    ''' listener is needed for serialization to work.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChangedHandler) Is Nothing) Then
            propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
