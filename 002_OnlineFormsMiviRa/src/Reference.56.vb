
''' <summary>
''' Defines the data classes that carry records to and from a web service as XML, plus one message
''' wrapper for an update request. Each record class holds an attributes object and a details
''' object, which are written as child elements in that order. Each attributes object keeps one
''' AttributeType value per named item, while the details classes declare no data members. Every
''' property setter stores its value and then raises PropertyChanged with the property's name, so
''' listeners see each assignment. The request class places one MiviRa.updateAeHEmpE body into a
''' service message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLManDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the object written as the first child element (Order 0). It stays Nothing until a
    ''' caller or the XML deserializer assigns it, and when it is Nothing the element is left out of
    ''' the serialized XML.
    ''' </summary>
    Private attributesField As AeLManDTypeAttributes
    
    ''' <summary>
    ''' Backing store for the details element, which Order 1 places after attributes. Its class
    ''' declares no data members, so a non-null value serializes as an empty element.
    ''' </summary>
    Private detailsField As AeLManDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeLManDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads attributes
            ' inside PropertyChanged already sees the new object.
            Me.attributesField = value
            ' Raised on every assignment, including when the same reference is assigned again or
            ' when the XML deserializer fills the object through this setter. The setter does no
            ' equality check first.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeLManDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attached here are notified by RaisePropertyChanged. When none are attached,
    ''' RaiseEvent does nothing, so setting a property does not depend on having subscribers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise the same notification. The name passed in is a plain
    ''' string and is not checked against real property names, so renaming a property means updating
    ''' its string by hand.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is this instance and the event args carry only the name, so a handler must
        ' read the property itself to get the new value.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLManDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field in this class is an AttributeType, so each named value passes through the same
    ''' wrapper type. The class creates none of them, and each one stays Nothing until it is
    ''' assigned.
    ''' </summary>
    Private seqField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private laborClassField As AttributeType
    
    Private timeTypeField As AttributeType
    
    Private laborRateField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private lockedYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private defaultYnField As AttributeType
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            ' These properties carry no XmlElement attribute, so their element names come from the
            ' property names as written, such as seq and shopPerson. Renaming a property changes
            ' the element name in the XML.
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' The string must match the property name exactly for binding to refresh the right
            ' value. Here that name is seq.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property laborClass() As AttributeType
        Get
            Return Me.laborClassField
        End Get
        Set
            Me.laborClassField = value
            Me.RaisePropertyChanged("laborClass")
        End Set
    End Property
    
    '''<remarks/>
    Public Property timeType() As AttributeType
        Get
            Return Me.timeTypeField
        End Get
        Set
            Me.timeTypeField = value
            Me.RaisePropertyChanged("timeType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property laborRate() As AttributeType
        Get
            Return Me.laborRateField
        End Get
        Set
            Me.laborRateField = value
            Me.RaisePropertyChanged("laborRate")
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
    Public Property lockedYn() As AttributeType
        Get
            Return Me.lockedYnField
        End Get
        Set
            Me.lockedYnField = value
            Me.RaisePropertyChanged("lockedYn")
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
    Public Property defaultYn() As AttributeType
        Get
            Return Me.defaultYnField
        End Get
        Set
            Me.defaultYnField = value
            Me.RaisePropertyChanged("defaultYn")
        End Set
    End Property
    
    ''' <summary>
    ''' This event is separate from the one in AeLManDType. A listener on the parent sees a change
    ''' only when the whole attributes object is replaced, not when one of these values is set.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This follows the same pattern as the other classes. Each class keeps its own copy because
    ''' none of them shares a base class other than Object.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLManDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class declares no data members, so its serialized form is an empty details element. The
    ''' event is still declared because the class implements INotifyPropertyChanged.
    ''' </summary>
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
Public Class AeMoEmpAssetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same shape as AeLManDType: the attributes element comes first (Order 0) and details second
    ''' (Order 1), and each field stays Nothing until set.
    ''' </summary>
    Private attributesField As AeMoEmpAssetTypeAttributes
    
    Private detailsField As AeMoEmpAssetTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeMoEmpAssetTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Assigning a new attributes object replaces the whole set of values at once and
            ' raises one notification for attributes, not one per inner value.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeMoEmpAssetTypeDetails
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeMoEmpAssetTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Seven AttributeType values describe one record here. Unlike AeLManDTypeAttributes, there is
    ''' no seq or lockedYn member, and tranxNo takes the leading place.
    ''' </summary>
    Private tranxNoField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private assetTagField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property tranxNo() As AttributeType
        Get
            Return Me.tranxNoField
        End Get
        Set
            ' Accepts Nothing. In that case the field is cleared, the notification is still
            ' raised, and the element is left out of the serialized XML.
            Me.tranxNoField = value
            Me.RaisePropertyChanged("tranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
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
Public Class AeMoEmpAssetTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like the other details classes, this one has no members and carries no values of its own.
    ''' Any child elements in incoming XML have no member to be read into.
    ''' </summary>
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
Public Class AeHEmpTradesDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A named XML type, because its XmlType attribute lacks AnonymousType. Its attributes and
    ''' details classes are instead marked anonymous, which ties them to the elements they appear
    ''' in.
    ''' </summary>
    Private attributesField As AeHEmpTradesDTypeAttributes
    
    Private detailsField As AeHEmpTradesDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpTradesDTypeAttributes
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
    Public Property details() As AeHEmpTradesDTypeDetails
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHEmpTradesDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class holds five values: shopPerson, trade, dailyHours, editDate and editClerk. Each is
    ''' stored as an AttributeType, so dailyHours is not held as a numeric type in this class, and
    ''' any conversion happens wherever the AttributeType is read.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private tradeField As AttributeType
    
    Private dailyHoursField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property trade() As AttributeType
        Get
            Return Me.tradeField
        End Get
        Set
            Me.tradeField = value
            Me.RaisePropertyChanged("trade")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dailyHours() As AttributeType
        Get
            Return Me.dailyHoursField
        End Get
        Set
            ' The notification uses the name dailyHours, matching the property, so a control bound
            ' to dailyHours refreshes after this assignment.
            Me.dailyHoursField = value
            Me.RaisePropertyChanged("dailyHours")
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
Public Class AeHEmpTradesDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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
Public Class AeHEmpAttendType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As with the other record wrappers, an instance with both properties left Nothing serializes
    ''' with no child elements at all.
    ''' </summary>
    Private attributesField As AeHEmpAttendTypeAttributes
    
    Private detailsField As AeHEmpAttendTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpAttendTypeAttributes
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
    Public Property details() As AeHEmpAttendTypeDetails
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHEmpAttendTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class holds eleven AttributeType values. clockIn with clockOut and clockInBy with
    ''' clockOutBy come in pairs, but the class does not check that both members of a pair are set.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private clockInField As AttributeType
    
    Private clockOutField As AttributeType
    
    Private clockInByField As AttributeType
    
    Private clockOutByField As AttributeType
    
    ''' <summary>
    ''' adjSeqNo is kept apart from seqNo, and the class does not link them. Any relation between
    ''' the two is up to the code that fills both.
    ''' </summary>
    Private adjSeqNoField As AttributeType
    
    Private reasonCodeField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clockIn() As AttributeType
        Get
            Return Me.clockInField
        End Get
        Set
            ' Setting clockIn raises a notification only for clockIn. A listener that shows a
            ' value built from clockIn and clockOut must react to both names.
            Me.clockInField = value
            Me.RaisePropertyChanged("clockIn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clockOut() As AttributeType
        Get
            Return Me.clockOutField
        End Get
        Set
            Me.clockOutField = value
            Me.RaisePropertyChanged("clockOut")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clockInBy() As AttributeType
        Get
            Return Me.clockInByField
        End Get
        Set
            Me.clockInByField = value
            Me.RaisePropertyChanged("clockInBy")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clockOutBy() As AttributeType
        Get
            Return Me.clockOutByField
        End Get
        Set
            Me.clockOutByField = value
            Me.RaisePropertyChanged("clockOutBy")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjSeqNo() As AttributeType
        Get
            Return Me.adjSeqNoField
        End Get
        Set
            Me.adjSeqNoField = value
            Me.RaisePropertyChanged("adjSeqNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reasonCode() As AttributeType
        Get
            Return Me.reasonCodeField
        End Get
        Set
            Me.reasonCodeField = value
            Me.RaisePropertyChanged("reasonCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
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
Public Class AeHEmpAttendTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for a service call. With IsWrapped set to false, the updateAeHEmpE object goes
''' straight into the SOAP body with no extra wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeHEmpERequest
    
    ''' <summary>
    ''' Order 0 makes this the first and only body member. The namespace given here must match the
    ''' one the service uses for its body element, or the element names will not line up.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeHEmpE As MiviRa.updateAeHEmpE
    
    ''' <summary>
    ''' Leaves updateAeHEmpE as Nothing. The class does not check the field before the message is
    ''' used, so the caller has to set it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeHEmpE As MiviRa.updateAeHEmpE)
        MyBase.New
        ' The parameter has the same name as the field, so Me. is needed here to assign the field
        ' rather than assigning the parameter to itself.
        Me.updateAeHEmpE = updateAeHEmpE
    End Sub
End Class
