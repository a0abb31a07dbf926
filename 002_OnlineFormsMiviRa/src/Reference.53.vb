' Defines data classes for XML exchange with a service. Each wrapper type (AeHEmpEmergencyType,
' AeHEmpEvalType, AeHEmpEUdfType) pairs one attributes object with one details object, and they
' are written as child elements in that order. The attributes classes keep one AttributeType value
' per field, while the details classes shown here have no data members. Every class implements
' INotifyPropertyChanged through its own protected RaisePropertyChanged, and each setter stores
' the new value before raising the event. Option Strict Off allows implicit narrowing conversions
' and late binding in this file, while Option Explicit On still requires every variable to be
' declared.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Only code that calls RaisePropertyChanged can raise this event, such as a derived class,
    ''' because this class declares no data properties of its own.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Notifies subscribers that propertyName changed, passing Me as sender; the name is sent
    ''' exactly as given, with no check that a property of that name exists.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden field Visual Basic creates for the PropertyChanged
        ' event. Copying it to a local means the null test and the call use the same delegate,
        ' even if a handler is removed on another thread between them.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the method returns without doing
        ' anything, so a setter costs little when nothing listens.
        If (Not (propertyChanged) Is Nothing) Then
            ' The multicast delegate calls each handler in turn on the caller's thread. If a
            ' handler throws, the exception leaves through the property setter after the field has
            ' already been updated.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpEmergencyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as the first child element. When this is Nothing, XmlSerializer leaves the element
    ''' out, and it reads back as Nothing.
    ''' </summary>
    Private attributesField As AeHEmpEmergencyTypeAttributes
    
    ''' <summary>
    ''' Written second, after attributes, as set by Order:=1 on the details property.
    ''' </summary>
    Private detailsField As AeHEmpEmergencyTypeDetails
    
    ''' <summary>
    ''' Raised by the two setters below, each time after its field has been stored.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpEmergencyTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is stored before the event fires, so handlers that read attributes see the
            ' new object. The event fires on every assignment, even for the same reference or
            ' Nothing, because the old value is never compared.
            Me.attributesField = value
            ' The string must match the property name exactly, because binding code looks the
            ' property up by this name. If the property is renamed and this literal is not,
            ' listeners miss the change.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpEmergencyTypeDetails
        Get
            ' Once one serialized member has an explicit Order, XmlSerializer requires every
            ' serialized member of the class to have one. A property added to this class therefore
            ' needs Order:=2 or higher.
            Return Me.detailsField
        End Get
        Set
            ' Replacing details swaps the whole object. Only this wrapper's event fires, so
            ' listeners attached to the old details instance get no notice of the swap.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same snapshot, null test and invoke sequence as
    ''' AeHEmpDTypeDetails.RaisePropertyChanged.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class AeHEmpEmergencyTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field holds one value as an AttributeType object and stays Nothing until it is set.
    ''' XmlSerializer omits the element for any field still Nothing.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    ''' <summary>
    ''' The field is spelled eRelatField, but the property and the event name are ERelat. The XML
    ''' element name comes from the public property, not from the field.
    ''' </summary>
    Private eRelatField As AttributeType
    
    Private emrContactField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private emrPhoneField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Raised once per setter call by the seven properties below, with that property's own name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    Public Property ERelat() As AttributeType
        Get
            Return Me.eRelatField
        End Get
        Set
            Me.eRelatField = value
            ' ERelat is sent with a capital E to match the property. Handlers that compare names
            ' with case-sensitive equality must use this same spelling.
            Me.RaisePropertyChanged("ERelat")
        End Set
    End Property
    
    '''<remarks/>
    Public Property emrContact() As AttributeType
        Get
            Return Me.emrContactField
        End Get
        Set
            Me.emrContactField = value
            Me.RaisePropertyChanged("emrContact")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            ' description is stored as given. There is no length or content check, and an
            ' unchanged value still raises the event.
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property emrPhone() As AttributeType
        Get
            Return Me.emrPhoneField
        End Get
        Set
            Me.emrPhoneField = value
            Me.RaisePropertyChanged("emrPhone")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' editDate is typed AttributeType rather than Date, so nothing here parses a date or
            ' checks its range. Any value, including Nothing, is accepted.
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
    ''' Shared by all seven setters in this class; it is Protected, so derived classes can also
    ''' raise notifications through it.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class AeHEmpEmergencyTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No data properties are declared, so a non-Nothing instance serializes as an empty details
    ''' element inside AeHEmpEmergencyType.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpEvalType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Follows the AeHEmpEmergencyType layout: attributes are written first (Order 0) and details
    ''' second (Order 1).
    ''' </summary>
    Private attributesField As AeHEmpEvalTypeAttributes
    
    Private detailsField As AeHEmpEvalTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpEvalTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The same assign-then-notify order as the other wrappers, so listeners see the new
            ' AeHEmpEvalTypeAttributes when they read the property.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpEvalTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The rule from AeHEmpEmergencyType applies here as well: any new serialized property
            ' needs an explicit Order of 2 or more.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class AeHEmpEvalTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has eight AttributeType fields, one for each property below, and all of them are
    ''' Nothing until assigned.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private evalDateField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private ratingField As AttributeType
    
    ''' <summary>
    ''' incrseAmt and incrsePercent are stored independently. Setting one neither computes nor
    ''' updates the other, so a caller that needs both must assign both.
    ''' </summary>
    Private incrseAmtField As AttributeType
    
    Private incrsePercentField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Raised by each of the eight setters, after its field has been stored.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
    Public Property evalDate() As AttributeType
        Get
            Return Me.evalDateField
        End Get
        Set
            Me.evalDateField = value
            Me.RaisePropertyChanged("evalDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property rating() As AttributeType
        Get
            Return Me.ratingField
        End Get
        Set
            Me.ratingField = value
            ' rating has no range or format check. Any AttributeType, or Nothing, is stored and
            ' announced as it is.
            Me.RaisePropertyChanged("rating")
        End Set
    End Property
    
    '''<remarks/>
    Public Property incrseAmt() As AttributeType
        Get
            Return Me.incrseAmtField
        End Get
        Set
            Me.incrseAmtField = value
            Me.RaisePropertyChanged("incrseAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property incrsePercent() As AttributeType
        Get
            Return Me.incrsePercentField
        End Get
        Set
            Me.incrsePercentField = value
            ' If a caller assigns incrseAmt and then incrsePercent, listeners get two separate
            ' events, one per property, in that order.
            Me.RaisePropertyChanged("incrsePercent")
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
            ' The class keeps no other state, so after editClerk is assigned, the property returns
            ' that same reference until the next assignment.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Used by all eight setters above; when there are no subscribers the setters only store their
    ''' values.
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class AeHEmpEvalTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like AeHEmpEmergencyTypeDetails, this type has no data properties, so a non-Nothing instance
    ''' serializes as an empty details element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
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
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the AeHEmpEUdfTypeAttributes object, written as the first child element (Order 0), or
    ''' left out when Nothing.
    ''' </summary>
    Private attributesField As AeHEmpEUdfTypeAttributes
    
    ''' <summary>
    ''' Holds the AeHEmpEUdfTypeDetails object, written after attributes (Order 1).
    ''' </summary>
    Private detailsField As AeHEmpEUdfTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is updated before notification, so a handler that reads attributes gets
            ' the value just assigned.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The literal "details" must stay in step with the property name; otherwise bound
            ' listeners look up the wrong member.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Uses the same snapshot-then-invoke pattern as the other classes, with Me as the sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
