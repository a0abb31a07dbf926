' Holds the data of a web-service XML schema as objects that the XmlSerializer can read and write.
' Wrapper types pair an attributes object with a details object, and each attributes class keeps
' one AttributeType value per named field. On reading, the serializer creates each instance and
' then calls its property setters; on writing, it walks the getters. Every setter stores the value
' in its private backing field and then calls RaisePropertyChanged with the property's name, so
' listeners bound through INotifyPropertyChanged can read the new value. The only state is the
' backing fields of each instance, and nothing is shared between instances or types.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

''' <summary>
''' AnonymousType true makes the serializer map this class to an unnamed type nested inside its
''' parent element, not to a top-level named schema type. The Namespace argument puts its elements
''' in the service's XML namespace. Incoming elements in any other namespace are skipped as unknown,
''' so the matching properties stay Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every backing field starts as Nothing. A field whose element is missing from the incoming
    ''' XML stays Nothing after deserialization, so callers must check each one before they
    ''' dereference it.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private seqField As AttributeType
    
    Private precedenceField As AttributeType
    
    Private subLedgerField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private subPercentField As AttributeType
    
    Private subAmountField As AttributeType
    
    Private fixedActualField As AttributeType
    
    Private chargedAmountField As AttributeType
    
    ''' <summary>
    ''' The twelve fields af1 through af12 are handled exactly like the others and are not held in
    ''' any collection. Code that wants them by index has to pick the property by name.
    ''' </summary>
    Private af1Field As AttributeType
    
    Private af2Field As AttributeType
    
    Private af3Field As AttributeType
    
    Private af4Field As AttributeType
    
    Private af5Field As AttributeType
    
    Private af6Field As AttributeType
    
    Private af7Field As AttributeType
    
    Private af8Field As AttributeType
    
    Private af9Field As AttributeType
    
    Private af10Field As AttributeType
    
    Private af11Field As AttributeType
    
    Private af12Field As AttributeType
    
    ''' <summary>
    ''' Date and amount fields below are AttributeType like all the rest. This class therefore does
    ''' no parsing, range checking or arithmetic on them; any such rules belong to whoever reads the
    ''' values.
    ''' </summary>
    Private expireDateField As AttributeType
    
    Private startDateField As AttributeType
    
    Private lockedDistField As AttributeType
    
    Private encumberedAmtField As AttributeType
    
    Private billedAmtField As AttributeType
    
    Private creditAmountField As AttributeType
    
    Private encCreditAmountField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' No XmlAttribute, XmlElement or Order attribute is applied to these properties. The
    ''' serializer therefore treats each one as a child element whose name is exactly the property
    ''' name, case included, and renaming a property changes the XML it reads and writes.
    ''' </summary>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads proposal
            ' back inside PropertyChanged sees the new value. Swapping the two lines would hand
            ' listeners the old one.
            Me.proposalField = value
            ' The new value is not compared with the old one, so assigning the same object again,
            ' or assigning Nothing, still raises PropertyChanged.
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
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Property precedence() As AttributeType
        Get
            Return Me.precedenceField
        End Get
        Set
            Me.precedenceField = value
            Me.RaisePropertyChanged("precedence")
        End Set
    End Property
    
    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            Me.RaisePropertyChanged("subLedger")
        End Set
    End Property
    
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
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
    
    Public Property subPercent() As AttributeType
        Get
            Return Me.subPercentField
        End Get
        Set
            Me.subPercentField = value
            Me.RaisePropertyChanged("subPercent")
        End Set
    End Property
    
    Public Property subAmount() As AttributeType
        Get
            Return Me.subAmountField
        End Get
        Set
            Me.subAmountField = value
            Me.RaisePropertyChanged("subAmount")
        End Set
    End Property
    
    Public Property fixedActual() As AttributeType
        Get
            Return Me.fixedActualField
        End Get
        Set
            Me.fixedActualField = value
            Me.RaisePropertyChanged("fixedActual")
        End Set
    End Property
    
    Public Property chargedAmount() As AttributeType
        Get
            Return Me.chargedAmountField
        End Get
        Set
            Me.chargedAmountField = value
            Me.RaisePropertyChanged("chargedAmount")
        End Set
    End Property
    
    ''' <summary>
    ''' Each af property repeats the store-then-notify pattern. The string passed to
    ''' RaisePropertyChanged must be kept in step with the property name whenever one of them
    ''' changes.
    ''' </summary>
    Public Property af1() As AttributeType
        Get
            Return Me.af1Field
        End Get
        Set
            Me.af1Field = value
            Me.RaisePropertyChanged("af1")
        End Set
    End Property
    
    Public Property af2() As AttributeType
        Get
            Return Me.af2Field
        End Get
        Set
            Me.af2Field = value
            Me.RaisePropertyChanged("af2")
        End Set
    End Property
    
    Public Property af3() As AttributeType
        Get
            Return Me.af3Field
        End Get
        Set
            Me.af3Field = value
            Me.RaisePropertyChanged("af3")
        End Set
    End Property
    
    Public Property af4() As AttributeType
        Get
            Return Me.af4Field
        End Get
        Set
            Me.af4Field = value
            Me.RaisePropertyChanged("af4")
        End Set
    End Property
    
    Public Property af5() As AttributeType
        Get
            Return Me.af5Field
        End Get
        Set
            Me.af5Field = value
            Me.RaisePropertyChanged("af5")
        End Set
    End Property
    
    Public Property af6() As AttributeType
        Get
            Return Me.af6Field
        End Get
        Set
            Me.af6Field = value
            Me.RaisePropertyChanged("af6")
        End Set
    End Property
    
    Public Property af7() As AttributeType
        Get
            Return Me.af7Field
        End Get
        Set
            Me.af7Field = value
            Me.RaisePropertyChanged("af7")
        End Set
    End Property
    
    Public Property af8() As AttributeType
        Get
            Return Me.af8Field
        End Get
        Set
            Me.af8Field = value
            Me.RaisePropertyChanged("af8")
        End Set
    End Property
    
    Public Property af9() As AttributeType
        Get
            Return Me.af9Field
        End Get
        Set
            Me.af9Field = value
            Me.RaisePropertyChanged("af9")
        End Set
    End Property
    
    Public Property af10() As AttributeType
        Get
            Return Me.af10Field
        End Get
        Set
            Me.af10Field = value
            Me.RaisePropertyChanged("af10")
        End Set
    End Property
    
    Public Property af11() As AttributeType
        Get
            Return Me.af11Field
        End Get
        Set
            Me.af11Field = value
            Me.RaisePropertyChanged("af11")
        End Set
    End Property
    
    Public Property af12() As AttributeType
        Get
            Return Me.af12Field
        End Get
        Set
            Me.af12Field = value
            Me.RaisePropertyChanged("af12")
        End Set
    End Property
    
    ''' <summary>
    ''' The setter accepts any AttributeType, including Nothing. No check ties expireDate to
    ''' startDate, so an inverted pair passes through unchanged.
    ''' </summary>
    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            Me.expireDateField = value
            Me.RaisePropertyChanged("expireDate")
        End Set
    End Property
    
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
        End Set
    End Property
    
    Public Property encumberedAmt() As AttributeType
        Get
            Return Me.encumberedAmtField
        End Get
        Set
            Me.encumberedAmtField = value
            Me.RaisePropertyChanged("encumberedAmt")
        End Set
    End Property
    
    Public Property billedAmt() As AttributeType
        Get
            Return Me.billedAmtField
        End Get
        Set
            Me.billedAmtField = value
            Me.RaisePropertyChanged("billedAmt")
        End Set
    End Property
    
    Public Property creditAmount() As AttributeType
        Get
            Return Me.creditAmountField
        End Get
        Set
            Me.creditAmountField = value
            Me.RaisePropertyChanged("creditAmount")
        End Set
    End Property
    
    Public Property encCreditAmount() As AttributeType
        Get
            Return Me.encCreditAmountField
        End Get
        Set
            Me.encCreditAmountField = value
            Me.RaisePropertyChanged("encCreditAmount")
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
            ' Every setter in this class ends by passing its own property name as a literal
            ' string. A typo there would compile but leave bound listeners watching a name that
            ' never fires.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements ties this event to INotifyPropertyChanged.PropertyChanged, so binding code that
    ''' holds the object through the interface subscribes here.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is the only path the setters use to announce a change. It is Protected, so derived
    ''' classes can raise the same event for their own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, which is the case while the
        ' XmlSerializer is filling a new instance. A new PropertyChangedEventArgs is allocated on
        ' every call.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class declares no data members, so the serializer writes it as an empty element. On
''' reading, any child content inside it finds no matching member and is skipped.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The event is declared so the interface is satisfied, but no setter in this class exists to
    ''' raise it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the Attributes and Details classes, this wrapper leaves out AnonymousType, so it maps to
''' a named schema type that other elements can refer to by type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsEFcaRegulationType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The attributes and details objects are held by reference and are not created here. Both are
    ''' Nothing until a setter or the serializer assigns them.
    ''' </summary>
    Private attributesField As AePPhsEFcaRegulationTypeAttributes
    
    Private detailsField As AePPhsEFcaRegulationTypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 fix attributes before details when the object is written. Once one element
    ''' member carries Order, the XmlSerializer requires it on every element member of the class, so
    ''' any member added here needs Order 2 or higher.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsEFcaRegulationTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Replacing the attributes object raises a single change for attributes. Listeners do
            ' not hear about changes inside the new object unless they also subscribe to that
            ' object's own PropertyChanged.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsEFcaRegulationTypeDetails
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
''' This attributes class follows the same anonymous-type and namespace rules as the one above. It
''' holds only six fields, and four of them carry the same names as fields there.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsEFcaRegulationTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    ''' <summary>
    ''' fcaRegulation and fcaRegulationRef are kept as independent values. Setting one never updates
    ''' or checks the other.
    ''' </summary>
    Private fcaRegulationField As AttributeType
    
    Private fcaRegulationRefField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Matching property names in different classes create separate elements under separate
    ''' parents, so changing this proposal never touches another class's proposal.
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
    
    Public Property fcaRegulation() As AttributeType
        Get
            Return Me.fcaRegulationField
        End Get
        Set
            Me.fcaRegulationField = value
            Me.RaisePropertyChanged("fcaRegulation")
        End Set
    End Property
    
    Public Property fcaRegulationRef() As AttributeType
        Get
            Return Me.fcaRegulationRefField
        End Get
        Set
            Me.fcaRegulationRefField = value
            Me.RaisePropertyChanged("fcaRegulationRef")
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Like the other Details class, this one has no members and serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsEFcaRegulationTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This wrapper has the same two-member layout as the regulation wrapper, with attributes at Order
''' 0 and details at Order 1, and it also maps to a named schema type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsEStartstopType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePPhsEStartstopTypeAttributes
    
    Private detailsField As AePPhsEStartstopTypeDetails
    
    ''' <summary>
    ''' Each wrapper in this file keeps attributes ahead of details. A mismatch with the order the
    ''' service expects shows up only in the XML it produces, not at compile time.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsEStartstopTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsEStartstopTypeDetails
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
''' This anonymous attributes class carries a sign-in value and a pair of start and stop values next
''' to the usual proposal, sortCode and edit fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsEStartstopTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private loginField As AttributeType
    
    ''' <summary>
    ''' strt and stop are stored separately with no ordering or pairing check between them. Either
    ''' one may be Nothing while the other is set.
    ''' </summary>
    Private strtField As AttributeType
    
    Private stopField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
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
    
    Public Property login() As AttributeType
        Get
            Return Me.loginField
        End Get
        Set
            Me.loginField = value
            Me.RaisePropertyChanged("login")
        End Set
    End Property
    
    Public Property strt() As AttributeType
        Get
            Return Me.strtField
        End Get
        Set
            Me.strtField = value
            Me.RaisePropertyChanged("strt")
        End Set
    End Property
    
    ''' <summary>
    ''' Square brackets escape the Stop keyword so it can serve as a property name. The serializer
    ''' uses the bare name stop for the element, and the RaisePropertyChanged call below passes stop
    ''' without brackets to match.
    ''' </summary>
    Public Property [stop]() As AttributeType
        Get
            Return Me.stopField
        End Get
        Set
            Me.stopField = value
            ' The notification string is stop, not [stop]. Listeners that compare PropertyName
            ' against the property's reflected name therefore match correctly.
            Me.RaisePropertyChanged("stop")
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This class has no members, so any details content sent for this wrapper is dropped on reading
''' and written back empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsEStartstopTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This wrapper follows the same pattern of two ordered members with a named schema type. Its
''' attributes and details classes are referenced here but declared elsewhere.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePPhsEUdfTypeAttributes
    
    Private detailsField As AePPhsEUdfTypeDetails
    
    ''' <summary>
    ''' Order 0 writes attributes before details, just as in the other wrappers. Adding a member
    ''' without Order here would make the XmlSerializer throw when it first builds a serializer for
    ''' this type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' details is written after attributes. When it is Nothing, the serializer leaves the element
    ''' out unless other attributes say otherwise, and none are applied here.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attached to this wrapper hear only about attributes or details being replaced, not
    ''' about edits made inside those objects.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This is the same single notification path the other classes use. When no handler is
    ''' subscribed, the call has no effect apart from allocating the event arguments.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
