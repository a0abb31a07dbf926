
''' <summary>
''' Holds records for XML exchange with a web service, with each value exposed through a public
''' read/write property so that XmlSerializer can read and write it. AePlanProDType is the named
''' container: it holds one AePlanProDTypeAttributes record and one AePlanProDTypeDetails record and
''' writes them as child elements in a fixed order. AePlanPhsEUdfTypeAttributes is a separate flat
''' record of AttributeType slots, and AePlanPhsEUdfTypeDetails is its companion type. Every setter
''' in every class stores the value in its private backing field first and then raises
''' PropertyChanged with the property's own name, so data-bound views and other listeners hear about
''' each change. No setter validates, converts or compares the incoming value, and a field that is
''' never assigned keeps its default.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePlanPhsEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the value behind sortCode. XmlSerializer ignores private fields and works only through
    ''' the public property. Code inside the class that writes this field directly skips the
    ''' PropertyChanged notification, so assignments should go through the property.
    ''' </summary>
    Private sortCodeField As AttributeType
    
    ''' <summary>
    ''' Backs proposal. AePlanProDTypeAttributes also has proposal and sortCode, but declares them
    ''' in the opposite order. Code that walks both records by position must not assume they share
    ''' the same sequence.
    ''' </summary>
    Private proposalField As AttributeType
    
    ''' <summary>
    ''' First of sixty numbered slots, custom001 through custom060, each with the same field,
    ''' property and notification pattern. The class gives no number any special treatment.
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
    
    ''' <summary>
    ''' Last numbered slot. Adding custom061 would need a field and a property whose setter raises
    ''' PropertyChanged with the exact string "custom061". The property name also becomes the XML
    ''' element name, so it must match the name used in the exchanged XML.
    ''' </summary>
    Private custom060Field As AttributeType
    
    ''' <summary>
    ''' Backs editDate. Despite the name, it has the same AttributeType as every other slot, and no
    ''' date parsing or formatting happens here. The value is stored as given.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Has no XmlElementAttribute, so the serializer uses the property name itself, with its exact
    ''' casing, as the child element name. Renaming the property therefore changes the XML contract
    ''' as well as the string passed to RaisePropertyChanged.
    ''' </summary>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads sortCode
            ' during PropertyChanged sees the new value; swapping the two lines would give
            ' listeners the stale value. There is no null check or equality test, so assigning
            ' Nothing is accepted and re-assigning the current value still fires the event.
            Me.sortCodeField = value
            ' The literal must equal the property name exactly. Binding engines match this string
            ' against property names, so a typo would leave bound views showing an old value
            ' without raising any error.
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same store-then-notify pattern as sortCode. Every property in these classes follows
    ''' it, so a listener can subscribe once to PropertyChanged and filter by PropertyName.
    ''' </summary>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    ''' <summary>
    ''' Worked flow: with one handler subscribed, setting custom001 stores the value and then calls
    ''' that handler once, with this object as sender and "custom001" as PropertyName. With no
    ''' subscribers, RaiseEvent does nothing and only the assignment takes effect.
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
    
    ''' <summary>
    ''' Behaves the same as custom001. The zero-padded three-digit suffix is part of the name, so an
    ''' element or lookup spelled custom25 would not bind to this property.
    ''' </summary>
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
            ' The event string carries the same zero padding as the property name. A listener
            ' filtering for "custom50" would never match this notification.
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
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    ''' <summary>
    ''' Comes after the numbered slots. Like them it has no XmlElementAttribute, so its element name
    ''' is simply editDate.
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
    ''' Implements the standard INotifyPropertyChanged event. Handlers run synchronously on the
    ''' thread that called the setter, so a slow handler delays that caller. A handler that throws
    ''' sends the exception back to the caller after the field has already been updated.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class notifies listeners through this one method. Because it is
    ''' Protected, a derived class can call it to announce changes to properties it adds, passing
    ''' that property's exact name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent in Visual Basic checks for subscribers itself, so no null test on the event
        ' is needed here.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' An anonymous type in the same namespace with no data members. A non-Nothing instance serializes
''' as an element with no content. When reading, any child elements the XML carries have no member
''' to bind to, so the serializer treats them as unknown elements and skips them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePlanPhsEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Gives this empty record the same change-notification contract as the other classes, so code
    ''' that subscribes generically can treat every record alike.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a subclass that adds members can notify through the same event the other
    ''' classes use.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the nested record classes, this type is declared without AnonymousType, which makes it a
''' named XML type that other schema types can reference. It is the container that ties one
''' attributes record to one details record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePlanProDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A plain reference that the container never creates. After construction it is Nothing until a
    ''' caller or the deserializer assigns a record, so code reading attributes must allow for
    ''' Nothing.
    ''' </summary>
    Private attributesField As AePlanProDTypeAttributes
    
    ''' <summary>
    ''' Also starts as Nothing. If it is still Nothing at serialization time, the serializer leaves
    ''' out the details element rather than writing an empty one.
    ''' </summary>
    Private detailsField As AePlanProDTypeDetails
    
    ''' <summary>
    ''' Order:=0 places the attributes element first. Once any member uses Order, XmlSerializer
    ''' requires it on every element member of the type, so a new property here needs its own
    ''' explicit Order or serializer setup fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePlanProDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replaces the whole record reference. The previous record keeps any handlers that
            ' were attached to it, so listeners watching inner values must detach from the old
            ' object and attach to the new one themselves.
            Me.attributesField = value
            ' Listeners only learn that the attributes record was swapped. Later edits to the
            ' record's own properties raise that record's PropertyChanged, not this container's.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 writes details after attributes. Swapping the two Order values would reverse the
    ''' written element order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePlanProDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' As with attributes, the new details object replaces the old one outright, and no
            ' check is made that it differs from the current reference.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised only when attributes or details is replaced as a whole, since those are the
    ''' container's only properties.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Callers pass "attributes" or "details", the exact property names, so listeners can tell
    ''' which of the two records was swapped.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous nested record carried by AePlanProDType.attributes. Every member is an AttributeType
''' slot with the same store-then-notify setter, and the class enforces no rules across fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePlanProDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs proposal. No member of this class computes anything from another, so this value is
    ''' never checked against sortCode, lineItem or any other slot.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private basicField As AttributeType
    
    Private suffixField As AttributeType
    
    Private lineItemField As AttributeType
    
    Private itemTypeField As AttributeType
    
    ''' <summary>
    ''' Backs um. Short names such as um, coe and itmdsc serve as both property names and XML
    ''' element names. Renaming them for readability would change the exchanged XML.
    ''' </summary>
    Private umField As AttributeType
    
    Private itmdscField As AttributeType
    
    ''' <summary>
    ''' Backs qty. The class never multiplies or sums qty, unitCost and extCost, so setting qty or
    ''' unitCost leaves extCost unchanged. Keeping extCost consistent is up to whoever fills the
    ''' record.
    ''' </summary>
    Private qtyField As AttributeType
    
    Private eqpUnitField As AttributeType
    
    Private matUnitField As AttributeType
    
    Private labUnitField As AttributeType
    
    Private unitCostField As AttributeType
    
    Private extCostField As AttributeType
    
    Private dailyOutField As AttributeType
    
    Private labUnitHrsField As AttributeType
    
    Private coeField As AttributeType
    
    Private commentFlagField As AttributeType
    
    Private laborIndxField As AttributeType
    
    Private zoneField As AttributeType
    
    Private zoneTimeField As AttributeType
    
    Private prepCodeField As AttributeType
    
    Private prepAdjField As AttributeType
    
    Private cwsSizeField As AttributeType
    
    Private cwsResultField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private craftAdjField As AttributeType
    
    Private asmCodeField As AttributeType
    
    ''' <summary>
    ''' First of five independent slots, adef through edef. Each has its own field, property and
    ''' event name, and none is derived from another.
    ''' </summary>
    Private adefField As AttributeType
    
    Private bdefField As AttributeType
    
    Private cdefField As AttributeType
    
    Private ddefField As AttributeType
    
    Private edefField As AttributeType
    
    Private demoYnField As AttributeType
    
    ''' <summary>
    ''' The field name starts with a lower-case d, but the property is DBasic. The XML element name
    ''' and the PropertyChanged string both follow the property, so "DBasic" is what appears in the
    ''' XML and in notifications.
    ''' </summary>
    Private dBasicField As AttributeType
    
    Private dSuffixField As AttributeType
    
    Private dPercField As AttributeType
    
    Private lineNumField As AttributeType
    
    Private labCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' With no XmlElementAttribute or Order on any member, this class takes its XML element names
    ''' from the property names and leaves element order to the serializer's default. Moving a
    ''' property can change where its element appears in the output.
    ''' </summary>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    Public Property basic() As AttributeType
        Get
            Return Me.basicField
        End Get
        Set
            Me.basicField = value
            Me.RaisePropertyChanged("basic")
        End Set
    End Property
    
    Public Property suffix() As AttributeType
        Get
            Return Me.suffixField
        End Get
        Set
            Me.suffixField = value
            Me.RaisePropertyChanged("suffix")
        End Set
    End Property
    
    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            Me.RaisePropertyChanged("lineItem")
        End Set
    End Property
    
    Public Property itemType() As AttributeType
        Get
            Return Me.itemTypeField
        End Get
        Set
            Me.itemTypeField = value
            Me.RaisePropertyChanged("itemType")
        End Set
    End Property
    
    Public Property um() As AttributeType
        Get
            Return Me.umField
        End Get
        Set
            Me.umField = value
            Me.RaisePropertyChanged("um")
        End Set
    End Property
    
    Public Property itmdsc() As AttributeType
        Get
            Return Me.itmdscField
        End Get
        Set
            Me.itmdscField = value
            Me.RaisePropertyChanged("itmdsc")
        End Set
    End Property
    
    Public Property qty() As AttributeType
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = value
            Me.RaisePropertyChanged("qty")
        End Set
    End Property
    
    Public Property eqpUnit() As AttributeType
        Get
            Return Me.eqpUnitField
        End Get
        Set
            Me.eqpUnitField = value
            Me.RaisePropertyChanged("eqpUnit")
        End Set
    End Property
    
    Public Property matUnit() As AttributeType
        Get
            Return Me.matUnitField
        End Get
        Set
            Me.matUnitField = value
            Me.RaisePropertyChanged("matUnit")
        End Set
    End Property
    
    Public Property labUnit() As AttributeType
        Get
            Return Me.labUnitField
        End Get
        Set
            Me.labUnitField = value
            Me.RaisePropertyChanged("labUnit")
        End Set
    End Property
    
    Public Property unitCost() As AttributeType
        Get
            Return Me.unitCostField
        End Get
        Set
            Me.unitCostField = value
            Me.RaisePropertyChanged("unitCost")
        End Set
    End Property
    
    Public Property extCost() As AttributeType
        Get
            Return Me.extCostField
        End Get
        Set
            Me.extCostField = value
            Me.RaisePropertyChanged("extCost")
        End Set
    End Property
    
    Public Property dailyOut() As AttributeType
        Get
            Return Me.dailyOutField
        End Get
        Set
            Me.dailyOutField = value
            Me.RaisePropertyChanged("dailyOut")
        End Set
    End Property
    
    Public Property labUnitHrs() As AttributeType
        Get
            Return Me.labUnitHrsField
        End Get
        Set
            Me.labUnitHrsField = value
            Me.RaisePropertyChanged("labUnitHrs")
        End Set
    End Property
    
    Public Property coe() As AttributeType
        Get
            Return Me.coeField
        End Get
        Set
            Me.coeField = value
            Me.RaisePropertyChanged("coe")
        End Set
    End Property
    
    Public Property commentFlag() As AttributeType
        Get
            Return Me.commentFlagField
        End Get
        Set
            Me.commentFlagField = value
            Me.RaisePropertyChanged("commentFlag")
        End Set
    End Property
    
    Public Property laborIndx() As AttributeType
        Get
            Return Me.laborIndxField
        End Get
        Set
            Me.laborIndxField = value
            Me.RaisePropertyChanged("laborIndx")
        End Set
    End Property
    
    Public Property zone() As AttributeType
        Get
            Return Me.zoneField
        End Get
        Set
            Me.zoneField = value
            Me.RaisePropertyChanged("zone")
        End Set
    End Property
    
    Public Property zoneTime() As AttributeType
        Get
            Return Me.zoneTimeField
        End Get
        Set
            Me.zoneTimeField = value
            Me.RaisePropertyChanged("zoneTime")
        End Set
    End Property
    
    Public Property prepCode() As AttributeType
        Get
            Return Me.prepCodeField
        End Get
        Set
            Me.prepCodeField = value
            Me.RaisePropertyChanged("prepCode")
        End Set
    End Property
    
    Public Property prepAdj() As AttributeType
        Get
            Return Me.prepAdjField
        End Get
        Set
            Me.prepAdjField = value
            Me.RaisePropertyChanged("prepAdj")
        End Set
    End Property
    
    Public Property cwsSize() As AttributeType
        Get
            Return Me.cwsSizeField
        End Get
        Set
            Me.cwsSizeField = value
            Me.RaisePropertyChanged("cwsSize")
        End Set
    End Property
    
    Public Property cwsResult() As AttributeType
        Get
            Return Me.cwsResultField
        End Get
        Set
            Me.cwsResultField = value
            Me.RaisePropertyChanged("cwsResult")
        End Set
    End Property
    
    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
        End Set
    End Property
    
    Public Property craftAdj() As AttributeType
        Get
            Return Me.craftAdjField
        End Get
        Set
            Me.craftAdjField = value
            Me.RaisePropertyChanged("craftAdj")
        End Set
    End Property
    
    Public Property asmCode() As AttributeType
        Get
            Return Me.asmCodeField
        End Get
        Set
            Me.asmCodeField = value
            Me.RaisePropertyChanged("asmCode")
        End Set
    End Property
    
    Public Property adef() As AttributeType
        Get
            Return Me.adefField
        End Get
        Set
            Me.adefField = value
            Me.RaisePropertyChanged("adef")
        End Set
    End Property
    
    Public Property bdef() As AttributeType
        Get
            Return Me.bdefField
        End Get
        Set
            Me.bdefField = value
            Me.RaisePropertyChanged("bdef")
        End Set
    End Property
    
    Public Property cdef() As AttributeType
        Get
            Return Me.cdefField
        End Get
        Set
            Me.cdefField = value
            Me.RaisePropertyChanged("cdef")
        End Set
    End Property
    
    Public Property ddef() As AttributeType
        Get
            Return Me.ddefField
        End Get
        Set
            Me.ddefField = value
            Me.RaisePropertyChanged("ddef")
        End Set
    End Property
    
    Public Property edef() As AttributeType
        Get
            Return Me.edefField
        End Get
        Set
            Me.edefField = value
            Me.RaisePropertyChanged("edef")
        End Set
    End Property
    
    Public Property demoYn() As AttributeType
        Get
            Return Me.demoYnField
        End Get
        Set
            Me.demoYnField = value
            Me.RaisePropertyChanged("demoYn")
        End Set
    End Property
    
    ''' <summary>
    ''' DBasic differs from basic above only by a leading D with its capital, and XML names are
    ''' case-sensitive. Changing the case or spelling of either name could make the two properties
    ''' clash or rename an element.
    ''' </summary>
    Public Property DBasic() As AttributeType
        Get
            Return Me.dBasicField
        End Get
        Set
            Me.dBasicField = value
            ' Passes "DBasic", not "dBasic", so listeners filtering on the name must use the
            ' capital D.
            Me.RaisePropertyChanged("DBasic")
        End Set
    End Property
    
    Public Property DSuffix() As AttributeType
        Get
            Return Me.dSuffixField
        End Get
        Set
            Me.dSuffixField = value
            Me.RaisePropertyChanged("DSuffix")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same capital-D naming as DBasic and DSuffix. Its value is stored as given, with
    ''' no range or format check.
    ''' </summary>
    Public Property DPerc() As AttributeType
        Get
            Return Me.dPercField
        End Get
        Set
            Me.dPercField = value
            Me.RaisePropertyChanged("DPerc")
        End Set
    End Property
    
    ''' <summary>
    ''' Backs lineNum. Nothing in the class keeps line numbers unique or in order across records, so
    ''' duplicates and gaps are accepted.
    ''' </summary>
    Public Property lineNum() As AttributeType
        Get
            Return Me.lineNumField
        End Get
        Set
            Me.lineNumField = value
            Me.RaisePropertyChanged("lineNum")
        End Set
    End Property
    
    Public Property labCode() As AttributeType
        Get
            Return Me.labCodeField
        End Get
        Set
            Me.labCodeField = value
            Me.RaisePropertyChanged("labCode")
        End Set
    End Property
    
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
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
    ''' editClerk is the last member in declaration order, as in AePlanPhsEUdfTypeAttributes. Both
    ''' classes end with the editDate and editClerk pair.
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
    ''' Raised once per assignment to any of the record's properties. A bulk fill of every slot
    ''' therefore produces one notification per property set.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this record passes its own property name here. A derived class adding a slot
    ''' should do the same so that listeners can filter by name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Anonymous details record paired with AePlanProDTypeAttributes. Like AePlanPhsEUdfTypeDetails, it
''' declares no data members, so serializing a non-Nothing instance writes an element with no
''' content.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePlanProDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Gives the empty details record the same notification contract as the container and the
    ''' attributes record.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a subclass that adds properties can notify through the shared event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
