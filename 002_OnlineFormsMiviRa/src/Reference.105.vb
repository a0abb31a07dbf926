''' <summary>
''' Defines the XML data classes for one web-service namespace, each exposing its values through
''' properties that XmlSerializer reads and writes. There are three kinds: wrapper types that pair
''' an attributes object with a details object, attribute classes that hold one AttributeType per
''' named value, and details classes with no data. On reading, the serializer builds each object
''' with its implicit parameterless constructor and assigns every property found in the XML through
''' its setter. Each setter stores the value in its private backing field and then calls
''' RaisePropertyChanged with that property's name, so INotifyPropertyChanged listeners such as data
''' bindings see every assignment. Instances share no state, and nothing needs calling in any set
''' order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing store for regionCode, Nothing until the setter or the deserializer assigns it. While
    ''' it stays Nothing, XmlSerializer leaves the element out when writing.
    ''' </summary>
    Private regionCodeField As AttributeType

    ''' <summary>
    ''' Backing store for facId. Like every field here it is read and written only through its
    ''' property, so the change notification cannot be bypassed from outside the class.
    ''' </summary>
    Private facIdField As AttributeType

    Private bldgField As AttributeType

    ''' <summary>
    ''' Backing store for locId, the last of the four leading slots. The same four slots, in the
    ''' same order, begin AeBLocDZoneCodeTypeAttributes and appear in AeGisLocationTypeAttributes.
    ''' </summary>
    Private locIdField As AttributeType

    ''' <summary>
    ''' First of sixty numbered slots, custom001 through custom060. Each holds its own
    ''' AttributeType, and no slot is checked against another, so any subset may be filled while the
    ''' rest stay Nothing.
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

    ''' <summary>
    ''' The numbering carries on from here in steps of one. Each field name and each property's
    ''' notification string must keep the same three-digit suffix.
    ''' </summary>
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
    ''' Backing store for editDate, kept as an AttributeType like every other slot, so this class
    ''' does no date parsing or formatting.
    ''' </summary>
    Private editDateField As AttributeType

    ''' <summary>
    ''' Backing store for editClerk, the last field. The properties below follow the same field
    ''' order.
    ''' </summary>
    Private editClerkField As AttributeType

    ''' <summary>
    ''' Without an XmlElement attribute, the serializer uses the property name as the element name.
    ''' Renaming this property therefore changes the XML it reads and writes as well as the
    ''' notification name.
    ''' </summary>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set(value As AttributeType)
            ' The field is stored before the notification, so a handler that reads regionCode back
            ' during PropertyChanged already sees the new value.
            Me.regionCodeField = value
            ' The event fires on every assignment, even when the same reference is stored again or
            ' the value is Nothing. The setter has no equality check.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property

    ''' <summary>
    ''' Same get/set pattern as regionCode. Deserialization calls this setter too, so a listener
    ''' attached before ReadXml or Deserialize receives one event per element present.
    ''' </summary>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set(value As AttributeType)
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property

    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set(value As AttributeType)
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property

    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set(value As AttributeType)
            ' Assigning Nothing clears the slot, and the event still fires with the name locId.
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property

    ''' <summary>
    ''' The numbered properties repeat this block sixty times. When editing one, the field name, the
    ''' returned field and the string literal must all carry the same suffix, or the wrong slot is
    ''' stored or announced.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set(value As AttributeType)
            Me.custom001Field = value
            ' Listeners that filter on the name see "custom001" exactly. A mistyped literal here
            ' raises a valid event for a property name that does not exist.
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property

    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set(value As AttributeType)
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property

    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set(value As AttributeType)
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property

    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set(value As AttributeType)
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property

    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set(value As AttributeType)
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property

    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set(value As AttributeType)
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property

    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set(value As AttributeType)
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property

    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set(value As AttributeType)
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property

    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set(value As AttributeType)
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property

    ''' <summary>
    ''' custom010 reads and writes only custom010Field. No property here derives from or validates
    ''' another, so the slots can be assigned in any order.
    ''' </summary>
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set(value As AttributeType)
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property

    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set(value As AttributeType)
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property

    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set(value As AttributeType)
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property

    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set(value As AttributeType)
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property

    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set(value As AttributeType)
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property

    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set(value As AttributeType)
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property

    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set(value As AttributeType)
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property

    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set(value As AttributeType)
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property

    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set(value As AttributeType)
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property

    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set(value As AttributeType)
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property

    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set(value As AttributeType)
            ' Each custom setter replaces the stored reference outright. Nothing is merged with
            ' the previous AttributeType, and nothing is copied, so the caller and this object
            ' hold the same instance.
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property

    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set(value As AttributeType)
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property

    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set(value As AttributeType)
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property

    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set(value As AttributeType)
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property

    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set(value As AttributeType)
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property

    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set(value As AttributeType)
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property

    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set(value As AttributeType)
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property

    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set(value As AttributeType)
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property

    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set(value As AttributeType)
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property

    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set(value As AttributeType)
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property

    ''' <summary>
    ''' The getter returns the stored reference itself. Changes a caller makes inside the returned
    ''' AttributeType do not pass through this setter and raise no PropertyChanged here.
    ''' </summary>
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set(value As AttributeType)
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property

    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set(value As AttributeType)
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property

    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set(value As AttributeType)
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property

    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set(value As AttributeType)
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property

    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set(value As AttributeType)
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property

    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set(value As AttributeType)
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property

    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set(value As AttributeType)
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property

    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set(value As AttributeType)
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property

    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set(value As AttributeType)
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property

    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set(value As AttributeType)
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property

    ''' <summary>
    ''' custom040 follows the same rules as the slots before it. The element name in the XML is the
    ''' property name, custom040.
    ''' </summary>
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set(value As AttributeType)
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property

    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set(value As AttributeType)
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property

    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set(value As AttributeType)
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property

    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set(value As AttributeType)
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property

    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set(value As AttributeType)
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property

    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set(value As AttributeType)
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property

    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set(value As AttributeType)
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property

    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set(value As AttributeType)
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property

    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set(value As AttributeType)
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property

    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set(value As AttributeType)
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property

    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set(value As AttributeType)
            Me.custom050Field = value
            ' As with every setter here, the notification is raised on the instance being changed.
            ' A wrapper that holds this object does not raise anything for it.
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property

    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set(value As AttributeType)
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property

    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set(value As AttributeType)
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property

    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set(value As AttributeType)
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property

    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set(value As AttributeType)
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property

    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set(value As AttributeType)
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property

    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set(value As AttributeType)
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property

    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set(value As AttributeType)
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property

    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set(value As AttributeType)
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property

    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set(value As AttributeType)
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property

    ''' <summary>
    ''' The last numbered slot. A value beyond custom060 in incoming XML has no property to land in
    ''' and is not stored by this class.
    ''' </summary>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set(value As AttributeType)
            Me.custom060Field = value
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property

    ''' <summary>
    ''' editDate carries whatever AttributeType it is given. Any meaning as a date is left to the
    ''' code that reads it.
    ''' </summary>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set(value As AttributeType)
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property

    ''' <summary>
    ''' editClerk is the last property, matching the field order above.
    ''' </summary>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set(value As AttributeType)
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property

    ''' <summary>
    ''' Declaring the event with Implements satisfies INotifyPropertyChanged. Visual Basic backs it
    ''' with a hidden delegate field named PropertyChangedEvent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected, so derived classes can announce their own properties through the same event with
    ''' the same sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        ' RaiseEvent checks for attached handlers before invoking, so the call does nothing when
        ' no one has subscribed. Me is passed as the sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Marked as an anonymous XML type with no data members. Any instance serializes as an empty
''' element, and child content found when reading has no property to fill.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The event is declared so the class meets INotifyPropertyChanged like its siblings. No
    ''' property here calls RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same RaiseEvent form as AeBLocDUdfTypeAttributes. It stays callable by derived classes that
    ''' add properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeGisLocationType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the AeGisLocationTypeAttributes object. The wrapper keeps only the reference, so
    ''' changing a value inside that object raises PropertyChanged on the inner object, not on this
    ''' wrapper.
    ''' </summary>
    Private attributesField As AeGisLocationTypeAttributes
    
    ''' <summary>
    ''' Holds the AeGisLocationTypeDetails object, written as the second child element.
    ''' </summary>
    Private detailsField As AeGisLocationTypeDetails
    
    ''' <summary>
    ''' The Order values put attributes before details in the XML. Once any member of a class has an
    ''' Order, XmlSerializer requires every serialized member of that class to have one, so a new
    ''' property here needs its own Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeGisLocationTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole attributes object is the only change this wrapper reports.
            ' Listeners bound deeper must subscribe to the inner object as well.
            Me.attributesField = value
            ' After this event a listener must re-read attributes and move its subscription to the
            ' new inner object, because the old one is no longer referenced here.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeGisLocationTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Same event shape as the other classes. Because of the hidden PropertyChangedEvent field that
    ''' Visual Basic creates, RaisePropertyChanged can read the current delegate directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the current delegate into a local before the test. If another thread removes the
        ' last handler between the test and the call, the call still uses the copied, non-null
        ' delegate.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Not binds more loosely than Is, so this reads as Not (propertyChanged Is Nothing). The
        ' test is true only when at least one handler is attached.
        If (Not (propertyChanged) Is Nothing) Then
            ' Invoking the multicast delegate calls every attached handler in turn, each with this
            ' instance as the sender.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantOccType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the AeSLocGrantOccTypeAttributes object for this record. As in the other wrappers,
    ''' only the reference is owned here.
    ''' </summary>
    Private attributesField As AeSLocGrantOccTypeAttributes
    
    Private detailsField As AeSLocGrantOccTypeDetails
    
    ''' <summary>
    ''' Order 0 puts attributes first. Swapping the Order values would reverse the element order in
    ''' the XML this class writes and expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocGrantOccTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Raised only when the attributes reference is replaced, including when the
            ' deserializer assigns it while reading.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocGrantOccTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' details can be set to Nothing, and the event still fires. The serializer then omits
            ' the details element on output.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same null-safe pattern as in AeGisLocationType, so all the wrappers behave alike when no one
    ''' has subscribed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the AeSLocGrantTypeAttributes object. Apart from the two member types, this class has
    ''' the same shape as AeSLocGrantOccType.
    ''' </summary>
    Private attributesField As AeSLocGrantTypeAttributes
    
    Private detailsField As AeSLocGrantTypeDetails
    
    ''' <summary>
    ''' Element order is attributes, then details, fixed by the Order values as in the other
    ''' wrappers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocGrantTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocGrantTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' The assignment replaces the reference and drops the previous details object from
            ' this wrapper, with no merge of its contents.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers, the local is Nothing and the method returns without creating event
        ' arguments.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the AeSLocGrantUdfTypeAttributes object. The pairing of attributes with details
    ''' follows every other wrapper in the file.
    ''' </summary>
    Private attributesField As AeSLocGrantUdfTypeAttributes
    
    Private detailsField As AeSLocGrantUdfTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocGrantUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes, and it must differ from the Order on attributes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocGrantUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The name passed here is "details", matching the property, so bindings to this
            ' wrapper's details refresh when it is replaced.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Same parse as the other wrappers: true only when at least one handler is attached.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeBLocDZoneCodeTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The first four slots repeat the regionCode, facId, bldg and locId set from
    ''' AeBLocDUdfTypeAttributes. The two classes share no base type, so code that reads both must
    ''' handle each one separately.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    ''' <summary>
    ''' zoneType and zoneCode are independent slots. Neither setter checks the other.
    ''' </summary>
    Private zoneTypeField As AttributeType
    
    Private zoneCodeField As AttributeType
    
    ''' <summary>
    ''' active is an AttributeType rather than a Boolean, so this class does no true or false
    ''' conversion. Readers interpret whatever the AttributeType holds.
    ''' </summary>
    Private activeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Same store-then-notify pattern as every attribute property in this file, with the property
    ''' name as the XML element name.
    ''' </summary>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    Public Property zoneType() As AttributeType
        Get
            Return Me.zoneTypeField
        End Get
        Set
            ' Storing a new zoneType does not clear or revalidate zoneCode. Each slot changes only
            ' when its own setter is called.
            Me.zoneTypeField = value
            Me.RaisePropertyChanged("zoneType")
        End Set
    End Property
    
    Public Property zoneCode() As AttributeType
        Get
            Return Me.zoneCodeField
        End Get
        Set
            Me.zoneCodeField = value
            Me.RaisePropertyChanged("zoneCode")
        End Set
    End Property
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            ' The literal "active" must match the property name for listeners to match the event
            ' to this property.
            Me.RaisePropertyChanged("active")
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
    
    ''' <summary>
    ''' editClerk closes this class, as in the other attribute classes.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Uses the local-copy null check rather than RaiseEvent. The behavior is the same: no
        ' handlers, no call.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeBLocDZoneCodeTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' An empty details type, anonymous in the XML like its attributes partner. It serializes as an
    ''' empty element and raises no events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeGisLocationTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First of four parallel identifier slots, gisId1 through gisId4. Each is independent, and
    ''' nothing here requires them to be filled in order.
    ''' </summary>
    Private gisId1Field As AttributeType
    
    Private gisId2Field As AttributeType
    
    Private gisId3Field As AttributeType
    
    Private gisId4Field As AttributeType
    
    ''' <summary>
    ''' The regionCode, facId, bldg and locId slots follow the identifiers. They are declared in the
    ''' same order as in the other attribute classes.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locIdField As AttributeType
    
    ''' <summary>
    ''' seq is an AttributeType like the rest, so this class neither numbers nor sorts anything with
    ''' it.
    ''' </summary>
    Private seqField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' gisId1 appears first among the properties, matching the field order, and serializes under
    ''' the element name gisId1.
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
    
    Public Property gisId3() As AttributeType
        Get
            Return Me.gisId3Field
        End Get
        Set
            Me.gisId3Field = value
            Me.RaisePropertyChanged("gisId3")
        End Set
    End Property
    
    Public Property gisId4() As AttributeType
        Get
            Return Me.gisId4Field
        End Get
        Set
            ' gisId4 is the last identifier slot. A fifth identifier in incoming XML has no
            ' property to receive it.
            Me.gisId4Field = value
            Me.RaisePropertyChanged("gisId4")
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
    
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning seq only stores and announces the value. No other slot is updated from it.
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
            ' editClerk is stored before the notification, like every setter here, so handlers
            ' read the new value.
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Reads the hidden PropertyChangedEvent field once, so the check and the call both use the
        ' same delegate.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Each handler receives this attributes object as the sender. A wrapper holding it
            ' raises nothing for this change.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
