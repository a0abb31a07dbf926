' Holds the classes that XmlSerializer maps to and from elements in the service's XML namespace,
' one class per element type. Four record classes, AeHPcnHistType, AeHSchDType, AeHTrnDType and
' AeHWkaDType, each hold an attributes object and a details object, and write them in that order.
' Each attributes object carries AttributeType values, and each details object has no members.
' Every property setter stores its value and then raises PropertyChanged with the property's name,
' so listeners such as bound views see each assignment. No class checks or converts a value: a
' setter stores Nothing as readily as an object, and Option Strict rejects implicit narrowing and
' late binding when callers assign these properties.
Option Strict On
Option Explicit On


''' <summary>
''' Has no properties, so the serializer writes it as an empty element and skips any child content
''' when reading, reporting that content only through the serializer's UnknownElement event.
''' AnonymousType:=True marks it as an inline schema type, matched as an element's content rather
''' than by a type name of its own. DebuggerStepThrough makes the debugger step over its members,
''' and DesignerCategory("code") opens the file in the code editor instead of a designer.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHEmpLocationTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Present only to satisfy INotifyPropertyChanged; with no properties in the class, nothing
    ''' raises it unless a derived class calls RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Protected so that subclasses can announce their own properties; with no subscribers
    ''' RaiseEvent does nothing, and each call allocates a fresh PropertyChangedEventArgs.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One PcnHist record, pairing an attributes object with a details object. It is not anonymous, so
''' it maps to a named schema type that other elements can use. Both child references start as
''' Nothing, and the serializer leaves a null child out of the XML instead of writing an empty
''' element.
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
    ''' Backing store read by the attributes getter; assigning it directly skips the change
    ''' notification, so code inside the class should go through the property.
    ''' </summary>
    Private attributesField As AeHPcnHistTypeAttributes

    Private detailsField As AeHPcnHistTypeDetails

    ''' <summary>
    ''' Explicit Order values fix the child sequence: attributes is written before details, and
    ''' incoming XML is read against that same sequence. Once one element member has an Order,
    ''' XmlSerializer requires every element member of the class to have one, so a new member needs
    ''' Order:=2 or higher.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHPcnHistTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Raised after the field is updated, so a handler that reads attributes sees the new
            ' object. It fires on every assignment, including reassigning the same instance. It
            ' also fires while XmlSerializer fills a new instance, but no handler is attached at
            ' that point.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHPcnHistTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The literal must match the property name exactly; if the property is renamed without
            ' this string, listeners watch a name that never reports a change.
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    ''' <summary>
    ''' Listeners attached here hear about both children, but not about changes made inside the
    ''' attributes object, which raises its own event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries the ten values of a PcnHist record, each as an AttributeType. No Order is given, so
''' element order comes from the serializer's reflection over the members, and moving a property can
''' change the sequence of elements written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHPcnHistTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each field starts as Nothing and stays so until its property is set; unset values are
    ''' omitted from the XML rather than sent as empty elements.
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

    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            ' No check is made on the incoming value; Nothing is stored and announced like any
            ' other object.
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
    ''' Start and end are separate AttributeType values; nothing in this class relates them, so any
    ''' pair is stored as given.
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

    ''' <summary>
    ''' editDate and editClerk occur in all four attributes classes, each as its own property with
    ''' no shared base type, so code that handles them generically must address each class
    ''' separately.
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
    ''' seq is declared last in this class, which puts it last among the properties the serializer
    ''' reflects over.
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

    ''' <summary>
    ''' Called by each setter after the assignment, so listeners never observe the old value through
    ''' the property during the event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Fills the details slot of AeHPcnHistType; with no members it serializes as an empty element
''' whenever the parent's details reference is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHPcnHistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same two-part shape as AeHPcnHistType, pairing AeHSchDTypeAttributes with AeHSchDTypeDetails.
''' The record classes share no base type, so any change to this pattern must be repeated in each of
''' them.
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
    ''' Order:=0 puts attributes first in the element sequence, and details follows with Order:=1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHSchDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Fires even when the same instance is assigned again, because the setter makes no
            ' equality check before raising.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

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
''' Holds the nine values of a SchD record as AttributeType properties. shopPerson and seq lead
''' here, and the date span and edit stamp follow.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHSchDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private shopPersonField As AttributeType

    Private seqField As AttributeType

    Private workDayField As AttributeType

    Private workShiftCodeField As AttributeType

    Private lunchShiftCodeField As AttributeType

    ''' <summary>
    ''' fromDate and toDate are stored independently, like startDate and endDate in the PcnHist
    ''' attributes; no ordering between them is checked.
    ''' </summary>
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

    Public Property workDay() As AttributeType
        Get
            Return Me.workDayField
        End Get
        Set
            Me.workDayField = value
            Me.RaisePropertyChanged("workDay")
        End Set
    End Property

    ''' <summary>
    ''' workShiftCode and lunchShiftCode are separate properties; setting one raises a notification
    ''' naming only that one.
    ''' </summary>
    Public Property workShiftCode() As AttributeType
        Get
            Return Me.workShiftCodeField
        End Get
        Set
            Me.workShiftCodeField = value
            Me.RaisePropertyChanged("workShiftCode")
        End Set
    End Property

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

    ''' <summary>
    ''' Each attributes class declares its own copy of this helper, so a change to how notifications
    ''' are raised must be repeated in every class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Fills the details slot of AeHSchDType; like the other details classes it has no members, and it
''' serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHSchDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs AeHTrnDTypeAttributes with AeHTrnDTypeDetails in the same fixed order, attributes then
''' details.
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
            ' The argument names the changed property, so a listener must compare it against
            ' "attributes" or "details" to tell which child was replaced.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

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
''' Holds the ten values of a TrnD record. seq is declared here before shopPerson, the opposite of
''' the PcnHist and SchD attributes, so the element sequence differs between these record types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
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
    ''' Typed as AttributeType like every other value here rather than as Boolean, so its content
    ''' passes through without any conversion.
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
    ''' trnSDate and trnEDate are kept separate, and nothing in this class ties one to the other.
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
    ''' schedCode is declared last, after the edit stamp, so it comes last among this class's
    ''' members.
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

    ''' <summary>
    ''' Listeners attached here hear about replacement of this object's own values only, not about
    ''' changes inside an AttributeType instance.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Fills the details slot of AeHTrnDType and serializes as an empty element, because it has no
''' members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHTrnDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs AeHWkaDTypeAttributes with AeHWkaDTypeDetails, writing attributes before details as the
''' other record classes do.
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
            ' Raised after the store, as in every setter here, so the event always reports a value
            ' that is already in place.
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
''' The widest attributes class, with thirteen AttributeType values for a WkaD record. Its sequence
''' property is named seqNum rather than seq, so code that reads the sequence value across record
''' types must use both names.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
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

    ''' <summary>
    ''' Like every other field here, percentage starts as Nothing and is omitted from the XML until
    ''' it is set.
    ''' </summary>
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
    ''' Held as an AttributeType, so nothing here limits it to a numeric range, and rows for the
    ''' same shopPerson are not totalled or checked against each other.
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
    ''' startTime and stopTime are independent properties; setting one raises a notification naming
    ''' only that one.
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

    ''' <summary>
    ''' The edit stamp fields come after the work values, so they are written last unless members
    ''' are reordered.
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

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same helper as in the other classes; a subclass can call it to announce properties of its
    ''' own.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Fills the details slot of AeHWkaDType; it has no members and serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeHWkaDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
