'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPartDistTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for warehouse; it starts as Nothing and is only set through the property
    ''' below. XmlSerializer never reads private fields, so the value reaches or leaves the XML only
    ''' through the public property. While the field is Nothing, no warehouse element is written.
    ''' </summary>
    Private warehouseField As AttributeType
    
    Private partField As AttributeType
    
    Private seqField As AttributeType
    
    ''' <summary>
    ''' All eleven fields share the one AttributeType. Each element of the attributes block is read
    ''' and written the same way, and only the property name tells them apart in the XML.
    ''' </summary>
    Private accountTypeField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property warehouse() As AttributeType
        Get
            ' Returns the stored reference as it is, with no lazy creation. A caller that never
            ' set warehouse, and a document that had no warehouse element, both get Nothing here.
            Return Me.warehouseField
        End Get
        Set
            ' The value is stored before RaisePropertyChanged is called. A handler that reads
            ' warehouse from inside its PropertyChanged callback therefore already sees the new
            ' value; raising first would hand it the old one.
            Me.warehouseField = value
            ' No equality check comes first. Assigning the same reference again, or Nothing over
            ' Nothing, still raises PropertyChanged, so listeners must tolerate repeats.
            ' XmlSerializer fills objects through these setters, so events also fire for each
            ' element read during deserialization.
            Me.RaisePropertyChanged("warehouse")
        End Set
    End Property
    
    '''<remarks/>
    Public Property part() As AttributeType
        Get
            Return Me.partField
        End Get
        Set
            Me.partField = value
            ' The literal must match the property name exactly, case included. Binding code
            ' matches it against property names, so renaming part without editing this string
            ' leaves bound views stale and gives no error.
            Me.RaisePropertyChanged("part")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' With no XmlElementAttribute, the property name is used as the XML element name.
            ' Renaming seq would change the element the serializer expects, and incoming documents
            ' would no longer fill it.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property accountType() As AttributeType
        Get
            Return Me.accountTypeField
        End Get
        Set
            Me.accountTypeField = value
            Me.RaisePropertyChanged("accountType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            ' Same store-then-notify order as the other setters. lockedDist holds an AttributeType
            ' like its neighbours, so no flag logic is applied here; any meaning it has is decided
            ' by whatever reads it.
            Me.RaisePropertyChanged("lockedDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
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
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden field named PropertyChangedEvent.
    ''' RaisePropertyChanged reads that field directly, and it stays Nothing until the first handler
    ''' is added.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every property setter in this class funnels through this method. It is Protected, so a
    ''' derived class can raise notifications for names of its own.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied into a local before testing it. If another thread removes the
        ' last handler between the test and the call, the local still holds the old list and no
        ' NullReferenceException occurs.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the field is Nothing, and the call is skipped. Setting a property on
        ' an object nobody listens to is then just a field store.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPartDistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeIPartDistTypeDetails declares no properties, so nothing in this class ever calls
    ''' RaisePropertyChanged and this event never fires from shown code. XmlSerializer writes an
    ''' instance as an element with no children.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' AeSBldCType pairs one attributes object with one details object as two child elements. Unlike
''' the anonymous types in this document, it is declared as a named XML type, so other types can
''' refer to it by that name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSBldCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSBldCTypeAttributes
    
    Private detailsField As AeSBldCTypeDetails
    
    ''' <summary>
    ''' Order fixes attributes as the first child element. Once any member carries Order,
    ''' XmlSerializer requires it on every serialized element member of the class. A new property
    ''' added without Order makes the serializer throw when it is created.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSBldCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 puts details after attributes. A document with the two elements swapped will not
    ''' fill both properties on reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSBldCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Event required by INotifyPropertyChanged. It is raised only from the two setters above, with
    ''' the names "attributes" and "details".
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same local-copy pattern as in the first class. It guards against the handler list being
    ''' emptied between the Nothing test and the invoke.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocProgramTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocProgramTypeAttributes is declared Partial, so more members may be added in another
    ''' declaration of the same class. Those members join the same PropertyChanged event and the
    ''' same XML element.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    Private locIdField As AttributeType
    
    Private programCdField As AttributeType
    
    Private fromDateField As AttributeType
    
    Private toDateField As AttributeType
    
    ''' <summary>
    ''' percUtilized and sqft are kept as AttributeType, like every other field. No numeric range or
    ''' parsing is applied here, and any check on them lies with the code that fills or reads the
    ''' AttributeType.
    ''' </summary>
    Private percUtilizedField As AttributeType
    
    Private sqftField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' seq is declared last here, while it comes third in AeIPartDistTypeAttributes. Without Order
    ''' settings the serializer takes element order from member order, so moving this property can
    ''' change the order in which elements are written.
    ''' </summary>
    Private seqField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            ' Plain read of the field; no conversion and no default. Nothing means the element was
            ' absent or never assigned.
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            ' Stores the new facId reference and then notifies. The order matters for handlers
            ' that read the property during the callback.
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property programCd() As AttributeType
        Get
            Return Me.programCdField
        End Get
        Set
            Me.programCdField = value
            Me.RaisePropertyChanged("programCd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromDate() As AttributeType
        Get
            Return Me.fromDateField
        End Get
        Set
            ' fromDate and toDate are set independently. Nothing here compares them, so a toDate
            ' earlier than fromDate is accepted and passed through as is.
            Me.fromDateField = value
            Me.RaisePropertyChanged("fromDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property toDate() As AttributeType
        Get
            Return Me.toDateField
        End Get
        Set
            Me.toDateField = value
            Me.RaisePropertyChanged("toDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property percUtilized() As AttributeType
        Get
            Return Me.percUtilizedField
        End Get
        Set
            Me.percUtilizedField = value
            Me.RaisePropertyChanged("percUtilized")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sqft() As AttributeType
        Get
            Return Me.sqftField
        End Get
        Set
            Me.sqftField = value
            Me.RaisePropertyChanged("sqft")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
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
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            ' Every setter passes its own property name as a string literal. A mismatch between
            ' the literal and the property name is caught neither here nor at compile time.
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same behaviour as the earlier RaisePropertyChanged; only the local variable is named
    ''' changedHandler. Both forms snapshot PropertyChangedEvent before the test.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            ' Handlers run on the calling thread and in their own order. If one throws, the
            ' exception propagates out through the property setter after the field has already
            ' been changed.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocProgramTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Array backing the list of UDF entries. Nothing and an empty array differ: Nothing omits the
    ''' wrapper element entirely, while an empty array writes an empty wrapper element.
    ''' </summary>
    Private aeSLocProgramUdfListField() As AeSLocProgramUdfType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocProgramUdf", IsNullable:=false)>  _
    Public Property aeSLocProgramUdfList() As AeSLocProgramUdfType()
        Get
            ' Returns the array itself. Replacing one of its elements alters this object without
            ' raising PropertyChanged; only assigning a whole new array through the setter
            ' notifies.
            Return Me.aeSLocProgramUdfListField
        End Get
        Set
            ' The XmlArrayItemAttribute above names each child element aeSLocProgramUdf inside the
            ' aeSLocProgramUdfList wrapper. IsNullable:=false means a Nothing entry in the array
            ' is skipped rather than written as an xsi:nil element.
            Me.aeSLocProgramUdfListField = value
            Me.RaisePropertyChanged("aeSLocProgramUdfList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocProgramUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocProgramUdfType uses the same two-part shape as AeSBldCType. An attributes object is
    ''' followed by a details object, in the order fixed by the Order values below.
    ''' </summary>
    Private attributesField As AeSLocProgramUdfTypeAttributes
    
    Private detailsField As AeSLocProgramUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocProgramUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Assigning Nothing is allowed and still raises PropertyChanged. The attributes
            ' element is then left out when the object is serialized.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocProgramUdfTypeDetails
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
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            ' Invoked synchronously; the setter does not return until every subscribed handler has
            ' finished.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPcoDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSPcoDTypeAttributes has seventeen AttributeType fields, more than any other attribute set
    ''' in this document. Its location fields, regionCode through locId, match those of
    ''' AeSLocProgramTypeAttributes, but the two classes share no base type.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    Private locIdField As AttributeType
    
    Private seqField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    ''' <summary>
    ''' ocCode is held like every other attribute. The class does not link it to companyId or
    ''' deptId, so consistency between the three is left to the callers.
    ''' </summary>
    Private ocCodeField As AttributeType
    
    Private dateFromField As AttributeType
    
    Private dateToField As AttributeType
    
    ''' <summary>
    ''' percentOccupancy is stored without any range check. A value outside 0 to 100, or a
    ''' non-numeric one, is kept and serialized unchanged.
    ''' </summary>
    Private percentOccupancyField As AttributeType
    
    Private sqftField As AttributeType
    
    Private lockedOccField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' linkTranxNum is the last field and so the last property, which makes it the last element
    ''' written in this block.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dateFrom() As AttributeType
        Get
            Return Me.dateFromField
        End Get
        Set
            ' dateFrom and dateTo follow the same pattern as fromDate and toDate in the location
            ' program attributes: stored separately, with no ordering check between them.
            Me.dateFromField = value
            Me.RaisePropertyChanged("dateFrom")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dateTo() As AttributeType
        Get
            Return Me.dateToField
        End Get
        Set
            Me.dateToField = value
            Me.RaisePropertyChanged("dateTo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property percentOccupancy() As AttributeType
        Get
            Return Me.percentOccupancyField
        End Get
        Set
            Me.percentOccupancyField = value
            Me.RaisePropertyChanged("percentOccupancy")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sqft() As AttributeType
        Get
            Return Me.sqftField
        End Get
        Set
            Me.sqftField = value
            Me.RaisePropertyChanged("sqft")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lockedOcc() As AttributeType
        Get
            Return Me.lockedOccField
        End Get
        Set
            Me.lockedOccField = value
            Me.RaisePropertyChanged("lockedOcc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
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
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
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
    ''' Backing event for the RaiseEvent call below. Subscribers are added with AddHandler or
    ''' through WithEvents.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' From here on, each class raises the event with RaiseEvent instead of copying the delegate.
    ''' The effect matches the earlier classes: the hidden field is snapshotted and a Nothing test
    ''' is made before invoking.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' When no handler is attached, RaiseEvent does nothing, so setters on an unobserved object
        ' raise no error.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPcoDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Two independent child lists. Either can be Nothing while the other is filled, and the
    ''' serializer writes only the wrappers whose arrays are not Nothing.
    ''' </summary>
    Private aeSPcoDUdfListField() As AeSPcoDUdfType
    
    Private aeSPcoUsgDListField() As AeSPcoUsgDType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSPcoDUdf", IsNullable:=false)>  _
    Public Property aeSPcoDUdfList() As AeSPcoDUdfType()
        Get
            ' Returns the UDF array as stored. Its length is whatever was assigned or
            ' deserialized, and no maximum is enforced here.
            Return Me.aeSPcoDUdfListField
        End Get
        Set
            Me.aeSPcoDUdfListField = value
            Me.RaisePropertyChanged("aeSPcoDUdfList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSPcoUsgD", IsNullable:=false)>  _
    Public Property aeSPcoUsgDList() As AeSPcoUsgDType()
        Get
            ' The usage list uses the item element name aeSPcoUsgD. Items of AeSPcoUsgDType are
            ' read and written under that name inside the aeSPcoUsgDList wrapper.
            Return Me.aeSPcoUsgDListField
        End Get
        Set
            ' Replacing the array raises "aeSPcoUsgDList". Changes to the items inside it raise
            ' only the items' own PropertyChanged events, not this object's.
            Me.aeSPcoUsgDListField = value
            Me.RaisePropertyChanged("aeSPcoUsgDList")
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPcoDUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each entry of aeSPcoDUdfList is one of these, holding its own attributes and details objects
    ''' in fixed element order.
    ''' </summary>
    Private attributesField As AeSPcoDUdfTypeAttributes
    
    Private detailsField As AeSPcoDUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSPcoDUdfTypeAttributes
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
    Public Property details() As AeSPcoDUdfTypeDetails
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
        ' Same RaiseEvent form as the neighbouring classes, so a call with no subscribers is a
        ' no-op.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AeSPcoUsgDType is the element type of aeSPcoUsgDList above. It is a named type in the same XML
''' namespace and follows the same attributes-then-details layout.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPcoUsgDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSPcoUsgDTypeAttributes
    
    Private detailsField As AeSPcoUsgDTypeDetails
    
    ''' <summary>
    ''' Order 0 and Order 1 must stay on both properties; dropping either makes XmlSerializer reject
    ''' the class when it is built.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSPcoUsgDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSPcoUsgDTypeDetails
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
    ''' Called by both setters with their own property names. Passing a name that matches no
    ''' property raises the event without any error.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmOrgDistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeUmOrgDistType pairs its own attributes and details types in the same two-element shape.
    ''' Values of this type are not interchangeable with AeUtlOrgDistType, even though their layouts
    ''' match.
    ''' </summary>
    Private attributesField As AeUmOrgDistTypeAttributes
    
    Private detailsField As AeUmOrgDistTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmOrgDistTypeAttributes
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
    Public Property details() As AeUmOrgDistTypeDetails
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
    ''' RaiseEvent reads the event's handler list at the moment of the call. Handlers added inside a
    ''' running handler are not called until the next property set.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlOrgDistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeUtlOrgDistType repeats the layout of AeUmOrgDistType with its own attributes and details
    ''' types, so each can serialize under a different XML type name.
    ''' </summary>
    Private attributesField As AeUtlOrgDistTypeAttributes
    
    Private detailsField As AeUtlOrgDistTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUtlOrgDistTypeAttributes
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
    Public Property details() As AeUtlOrgDistTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Stores details and then notifies; a Nothing value drops the details element from the
            ' serialized output.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raises PropertyChanged for the named property; when no handler is attached, RaiseEvent
        ' makes this call do nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
