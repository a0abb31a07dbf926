'''<remarks/>
<System.Diagnostics.DebuggerStepThrough(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each private field is only a backing store. XmlSerializer reads and writes the public
    ''' properties, so a field reaches the XML only through its matching property. The property
    ''' setter is the only place in the class that assigns the field.
    ''' </summary>
    Private contractNoField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private contractorField As AttributeType
    
    Private addressCodeField As AttributeType
    
    Private contactNameField As AttributeType
    
    Private dateFrField As AttributeType
    
    Private dateToField As AttributeType
    
    Private awardDateField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private contractTypeField As AttributeType
    
    Private estAmountField As AttributeType
    
    Private awardAmountField As AttributeType
    
    Private bidNegField As AttributeType
    
    Private clientreqDateField As AttributeType
    
    Private retainageField As AttributeType
    
    Private remBalField As AttributeType
    
    Private markUpField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private contractTermCodeField As AttributeType
    
    Private discountDaysField As AttributeType
    
    Private discountPercField As AttributeType
    
    Private termDaysField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private retainTypeField As AttributeType
    
    Private currCodeField As AttributeType
    
    Private currEncRateField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private longDescField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private surveyIdField As AttributeType
    
    Private reviewDateField As AttributeType
    
    Private referenceNumField As AttributeType
    
    '''<remarks/>
    Public Property contractNo() As AttributeType
        Get
            ' This property has no XmlElementAttribute, so XmlSerializer names its element after
            ' the property and reads and writes a contractNo element in the class's namespace.
            ' Renaming the property therefore changes the XML the class accepts and produces. The
            ' same holds for every property in this class.
            Return Me.contractNoField
        End Get
        Set
            ' The setter does not compare the new value with the current one. Assigning the value
            ' the property already holds still raises PropertyChanged.
            Me.contractNoField = value
            ' Listeners match on this string, so it must equal the property name exactly. A
            ' mismatch, for example after renaming the property without updating the string,
            ' raises no error but leaves bound views stale.
            Me.RaisePropertyChanged("contractNo")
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
    Public Property contractor() As AttributeType
        Get
            Return Me.contractorField
        End Get
        Set
            Me.contractorField = value
            Me.RaisePropertyChanged("contractor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property addressCode() As AttributeType
        Get
            Return Me.addressCodeField
        End Get
        Set
            Me.addressCodeField = value
            Me.RaisePropertyChanged("addressCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contactName() As AttributeType
        Get
            Return Me.contactNameField
        End Get
        Set
            Me.contactNameField = value
            Me.RaisePropertyChanged("contactName")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dateFr() As AttributeType
        Get
            Return Me.dateFrField
        End Get
        Set
            Me.dateFrField = value
            Me.RaisePropertyChanged("dateFr")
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
    Public Property awardDate() As AttributeType
        Get
            Return Me.awardDateField
        End Get
        Set
            Me.awardDateField = value
            Me.RaisePropertyChanged("awardDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contractType() As AttributeType
        Get
            Return Me.contractTypeField
        End Get
        Set
            Me.contractTypeField = value
            Me.RaisePropertyChanged("contractType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estAmount() As AttributeType
        Get
            Return Me.estAmountField
        End Get
        Set
            Me.estAmountField = value
            Me.RaisePropertyChanged("estAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property awardAmount() As AttributeType
        Get
            Return Me.awardAmountField
        End Get
        Set
            Me.awardAmountField = value
            Me.RaisePropertyChanged("awardAmount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bidNeg() As AttributeType
        Get
            Return Me.bidNegField
        End Get
        Set
            Me.bidNegField = value
            Me.RaisePropertyChanged("bidNeg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property clientreqDate() As AttributeType
        Get
            Return Me.clientreqDateField
        End Get
        Set
            Me.clientreqDateField = value
            Me.RaisePropertyChanged("clientreqDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property retainage() As AttributeType
        Get
            Return Me.retainageField
        End Get
        Set
            Me.retainageField = value
            Me.RaisePropertyChanged("retainage")
        End Set
    End Property
    
    '''<remarks/>
    Public Property remBal() As AttributeType
        Get
            Return Me.remBalField
        End Get
        Set
            Me.remBalField = value
            Me.RaisePropertyChanged("remBal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property markUp() As AttributeType
        Get
            Return Me.markUpField
        End Get
        Set
            Me.markUpField = value
            Me.RaisePropertyChanged("markUp")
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
    Public Property contractTermCode() As AttributeType
        Get
            Return Me.contractTermCodeField
        End Get
        Set
            Me.contractTermCodeField = value
            Me.RaisePropertyChanged("contractTermCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discountDays() As AttributeType
        Get
            Return Me.discountDaysField
        End Get
        Set
            Me.discountDaysField = value
            Me.RaisePropertyChanged("discountDays")
        End Set
    End Property
    
    '''<remarks/>
    Public Property discountPerc() As AttributeType
        Get
            Return Me.discountPercField
        End Get
        Set
            Me.discountPercField = value
            Me.RaisePropertyChanged("discountPerc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property termDays() As AttributeType
        Get
            Return Me.termDaysField
        End Get
        Set
            Me.termDaysField = value
            Me.RaisePropertyChanged("termDays")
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
    Public Property retainType() As AttributeType
        Get
            Return Me.retainTypeField
        End Get
        Set
            Me.retainTypeField = value
            Me.RaisePropertyChanged("retainType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currCode() As AttributeType
        Get
            Return Me.currCodeField
        End Get
        Set
            Me.currCodeField = value
            Me.RaisePropertyChanged("currCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property currEncRate() As AttributeType
        Get
            Return Me.currEncRateField
        End Get
        Set
            Me.currEncRateField = value
            Me.RaisePropertyChanged("currEncRate")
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
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property surveyId() As AttributeType
        Get
            Return Me.surveyIdField
        End Get
        Set
            Me.surveyIdField = value
            Me.RaisePropertyChanged("surveyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reviewDate() As AttributeType
        Get
            Return Me.reviewDateField
        End Get
        Set
            Me.reviewDateField = value
            Me.RaisePropertyChanged("reviewDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property referenceNum() As AttributeType
        Get
            Return Me.referenceNumField
        End Get
        Set
            Me.referenceNumField = value
            ' None of these properties is required by the class. Nothing here checks that
            ' contractNo or any other member has been set before the object is serialized or used.
            Me.RaisePropertyChanged("referenceNum")
        End Set
    End Property
    
    ''' <summary>
    ''' Declaring the event this way makes VB create a hidden delegate field named
    ''' PropertyChangedEvent, which RaisePropertyChanged below reads directly. Every setter in the
    ''' class reaches listeners through that method.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can raise notifications for properties it adds. The name is
    ''' passed to listeners unchecked. By the PropertyChangedEventArgs convention, an empty or
    ''' Nothing name means all properties changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The hidden field is read into a local first so that the null check and the invocation
        ' see the same delegate. If another thread removes the last handler between the two steps,
        ' the local still holds the earlier delegate. Reading the field twice could hit Nothing in
        ' that gap.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the field is Nothing and the method does nothing. This is the usual
        ' state while XmlSerializer is filling a new object, because no handler has been attached
        ' before reading finishes.
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers run synchronously on the setter's thread, in the order they subscribed. An
            ' exception from a handler propagates out of the property setter. The backing field
            ' has already been updated by then, so the new value stays in place.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Groups six lists of child records under one element. Each array property is written as a wrapper
''' element named after the property, holding one item element per entry. AnonymousType:=true makes
''' the schema define this type inline under its parent element instead of as a named type.
''' DebuggerStepThrough makes the debugger step over every member of the class.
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
    ''' Each array starts as Nothing. When reading, an absent wrapper element leaves the property
    ''' Nothing, while an empty one such as an aeSBidEList element with no children yields an array
    ''' of length 0. Callers must handle both cases.
    ''' </summary>
    Private aeSBidEListField() As AeSBidEType

    Private aeSCtrAccountsListField() As AeSCtrAccountsType

    Private aeSCtrApproversListField() As AeSCtrApproversType

    Private aeSCtrDListField() As AeSCtrDType

    Private aeSCtrEncListField() As AeSCtrEncType

    Private aeSCtrEUdfListField() As AeSCtrEUdfType

    ''' <summary>
    ''' XmlArrayItemAttribute sets the name of each entry. For example, an array of two AeSBidEType
    ''' objects is written as an aeSBidEList element containing two aeSBidE elements.
    ''' IsNullable:=false means entries are never written as xsi:nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSBidE", IsNullable:=false)>  _
    Public Property aeSBidEList() As AeSBidEType()
        Get
            ' The getter hands out the array itself, so a caller holding it shares the same
            ' storage as this object.
            Return Me.aeSBidEListField
        End Get
        Set
            ' Only replacing the whole array raises PropertyChanged. Assigning to an element, for
            ' example aeSBidEList(0) = other, changes the shared array with no notification, so
            ' listeners that depend on the contents need the whole array reassigned.
            Me.aeSBidEListField = value
            Me.RaisePropertyChanged("aeSBidEList")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayItemAttribute("aeSCtrAccounts", IsNullable:=false)>  _
    Public Property aeSCtrAccountsList() As AeSCtrAccountsType()
        Get
            Return Me.aeSCtrAccountsListField
        End Get
        Set
            Me.aeSCtrAccountsListField = value
            Me.RaisePropertyChanged("aeSCtrAccountsList")
        End Set
    End Property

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
    ''' As with the other lists, the XML uses the item name given here, aeSCtrD, not the type name
    ''' AeSCtrDType. Code that reads the raw XML must match on aeSCtrD inside an aeSCtrDList
    ''' wrapper.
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
    ''' The six lists in this class carry no Order values, unlike the paired attributes and details
    ''' members in the record types below. Adding Order to one property here would require adding it
    ''' to all six.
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

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent checks for a Nothing handler list itself and does nothing when there are no
        ' subscribers. It behaves like the explicit local-copy check used in
        ' AeSCtrETypeAttributes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Pairs one attributes record with one details record for a single bid entry. This class has no
''' AnonymousType setting, so it maps to a named schema type, which lets AeSCtrETypeDetails declare
''' array items of this type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSBidEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeSBidETypeAttributes

    Private detailsField As AeSBidETypeDetails

    ''' <summary>
    ''' Order:=0 makes attributes the first child element and details the second. Once any member of
    ''' a class uses Order, XmlSerializer requires Order on every serialized member of that class. A
    ''' property added here must therefore carry its own Order value, for example Order:=2, or
    ''' creating the serializer fails.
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
    ''' Written after attributes. Because AeSBidETypeDetails declares no properties, a non-Nothing
    ''' value here produces an empty details element.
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

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same two-part shape as AeSBidEType, for one account entry of a contract. It is a named schema
''' type, so AeSCtrETypeDetails can hold it as aeSCtrAccounts items.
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
    ''' Order:=0 and Order:=1 keep attributes ahead of details in the XML. The rule that every
    ''' serialized member needs Order applies here just as in AeSBidEType.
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
''' Same two-part shape for one approver entry, used as aeSCtrApprovers items in AeSCtrETypeDetails.
''' The Order values again fix attributes before details.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeSCtrApproversType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private attributesField As AeSCtrApproversTypeAttributes

    Private detailsField As AeSCtrApproversTypeDetails

    ''' <summary>
    ''' Its type, AeSCtrApproversTypeAttributes, is declared elsewhere in this program, so its
    ''' element names come from that class.
    ''' </summary>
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
''' Holds the individual values of one bid entry, each as an AttributeType. The properties have no
''' XmlElementAttribute, so each element is named after its property. AnonymousType:=true makes the
''' schema define this type inline under the attributes element of AeSBidEType.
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
    ''' contractNo also appears in AeSCtrETypeAttributes and AeSCtrAccountsTypeAttributes. These are
    ''' independent fields, and nothing in these classes keeps them equal or links a bid to its
    ''' contract.
    ''' </summary>
    Private contractNoField As AttributeType

    Private bidderField As AttributeType

    Private amountField As AttributeType

    Private minorityIdField As AttributeType

    Private qualifiedField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' Like the properties of AeSCtrETypeAttributes, each setter here stores the value and then
    ''' always raises PropertyChanged with the matching name, even when the value is unchanged.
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

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no properties, so XmlSerializer writes an instance as an empty element. When reading,
''' any child elements under details are not bound to anything: XmlSerializer skips them by default
''' and reports them through its UnknownElement event.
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

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds the values of one account entry of a contract, each as an AttributeType, with elements
''' named after their properties. AnonymousType:=true places the schema definition inline under the
''' attributes element of AeSCtrAccountsType.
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
    ''' The contract number is repeated in each account entry; nothing in this class ties it to the
    ''' parent record's contractNo.
    ''' </summary>
    Private contractNoField As AttributeType

    Private seqField As AttributeType

    Private subLedgerField As AttributeType

    Private accountTypeField As AttributeType

    Private fundingCodeField As AttributeType

    Private subCodeField As AttributeType

    ''' <summary>
    ''' The class does not relate startDate to endDate. Any check that one precedes the other has to
    ''' happen where the values are produced or consumed.
    ''' </summary>
    Private startDateField As AttributeType

    Private endDateField As AttributeType

    Private lockedOffsetDistField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' Setters in this class follow the same pattern as the rest of the document: store the value,
    ''' then notify with the property's own name. Listeners therefore always see the new value when
    ''' their handler runs.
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

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Like AeSBidETypeDetails, this class declares no properties. It serializes as an empty element,
''' and any content read under it is not bound to a member.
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

    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so calling this with no subscribers is
    ''' harmless.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
