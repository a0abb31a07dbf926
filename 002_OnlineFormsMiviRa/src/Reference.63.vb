''' <summary>
''' Holds record data for an XML web service as plain objects: each envelope class pairs an
''' attributes object with a details object, and each attributes class keeps a flat set of
''' AttributeType values. XmlSerializer builds these objects from incoming XML through the public
''' property setters and reads them back through the getters when writing XML. Every setter first
''' stores the value in its private backing field and then calls RaisePropertyChanged with the
''' property's own name, so listeners such as data-bound views see the new value on each assignment,
''' deserialization included. No state is shared between classes or instances; each object owns its
''' fields and its own PropertyChanged event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrApproversTypeAttributes
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing store for contractNo. It stays Nothing until the setter runs, and XmlSerializer also
    ''' leaves it Nothing when the incoming XML has no matching child element.
    ''' </summary>
    Private contractNoField As AttributeType

    Private loginField As AttributeType

    Private dollarAmtField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' There is no XmlElementAttribute here, so the XML element name is the property name itself.
    ''' Renaming the property changes the XML this class reads and writes unless an attribute keeps
    ''' the old name.
    ''' </summary>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads contractNo
            ' during the notification gets the new value rather than the old one.
            Me.contractNoField = value
            ' The string must match the property name exactly. A misspelt name notifies listeners
            ' about a property that does not exist, and bound views of contractNo would not
            ' refresh.
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property

    ''' <summary>
    ''' No equality check is made, so assigning the same value again still raises PropertyChanged.
    ''' </summary>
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
    ''' This setter accepts any AttributeType, including Nothing. No range or format check is
    ''' applied to the amount.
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

    ''' <summary>
    ''' Follows the same store-then-notify order as the other setters; each assignment raises
    ''' exactly one notification, named "editDate".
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
    ''' Handlers run synchronously on whichever thread calls a setter, including the thread that
    ''' runs XmlSerializer.Deserialize.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' This is Protected so that derived classes can announce changes to their own properties
    ''' through the same event. When no handler is attached, VB's RaiseEvent does nothing, so
    ''' setting properties before anyone subscribes raises no error.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is created on every call, with this instance as the
        ' sender, so one handler can tell apart objects and properties.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members. XmlSerializer therefore writes it as an empty element, and when reading it
''' skips any child elements it finds inside.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrApproversTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' No member of this class calls RaisePropertyChanged, so this event fires only if a derived
    ''' class calls it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unlike the nested attributes and details classes, this class is not marked AnonymousType. It is
''' therefore mapped to a named schema type in the service namespace, and it wraps one attributes
''' object and one details object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrDType
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Can be Nothing when the XML has no attributes element; readers of attributes must allow for
    ''' that.
    ''' </summary>
    Private attributesField As AeSCtrDTypeAttributes

    Private detailsField As AeSCtrDTypeDetails

    ''' <summary>
    ''' Order:=0 places the attributes element before details in serialized XML. Once Order is used,
    ''' XmlSerializer requires it on every serialized public member of the class, so any added
    ''' property also needs an Order value.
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
    ''' Order:=1 puts details second. Swapping the two values would reverse the element order that
    ''' the XML is expected to follow.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSCtrDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Replacing the whole details object raises one "details" notification. Changes made
            ' later inside the new details object raise only that object's own event, not this
            ' one.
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
''' Marked AnonymousType, so it is described inline within its parent's schema element rather than
''' as a separately named type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrDTypeAttributes
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Every field in this class has the same type, AttributeType. Any conversion of these values
    ''' to numbers or dates happens outside this class.
    ''' </summary>
    Private contractNoField As AttributeType

    Private lineNoField As AttributeType

    Private regionCodeField As AttributeType

    Private facIdField As AttributeType

    Private bldgField As AttributeType

    Private craftCodeField As AttributeType

    Private orderTypeField As AttributeType

    Private categoryField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' The tax, rebate, discount, shipping and markup amounts are stored side by side with no
    ''' arithmetic between them. Setting one never recomputes or checks another.
    ''' </summary>
    Private tax1AmtField As AttributeType

    Private tax2AmtField As AttributeType

    Private taxRebateAmtField As AttributeType

    Private discountAmtField As AttributeType

    Private shipAmtField As AttributeType

    Private markupAmtField As AttributeType

    Private descriptionField As AttributeType

    ''' <summary>
    ''' Nothing here checks that startDate comes before expireDate; the two setters are independent.
    ''' </summary>
    Private startDateField As AttributeType

    Private expireDateField As AttributeType

    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property

    ''' <summary>
    ''' Paired with contractNo in this class. The class does not enforce uniqueness or ordering of
    ''' lineNo values.
    ''' </summary>
    Public Property lineNo() As AttributeType
        Get
            Return Me.lineNoField
        End Get
        Set
            Me.lineNoField = value
            Me.RaisePropertyChanged("lineNo")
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

    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
        End Set
    End Property

    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property

    Public Property category() As AttributeType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
            Me.RaisePropertyChanged("category")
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
    ''' Like every setter here, this raises "tax1Amt" even when the new value equals the old one.
    ''' </summary>
    Public Property tax1Amt() As AttributeType
        Get
            Return Me.tax1AmtField
        End Get
        Set
            Me.tax1AmtField = value
            Me.RaisePropertyChanged("tax1Amt")
        End Set
    End Property

    Public Property tax2Amt() As AttributeType
        Get
            Return Me.tax2AmtField
        End Get
        Set
            Me.tax2AmtField = value
            Me.RaisePropertyChanged("tax2Amt")
        End Set
    End Property

    Public Property taxRebateAmt() As AttributeType
        Get
            Return Me.taxRebateAmtField
        End Get
        Set
            Me.taxRebateAmtField = value
            Me.RaisePropertyChanged("taxRebateAmt")
        End Set
    End Property

    Public Property discountAmt() As AttributeType
        Get
            Return Me.discountAmtField
        End Get
        Set
            Me.discountAmtField = value
            Me.RaisePropertyChanged("discountAmt")
        End Set
    End Property

    Public Property shipAmt() As AttributeType
        Get
            Return Me.shipAmtField
        End Get
        Set
            Me.shipAmtField = value
            Me.RaisePropertyChanged("shipAmt")
        End Set
    End Property

    Public Property markupAmt() As AttributeType
        Get
            Return Me.markupAmtField
        End Get
        Set
            Me.markupAmtField = value
            Me.RaisePropertyChanged("markupAmt")
        End Set
    End Property

    ''' <summary>
    ''' Holds an AttributeType rather than a String, so any text is reached through that type's
    ''' members, not directly.
    ''' </summary>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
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

    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            Me.expireDateField = value
            Me.RaisePropertyChanged("expireDate")
        End Set
    End Property

    ''' <summary>
    ''' Each instance has its own event. Subscribing to one record's changes does not observe
    ''' another record, even of the same class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same helper as in the other classes; each class defines its own copy because they share no
    ''' base class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries no fields. Any details content in incoming XML is dropped on deserialization and not
''' reproduced when the object is written back out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrDTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This envelope is a named schema type like AeSCtrDType, and its attributes and details members
''' keep the same fixed order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrEncType
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Set through the attributes property during deserialization. It is Nothing when the element
    ''' is absent.
    ''' </summary>
    Private attributesField As AeSCtrEncTypeAttributes

    Private detailsField As AeSCtrEncTypeDetails

    ''' <summary>
    ''' Order:=0 again ensures attributes is written first; XmlSerializer rejects a class where only
    ''' some serialized members carry Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSCtrEncTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' A details value of Nothing is omitted from the output XML rather than written as an empty
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSCtrEncTypeDetails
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
''' Holds the fields of one sequenced entry; contractNo and seq sit next to each other, and no
''' combination of values is validated here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrEncTypeAttributes
    Implements System.ComponentModel.INotifyPropertyChanged

    Private contractNoField As AttributeType

    Private seqField As AttributeType

    Private lockedDistField As AttributeType

    Private fundingCodeField As AttributeType

    Private subCodeField As AttributeType

    Private fixedActualField As AttributeType

    ''' <summary>
    ''' subPercent and subAmount are separate fields. Setting one does not derive or clear the
    ''' other, so a caller that wants them consistent must set both.
    ''' </summary>
    Private subPercentField As AttributeType

    Private subAmountField As AttributeType

    ''' <summary>
    ''' Stored and reported like any other field; the class does no sorting or comparison by
    ''' precedence.
    ''' </summary>
    Private precedenceField As AttributeType

    Private startDateField As AttributeType

    Private expireDateField As AttributeType

    Private editDateField As AttributeType

    Private editClerkField As AttributeType

    ''' <summary>
    ''' The same property name contractNo appears in several classes here. Each class raises its own
    ''' "contractNo" notification, and a handler tells them apart by the sender.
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

    ''' <summary>
    ''' Raises "seq" after storing. A handler that reorders entries by seq sees the updated value
    ''' when it reads the property.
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

    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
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

    Public Property fixedActual() As AttributeType
        Get
            Return Me.fixedActualField
        End Get
        Set
            Me.fixedActualField = value
            Me.RaisePropertyChanged("fixedActual")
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

    Public Property precedence() As AttributeType
        Get
            Return Me.precedenceField
        End Get
        Set
            Me.precedenceField = value
            Me.RaisePropertyChanged("precedence")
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

    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            Me.expireDateField = value
            Me.RaisePropertyChanged("expireDate")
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
    ''' editClerk and editDate are set separately, so a listener may receive two notifications for
    ''' what a caller treats as one edit.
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
    ''' Handlers attached here receive the name of the changed property; an empty or null name is
    ''' never sent, because every caller in this class passes a literal name.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Another member-less details class. XmlSerializer round-trips it only as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrEncTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named envelope that follows the same two-part layout, so code that walks attributes then
''' details works on it unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrEUdfType
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Its type is a separate anonymous class with its own PropertyChanged event; changes inside it
    ''' do not bubble up to this envelope.
    ''' </summary>
    Private attributesField As AeSCtrEUdfTypeAttributes

    Private detailsField As AeSCtrEUdfTypeDetails

    ''' <summary>
    ''' Element position 0, ahead of details, matching the other envelopes.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSCtrEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property

    ''' <summary>
    ''' Position 1; any new serialized member would need an Order value distinct from 0 and 1.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSCtrEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property

    ''' <summary>
    ''' Raised only by the two setters above, with the name "attributes" or "details".
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers are called in the order they were attached, and an exception thrown by one
        ' handler propagates out of the setter that caused it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
