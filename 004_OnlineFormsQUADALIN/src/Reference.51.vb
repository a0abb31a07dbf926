' Defines the XML-serializable classes for one record's details and the child records it carries.
' AeSCtrETypeDetails holds six arrays, one per kind of child record. Each child record class pairs
' an attributes object, serialized first, with a details object, serialized second. The attributes
' classes hold each named value as an AttributeType, while AeSBidETypeDetails,
' AeSCtrAccountsTypeDetails and AeSCtrApproversTypeDetails declare no values and serialize as
' empty elements. Every class handles INotifyPropertyChanged the same way: a setter stores the
' value first and then raises PropertyChanged with the property's name, so listeners always read
' the value that was just applied.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

''' <summary>
''' AnonymousType:=true maps this class to an element's inline schema type rather than a named
''' complex type, so XmlSerializer never writes an xsi:type for it. DebuggerStepThrough makes the
''' debugger step over these accessors; to break inside one, set a breakpoint there directly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each backing array stays Nothing until assigned. On write, XmlSerializer omits the wrapper
    ''' element for a Nothing array. On read, a missing wrapper leaves the field Nothing, while an
    ''' empty wrapper yields a zero-length array, so callers must handle both cases.
    ''' </summary>
    Private aeSBidEListField() As AeSBidEType

    Private aeSCtrAccountsListField() As AeSCtrAccountsType

    Private aeSCtrApproversListField() As AeSCtrApproversType

    Private aeSCtrDListField() As AeSCtrDType

    Private aeSCtrEncListField() As AeSCtrEncType

    Private aeSCtrEUdfListField() As AeSCtrEUdfType

    ''' <summary>
    ''' Written as a wrapper element named aeSBidEList with one aeSBidE child per entry, in array
    ''' order. For example, a two-item array gives two aeSBidE elements inside one aeSBidEList.
    ''' IsNullable:=false means entries that are Nothing are not written as xsi:nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBidE", IsNullable:=false)>  _
    Public Property aeSBidEList() As AeSBidEType()
        Get
            ' Returns the stored array itself. Replacing an element in place changes this object
            ' without raising PropertyChanged, so assign a new array when listeners must be told.
            Return Me.aeSBidEListField
        End Get
        Set
            Me.aeSBidEListField = value
            ' Fires on every set, even when the same array is assigned again. Because it runs
            ' after the assignment, a handler that reads aeSBidEList sees the new array.
            Me.RaisePropertyChanged("aeSBidEList")
        End Set
    End Property

    ''' <summary>
    ''' The wrapper is aeSCtrAccountsList and each item is an aeSCtrAccounts element. Item order in
    ''' the array is the order written to XML.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrAccounts", IsNullable:=false)>  _
    Public Property aeSCtrAccountsList() As AeSCtrAccountsType()
        Get
            Return Me.aeSCtrAccountsListField
        End Get
        Set
            Me.aeSCtrAccountsListField = value
            ' The literal must match the property name exactly. If the property is renamed and
            ' this string is not, listeners receive a name that matches no property.
            Me.RaisePropertyChanged("aeSCtrAccountsList")
        End Set
    End Property

    ''' <summary>
    ''' The wrapper is aeSCtrApproversList and each entry is an aeSCtrApprovers element. Entries
    ''' that are Nothing are not written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrApprovers", IsNullable:=false)>  _
    Public Property aeSCtrApproversList() As AeSCtrApproversType()
        Get
            Return Me.aeSCtrApproversListField
        End Get
        Set
            Me.aeSCtrApproversListField = value
            Me.RaisePropertyChanged("aeSCtrApproversList")
        End Set
    End Property

    ''' <summary>
    ''' The wrapper is aeSCtrDList and each entry is an aeSCtrD element, each holding an
    ''' AeSCtrDType.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrD", IsNullable:=false)>  _
    Public Property aeSCtrDList() As AeSCtrDType()
        Get
            Return Me.aeSCtrDListField
        End Get
        Set
            Me.aeSCtrDListField = value
            Me.RaisePropertyChanged("aeSCtrDList")
        End Set
    End Property

    ''' <summary>
    ''' The wrapper is aeSCtrEncList and each entry is an aeSCtrEnc element. A Nothing array drops
    ''' the whole wrapper from output.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrEnc", IsNullable:=false)>  _
    Public Property aeSCtrEncList() As AeSCtrEncType()
        Get
            Return Me.aeSCtrEncListField
        End Get
        Set
            Me.aeSCtrEncListField = value
            Me.RaisePropertyChanged("aeSCtrEncList")
        End Set
    End Property

    ''' <summary>
    ''' The wrapper is aeSCtrEUdfList and each entry is an aeSCtrEUdf element. It is the last of the
    ''' six properties, and their declaration order is the order the wrappers are written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrEUdf", IsNullable:=false)>  _
    Public Property aeSCtrEUdfList() As AeSCtrEUdfType()
        Get
            Return Me.aeSCtrEUdfListField
        End Get
        Set
            Me.aeSCtrEUdfListField = value
            Me.RaisePropertyChanged("aeSCtrEUdfList")
        End Set
    End Property

    ''' <summary>
    ''' VB's RaiseEvent does nothing when no handler is attached, so the setters work without any
    ''' listener.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Every setter calls this with its own property name. It is Protected so a derived class can
    ''' raise the same event for members it adds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named complex type for each aeSBidE array item. The Order values on both properties write
''' attributes before details. Once one serialized member carries an Order, XmlSerializer requires
''' every serialized member to carry one, so any added property needs an Order value too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSBidEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Stays Nothing until set. A Nothing value is left out of the XML, so a reader must check for
    ''' it before using its members.
    ''' </summary>
    Private attributesField As AeSBidETypeAttributes

    Private detailsField As AeSBidETypeDetails

    ''' <summary>
    ''' Order 0 puts the attributes element ahead of details on write. On read, elements that arrive
    ''' in a different order may not bind.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSBidETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 places details after attributes. The details type itself declares no values, so the
    ''' element is written empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSBidETypeDetails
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
    ''' Raised for attributes and details alike, always after the new object is stored.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' None of these properties carries an XML attribute, so each is written as a child element named
''' exactly like the property, in declaration order: contractNo, bidder, amount, minorityId,
''' qualified, editDate, editClerk. A property that is Nothing is omitted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSBidETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Each field is an AttributeType reference and starts as Nothing. Setting a field replaces the
    ''' whole object, and only that replacement raises PropertyChanged.
    ''' </summary>
    Private contractNoField As AttributeType

    Private bidderField As AttributeType

    Private amountField As AttributeType

    Private minorityIdField As AttributeType

    Private qualifiedField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' The same contractNo property also appears in the accounts and approvers attribute classes.
    ''' </summary>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property

    Public Property bidder() As AttributeType
        Get
            Return Me.bidderField
        End Get
        Set
            Me.bidderField = value
            Me.RaisePropertyChanged("bidder")
        End Set
    End Property

    Public Property amount() As AttributeType
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            Me.RaisePropertyChanged("amount")
        End Set
    End Property

    Public Property minorityId() As AttributeType
        Get
            Return Me.minorityIdField
        End Get
        Set
            Me.minorityIdField = value
            Me.RaisePropertyChanged("minorityId")
        End Set
    End Property

    Public Property qualified() As AttributeType
        Get
            Return Me.qualifiedField
        End Get
        Set
            Me.qualifiedField = value
            Me.RaisePropertyChanged("qualified")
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
    ''' Handlers receive this attributes object as sender, not the AeSBidEType that holds it. A
    ''' listener on the parent does not see changes made here.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so it serializes as an empty details element. On read, any child
''' content has no member to bind to, and XmlSerializer skips it and raises its UnknownElement
''' event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSBidETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' No setter exists in this class, so nothing here triggers this method.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same shape as AeSBidEType: an attributes object, then a details object, for each aeSCtrAccounts
''' item. The Order rule applies here as well.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSCtrAccountsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeSCtrAccountsTypeAttributes

    Private detailsField As AeSCtrAccountsTypeDetails

    ''' <summary>
    ''' Order 0 keeps the eleven account values ahead of the empty details element in output.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSCtrAccountsTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSCtrAccountsTypeDetails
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
''' Eleven values, each written as a child element in declaration order, from contractNo through
''' editClerk. Moving a property changes the element order in the XML produced.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSCtrAccountsTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' contractNo, seq, startDate and endDate are all AttributeType. Their content is whatever
    ''' AttributeType holds, and this class applies no parsing or range check to it.
    ''' </summary>
    Private contractNoField As AttributeType

    Private seqField As AttributeType

    Private subLedgerField As AttributeType

    Private accountTypeField As AttributeType

    Private fundingCodeField As AttributeType

    Private subCodeField As AttributeType

    Private startDateField As AttributeType

    Private endDateField As AttributeType

    Private lockedOffsetDistField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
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

    Public Property subLedger() As AttributeType
        Get
            Return Me.subLedgerField
        End Get
        Set
            Me.subLedgerField = value
            Me.RaisePropertyChanged("subLedger")
        End Set
    End Property

    Public Property accountType() As AttributeType
        Get
            Return Me.accountTypeField
        End Get
        Set
            Me.accountTypeField = value
            Me.RaisePropertyChanged("accountType")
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
    ''' The value is stored and reported as an AttributeType like the others, with no special
    ''' handling in this class.
    ''' </summary>
    Public Property lockedOffsetDist() As AttributeType
        Get
            Return Me.lockedOffsetDistField
        End Get
        Set
            Me.lockedOffsetDistField = value
            Me.RaisePropertyChanged("lockedOffsetDist")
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
    ''' The name passed in is used unchanged. Each setter above supplies its own property name as a
    ''' literal.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty like AeSBidETypeDetails, so an accounts record carries all of its values in the attributes
''' object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrAccountsTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps one aeSCtrApprovers item, following the same two-member pattern and the same Order rule as
''' the other record types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSCtrApproversType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Defaults to Nothing, which drops the attributes element from output. A consumer that expects
    ''' contractNo or login on every approver should check for it.
    ''' </summary>
    Private attributesField As AeSCtrApproversTypeAttributes

    Private detailsField As AeSCtrApproversTypeDetails

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSCtrApproversTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 writes details second. Its type declares no values, so the element is empty.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSCtrApproversTypeDetails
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
''' Five values written in declaration order: contractNo, login, dollarAmt, editDate, editClerk.
''' These follow the same rules as the other attribute classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSCtrApproversTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private contractNoField As AttributeType

    Private loginField As AttributeType

    Private dollarAmtField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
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
    ''' Held as an AttributeType like every other value here. This class does no numeric conversion
    ''' or range check.
    ''' </summary>
    Public Property dollarAmt() As AttributeType
        Get
            Return Me.dollarAmtField
        End Get
        Set
            Me.dollarAmtField = value
            Me.RaisePropertyChanged("dollarAmt")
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
''' Declares no values, so an approver's data lives entirely in AeSCtrApproversTypeAttributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeSCtrApproversTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps one aeSCtrD item with the same attributes-then-details layout. Its details member uses
''' AeSCtrDTypeDetails rather than any of the empty details classes above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSCtrDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Both fields start as Nothing and are omitted from output until assigned.
    ''' </summary>
    Private attributesField As AeSCtrDTypeAttributes

    Private detailsField As AeSCtrDTypeDetails

    ''' <summary>
    ''' Order 0 must stay lower than the Order on details so the attributes element keeps coming
    ''' first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSCtrDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Order 1 writes details last. Adding a member requires its own Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSCtrDTypeDetails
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
    ''' Raises the event after the setter has stored its value, with this record as sender, like
    ''' every class here.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
