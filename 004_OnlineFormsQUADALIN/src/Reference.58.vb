' Data classes map records from one XML namespace onto .NET objects for XmlSerializer, and they
' report every property assignment through INotifyPropertyChanged. Four wrapper classes each hold
' an attributes object and a details object, and each wrapper writes these as child elements in
' that fixed order. The attributes classes carry a record's values as AttributeType properties.
' The details classes, including the employee location one, carry no data. Every setter stores
' into a private field and then calls that class's own protected RaisePropertyChanged, which
' raises the class's PropertyChanged event; no state is shared between instances or classes.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


''' <summary>
''' This class has no data properties. XmlSerializer therefore writes it as an empty element, and on
''' reading it drops any child content, surfacing that content only through the serializer's
''' UnknownElement event. AnonymousType:=true maps the class to a schema type declared inline inside
''' its parent element rather than to a named type, so the class name never appears as a schema type
''' name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHEmpLocationTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each class declares its own event instead of inheriting one from a shared base. A handler
    ''' attached to one object therefore hears only that object's changes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The method is Protected, so only this class or a subclass can fire the event. With no
    ''' handler attached, RaiseEvent does nothing. The name is passed through unchecked, so Nothing
    ''' or a misspelt name reaches listeners as given.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each call builds a new args object. Listeners compare PropertyName with the property's
        ' name, so the string a setter passes must match its property exactly.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is a named, not anonymous, schema type that pairs one attributes block with one details
''' block. Neither member is marked nullable, so a member left Nothing is omitted from the written
''' XML. An element absent on input leaves its property Nothing rather than raising an error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHPcnHistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Only the attributes property reads or writes this field. Assigning the field directly from
    ''' inside the class would skip the change event.
    ''' </summary>
    Private attributesField As AeHPcnHistTypeAttributes
    
    Private detailsField As AeHPcnHistTypeDetails
    
    ''' <summary>
    ''' Order:=0 fixes attributes as the first child element. Once any member uses Order,
    ''' XmlSerializer requires every serialized member of the class to have one. A new property
    ''' added here must therefore get Order:=2 or higher, or creating the serializer fails with an
    ''' inconsistent sequencing error.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHPcnHistTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads the
            ' property sees the new value. The event fires on every assignment, including
            ' reassigning the same object or Nothing, because there is no equality check.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 places details after attributes. Swapping the two numbers would swap the element
    ''' sequence in the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHPcnHistTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Listeners match on this literal. Renaming the property without changing the string
            ' would leave anything bound to it showing a stale value.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This anonymous nested type holds ten AttributeType values. None of its properties carries an XML
''' attribute, so each is written as a child element named exactly after the property, and renaming
''' a property renames its element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHPcnHistTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All ten fields are of type AttributeType and start as Nothing. A field still Nothing when
    ''' the object is written produces no element at all.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private pcnField As AttributeType
    
    Private startDateField As AttributeType
    
    Private endDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private ocCodeField As AttributeType
    
    Private seqField As AttributeType
    
    ''' <summary>
    ''' Unlike the wrapper classes, no property here has an Order, so the element sequence is not
    ''' pinned by attribute. Adding Order to any one of these properties would require adding it to
    ''' all ten.
    ''' </summary>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            ' When XmlSerializer fills an instance it calls these setters. It fills an object it
            ' has just created itself, so no handler is attached yet and reading raises no
            ' observable events.
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property pcn() As AttributeType
        Get
            Return Me.pcnField
        End Get
        Set
            Me.pcnField = value
            Me.RaisePropertyChanged("pcn")
        End Set
    End Property
    
    ''' <summary>
    ''' startDate and endDate are stored independently. Nothing in this class checks that one
    ''' precedes the other or that either is set.
    ''' </summary>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    Public Property endDate() As AttributeType
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            ' editDate and editClerk are plain settable values like the rest. No setter here
            ' updates them when another property changes.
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
    
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    ''' <summary>
    ''' seq is stored exactly as given; no uniqueness or range is checked in this class.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class has the same empty shape as the other details classes. It is serialized as an empty
''' details element, and any content found inside that element on input is dropped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHPcnHistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This wrapper has the same attributes-then-details layout as AeHPcnHistType. The wrappers share
''' no code, so a change to the layout has to be repeated by hand in each one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHSchDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeHSchDTypeAttributes
    
    Private detailsField As AeHSchDTypeDetails
    
    ''' <summary>
    ''' Order:=0 keeps attributes first. A missing attributes element on input leaves this property
    ''' Nothing, so callers must test for Nothing before reading through it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHSchDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order:=1 places details second. Any added member needs its own Order value, for the same
    ''' reason as in the other wrappers.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHSchDTypeDetails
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
''' This anonymous type holds nine AttributeType values, each mapped to a child element named after
''' its property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHSchDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private shopPersonField As AttributeType
    
    Private seqField As AttributeType
    
    Private workDayField As AttributeType
    
    Private workShiftCodeField As AttributeType
    
    Private lunchShiftCodeField As AttributeType
    
    Private fromDateField As AttributeType
    
    Private toDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    ''' <summary>
    ''' workDay, the two shift codes and the from and to dates are stored independently. No code
    ''' here ties a shift code to a day or requires fromDate to come before toDate.
    ''' </summary>
    Public Property workDay() As AttributeType
        Get
            Return Me.workDayField
        End Get
        Set
            Me.workDayField = value
            Me.RaisePropertyChanged("workDay")
        End Set
    End Property
    
    Public Property workShiftCode() As AttributeType
        Get
            Return Me.workShiftCodeField
        End Get
        Set
            Me.workShiftCodeField = value
            Me.RaisePropertyChanged("workShiftCode")
        End Set
    End Property
    
    ''' <summary>
    ''' lunchShiftCode is separate from workShiftCode; setting one never touches the other's field
    ''' or raises the other's event.
    ''' </summary>
    Public Property lunchShiftCode() As AttributeType
        Get
            Return Me.lunchShiftCodeField
        End Get
        Set
            Me.lunchShiftCodeField = value
            Me.RaisePropertyChanged("lunchShiftCode")
        End Set
    End Property
    
    Public Property fromDate() As AttributeType
        Get
            Return Me.fromDateField
        End Get
        Set
            Me.fromDateField = value
            Me.RaisePropertyChanged("fromDate")
        End Set
    End Property
    
    Public Property toDate() As AttributeType
        Get
            Return Me.toDateField
        End Get
        Set
            Me.toDateField = value
            Me.RaisePropertyChanged("toDate")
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
    ''' As in every attributes class, the setter raises exactly one event, named after the property,
    ''' per assignment.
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is the empty details block for the schedule wrapper. It is written with no children, and
''' any input content inside it is ignored.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHSchDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This wrapper follows the same two-member, ordered layout as the other wrappers. Its attributes
''' member is typed to the training attributes class below.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHTrnDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeHTrnDTypeAttributes
    
    Private detailsField As AeHTrnDTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHTrnDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' details stays second under Order:=1. Assigning Nothing here omits the element and still
    ''' raises PropertyChanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHTrnDTypeDetails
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
''' This anonymous type holds ten AttributeType values. It declares seq before shopPerson, while the
''' other attributes classes that have both declare shopPerson first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHTrnDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private seqField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private trnCourseField As AttributeType
    
    Private certifiedYnField As AttributeType
    
    Private certNumField As AttributeType
    
    Private trnSDateField As AttributeType
    
    Private trnEDateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private schedCodeField As AttributeType
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property trnCourse() As AttributeType
        Get
            Return Me.trnCourseField
        End Get
        Set
            Me.trnCourseField = value
            Me.RaisePropertyChanged("trnCourse")
        End Set
    End Property
    
    ''' <summary>
    ''' certifiedYn is an AttributeType like the rest, not a Boolean, so this class does no
    ''' conversion or checking of its content.
    ''' </summary>
    Public Property certifiedYn() As AttributeType
        Get
            Return Me.certifiedYnField
        End Get
        Set
            Me.certifiedYnField = value
            Me.RaisePropertyChanged("certifiedYn")
        End Set
    End Property
    
    Public Property certNum() As AttributeType
        Get
            Return Me.certNumField
        End Get
        Set
            Me.certNumField = value
            Me.RaisePropertyChanged("certNum")
        End Set
    End Property
    
    ''' <summary>
    ''' trnSDate and trnEDate are independent values. Nothing here orders them or requires both to
    ''' be present.
    ''' </summary>
    Public Property trnSDate() As AttributeType
        Get
            Return Me.trnSDateField
        End Get
        Set
            Me.trnSDateField = value
            Me.RaisePropertyChanged("trnSDate")
        End Set
    End Property
    
    Public Property trnEDate() As AttributeType
        Get
            Return Me.trnEDateField
        End Get
        Set
            Me.trnEDateField = value
            Me.RaisePropertyChanged("trnEDate")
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
    ''' schedCode appears only in this attributes class. It is written as an element named schedCode
    ''' when set and omitted when Nothing.
    ''' </summary>
    Public Property schedCode() As AttributeType
        Get
            Return Me.schedCodeField
        End Get
        Set
            Me.schedCodeField = value
            Me.RaisePropertyChanged("schedCode")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is the empty details block for the training wrapper. It is serialized with no children, and
''' input content inside it is dropped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHTrnDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This wrapper holds the work assignment attributes first and its empty details block second. The
''' Order values pin that sequence as in the other wrappers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHWkaDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeHWkaDTypeAttributes
    
    Private detailsField As AeHWkaDTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHWkaDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHWkaDTypeDetails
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
''' This anonymous type holds thirteen AttributeType values, the most of any class here. Each is
''' written as an element named after its property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHWkaDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private shopPersonField As AttributeType
    
    Private seqNumField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private timeTypeField As AttributeType
    
    Private laborTypeField As AttributeType
    
    Private percentageField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private startTimeField As AttributeType
    
    Private stopTimeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    ''' <summary>
    ''' This class names its sequence member seqNum, where the other attributes classes use seq. The
    ''' element it reads and writes is therefore seqNum.
    ''' </summary>
    Public Property seqNum() As AttributeType
        Get
            Return Me.seqNumField
        End Get
        Set
            Me.seqNumField = value
            Me.RaisePropertyChanged("seqNum")
        End Set
    End Property
    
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
    
    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
        End Set
    End Property
    
    Public Property timeType() As AttributeType
        Get
            Return Me.timeTypeField
        End Get
        Set
            Me.timeTypeField = value
            Me.RaisePropertyChanged("timeType")
        End Set
    End Property
    
    Public Property laborType() As AttributeType
        Get
            Return Me.laborTypeField
        End Get
        Set
            Me.laborTypeField = value
            Me.RaisePropertyChanged("laborType")
        End Set
    End Property
    
    ''' <summary>
    ''' percentage is held as an AttributeType, so this class checks no numeric range. Any value
    ''' assigned is stored in the field and announced.
    ''' </summary>
    Public Property percentage() As AttributeType
        Get
            Return Me.percentageField
        End Get
        Set
            Me.percentageField = value
            Me.RaisePropertyChanged("percentage")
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
    
    ''' <summary>
    ''' startTime and stopTime are stored separately. No code here compares them or derives a
    ''' duration from them.
    ''' </summary>
    Public Property startTime() As AttributeType
        Get
            Return Me.startTimeField
        End Get
        Set
            Me.startTimeField = value
            Me.RaisePropertyChanged("startTime")
        End Set
    End Property
    
    Public Property stopTime() As AttributeType
        Get
            Return Me.stopTimeField
        End Get
        Set
            Me.stopTimeField = value
            Me.RaisePropertyChanged("stopTime")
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
    ''' editClerk is the last declared property. Like the others, its setter writes the field and
    ''' then raises one event with the literal name.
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This is the empty details block for the work assignment wrapper. It is written as an element
''' with no children, and any input content inside it is ignored by the serializer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHWkaDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This copy behaves exactly like the RaisePropertyChanged in every other class here. Changing
    ''' how events are raised means editing each copy separately.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
