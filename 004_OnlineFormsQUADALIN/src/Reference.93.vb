''' <summary>
''' Holds data classes that XmlSerializer maps to and from XML elements in one shared namespace, so
''' a document can be read into an object tree and written back. Container classes pair an
''' attributes part with a details part, and the two Components classes hold one optional reference
''' per record kind; a document is reached by walking these properties. Every property stores into a
''' private backing field and then raises PropertyChanged with its own name, so listeners see edits
''' made in code and those made while the serializer fills an object. No class validates or converts
''' values: Nothing and empty parts pass through unchanged. Element order is fixed only in classes
''' whose properties carry an XmlElement Order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class AeBLocContactsType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until the setter or the serializer assigns it; while Nothing, XmlSerializer
    ''' writes no attributes element for this object.
    ''' </summary>
    Private attributesField As AeBLocContactsTypeAttributes
    
    ''' <summary>
    ''' Same rule as attributesField: a Nothing details part is left out of the output.
    ''' </summary>
    Private detailsField As AeBLocContactsTypeDetails
    
    ''' <summary>
    ''' Order 0 puts attributes first. For example, if details is assigned before attributes, the
    ''' output still lists attributes then details. Once any member carries Order, XmlSerializer
    ''' requires every serialized element member of the class to carry one, so a new property here
    ''' needs Order 2 or later.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeBLocContactsTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The field is written before the event fires, so a handler that reads attributes
            ' inside PropertyChanged already sees the new value.
            Me.attributesField = value
            ' There is no equality check, so assigning the same reference twice raises two events.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 keeps details after attributes in the written XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeBLocContactsTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The literal must match the property name exactly; a listener that filters on
            ' "details" stops seeing changes if the property is renamed and this string is not.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' VB backs this event with a hidden field named PropertyChangedEvent, which is the field read
    ''' directly by the handler-copy variants of RaisePropertyChanged further down.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Only the setters call this, each passing its own property name; it is Protected so derived
    ''' classes can raise the event for their own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters run without error on a
        ' fresh object, including while XmlSerializer fills it. Attached handlers run
        ' synchronously on the setter's thread, in subscription order.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIPartDistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned; a Nothing value is omitted when serialized, exactly as in the other
    ''' container classes.
    ''' </summary>
    Private attributesField As AeIPartDistTypeAttributes
    
    ''' <summary>
    ''' Pairs with attributesField; a Nothing details part is omitted from the output in the same
    ''' way.
    ''' </summary>
    Private detailsField As AeIPartDistTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeIPartDistTypeAttributes
        Get
            ' Returns the stored reference directly, with no lazy creation, so callers must allow
            ' for Nothing on an object that has not been filled.
            Return Me.attributesField
        End Get
        Set
            ' Assignment comes before notification here too, so handlers observe the new value.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeIPartDistTypeDetails
        Get
            ' Like attributes, this getter can return Nothing until a value is set or read in.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' The name passed here is what listeners compare against; it must stay "details" as
            ' long as the property keeps that name.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' The hidden backing field PropertyChangedEvent is read directly by RaisePropertyChanged
    ''' below.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the handler list into a local before testing it, so the Nothing test and the call
        ' use the same delegate even if a handler is removed on another thread in between. The
        ' visible effect matches the RaiseEvent form used elsewhere in the file.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the local is Nothing and the method returns without raising
        ' anything.
        If (Not (propertyChanged) Is Nothing) Then
            ' Sender is this instance. The args carry the caller's property name, e.g. "details"
            ' when called from the details setter.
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
Public Class AeIReleaseDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This field and the other 23 below each hold one value of AttributeType; quantities, costs
    ''' and dates use the same type as text fields, so this class does no parsing or range checking.
    ''' Any field left Nothing is omitted from the output.
    ''' </summary>
    Private transNumField As AttributeType
    
    Private transItemField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private partField As AttributeType
    
    Private eqpTagIdField As AttributeType
    
    Private binLocationField As AttributeType
    
    Private transQtyField As AttributeType
    
    Private invCostField As AttributeType
    
    Private dateNeededField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private pickTicketNumField As AttributeType
    
    Private pickTicketItemField As AttributeType
    
    Private returnedQtyField As AttributeType
    
    Private orgTransItemField As AttributeType
    
    Private adjTranxNoField As AttributeType
    
    Private returnedByField As AttributeType
    
    Private returnedToField As AttributeType
    
    Private assetTagField As AttributeType
    
    Private returnDateField As AttributeType
    
    '''<remarks/>
    Public Property transNum() As AttributeType
        Get
            ' None of these properties carries an XmlElement attribute, so each is written as an
            ' element named exactly like the property (transNum here). No Order is set, so the
            ' serializer's default member order applies, and moving a property within the class
            ' can change the written order.
            Return Me.transNumField
        End Get
        Set
            Me.transNumField = value
            ' Example: setting transNum raises one PropertyChanged whose PropertyName is
            ' "transNum"; setting it again to the same object raises another.
            Me.RaisePropertyChanged("transNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property transItem() As AttributeType
        Get
            ' transItem is stored independently of transNum; nothing here checks that an item
            ' belongs to a given transaction number.
            Return Me.transItemField
        End Get
        Set
            Me.transItemField = value
            Me.RaisePropertyChanged("transItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property part() As AttributeType
        Get
            ' Returns the stored AttributeType reference as is; this class reads no content out of
            ' it.
            Return Me.partField
        End Get
        Set
            Me.partField = value
            Me.RaisePropertyChanged("part")
        End Set
    End Property
    
    '''<remarks/>
    Public Property eqpTagId() As AttributeType
        Get
            Return Me.eqpTagIdField
        End Get
        Set
            Me.eqpTagIdField = value
            Me.RaisePropertyChanged("eqpTagId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property binLocation() As AttributeType
        Get
            Return Me.binLocationField
        End Get
        Set
            Me.binLocationField = value
            Me.RaisePropertyChanged("binLocation")
        End Set
    End Property
    
    '''<remarks/>
    Public Property transQty() As AttributeType
        Get
            ' The quantity is held as an AttributeType, not a number, so no arithmetic or sign
            ' check happens in this class.
            Return Me.transQtyField
        End Get
        Set
            Me.transQtyField = value
            Me.RaisePropertyChanged("transQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property invCost() As AttributeType
        Get
            ' The cost is stored just like the quantity; no total is derived from transQty and
            ' invCost here.
            Return Me.invCostField
        End Get
        Set
            Me.invCostField = value
            Me.RaisePropertyChanged("invCost")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dateNeeded() As AttributeType
        Get
            ' The date needed is held as an AttributeType with no date conversion; any format
            ' carried inside is written back unchanged.
            Return Me.dateNeededField
        End Get
        Set
            Me.dateNeededField = value
            Me.RaisePropertyChanged("dateNeeded")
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
    Public Property craftCode() As AttributeType
        Get
            Return Me.craftCodeField
        End Get
        Set
            Me.craftCodeField = value
            Me.RaisePropertyChanged("craftCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            ' editDate and editClerk are ordinary settable properties; nothing here stamps them
            ' automatically when other properties change.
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
    Public Property pickTicketNum() As AttributeType
        Get
            Return Me.pickTicketNumField
        End Get
        Set
            Me.pickTicketNumField = value
            Me.RaisePropertyChanged("pickTicketNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property pickTicketItem() As AttributeType
        Get
            ' pickTicketItem is kept separately from pickTicketNum, with no rule linking the two.
            Return Me.pickTicketItemField
        End Get
        Set
            Me.pickTicketItemField = value
            Me.RaisePropertyChanged("pickTicketItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property returnedQty() As AttributeType
        Get
            ' No check ties returnedQty to transQty; a returned quantity larger than the
            ' transaction quantity is stored as given.
            Return Me.returnedQtyField
        End Get
        Set
            Me.returnedQtyField = value
            Me.RaisePropertyChanged("returnedQty")
        End Set
    End Property
    
    '''<remarks/>
    Public Property orgTransItem() As AttributeType
        Get
            ' orgTransItem and adjTranxNo are plain values; this class keeps no link from them to
            ' transItem or to any other object.
            Return Me.orgTransItemField
        End Get
        Set
            Me.orgTransItemField = value
            Me.RaisePropertyChanged("orgTransItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property adjTranxNo() As AttributeType
        Get
            Return Me.adjTranxNoField
        End Get
        Set
            Me.adjTranxNoField = value
            Me.RaisePropertyChanged("adjTranxNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property returnedBy() As AttributeType
        Get
            Return Me.returnedByField
        End Get
        Set
            Me.returnedByField = value
            Me.RaisePropertyChanged("returnedBy")
        End Set
    End Property
    
    '''<remarks/>
    Public Property returnedTo() As AttributeType
        Get
            ' returnedBy and returnedTo are independent values; either can be set without the
            ' other.
            Return Me.returnedToField
        End Get
        Set
            Me.returnedToField = value
            Me.RaisePropertyChanged("returnedTo")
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
    Public Property returnDate() As AttributeType
        Get
            ' returnDate is held the same way as dateNeeded and editDate: an AttributeType with no
            ' conversion.
            Return Me.returnDateField
        End Get
        Set
            Me.returnDateField = value
            ' This is the last of the 24 setters; each follows the same assign-then-notify order.
            Me.RaisePropertyChanged("returnDate")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners that subscribe here receive one event per property assignment, across all 24
    ''' properties.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Runs with no effect when nothing is subscribed, which is the case while XmlSerializer
        ' fills a newly created instance unless a handler is attached afterward.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeIReleaseDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class has no data members, so it serializes to an empty element. On reading, any child
    ''' elements have nowhere to go and XmlSerializer reports them as unknown rather than storing
    ''' them. The event exists to satisfy INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' No setter in this class calls RaisePropertyChanged, so the event only fires if a derived
        ' class raises it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocProgramType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class is declared Partial, so members from any other Partial declaration of
    ''' AeSLocProgramType join this type. Element members added that way must also carry an Order,
    ''' because attributes and details already do.
    ''' </summary>
    Private attributesField As AeSLocProgramTypeAttributes
    
    Private detailsField As AeSLocProgramTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocProgramTypeAttributes
        Get
            ' Returns Nothing until attributes is assigned or read from XML.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Assignment first, then notification, as in every setter in the file.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocProgramTypeDetails
        Get
            ' A Nothing details value is left out when the object is written.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Raises "details" even when the new value equals the old one, since nothing compares
            ' them.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the hidden PropertyChangedEvent field to a local so the test and the call use one
        ' delegate instance, matching the other handler-copy variant above.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Returns without raising the event when no handler is attached.
        If (Not (changedHandler) Is Nothing) Then
            ' Invokes every attached handler in subscription order, with this instance as sender.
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
Public Class AeSPcoDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held by PropertyProfileDocumentTypeComponents through its aeSPcoD property; Nothing here
    ''' means no attributes element is written.
    ''' </summary>
    Private attributesField As AeSPcoDTypeAttributes
    
    ''' <summary>
    ''' Nothing means no details element is written.
    ''' </summary>
    Private detailsField As AeSPcoDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSPcoDTypeAttributes
        Get
            ' Returns the stored reference directly; callers should check for Nothing.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Notifies listeners of this AeSPcoDType only; the component object that holds it
            ' raises nothing for this change.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSPcoDTypeDetails
        Get
            ' Order 1 on this property places details after attributes in the output.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Replacing details swaps the reference and fires one event named "details".
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Backed by VB's hidden PropertyChangedEvent field.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent already skips the call when no handler is attached, so no explicit Nothing
        ' test is needed here.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same attributes/details pairing as the container classes above. It is mapped to a named XML
''' type, and PropertyProfileDocumentTypeComponents holds one instance of it through aeUmLocDist.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmLocDistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing until assigned; omitted from the output while Nothing.
    ''' </summary>
    Private attributesField As AeUmLocDistTypeAttributes
    
    ''' <summary>
    ''' Nothing until assigned; omitted from the output while Nothing.
    ''' </summary>
    Private detailsField As AeUmLocDistTypeDetails
    
    ''' <summary>
    ''' Order 0 keeps attributes ahead of details, whichever is assigned first.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmLocDistTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Fires "attributes" after the field changes.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1; a new element member would need its own Order value after this one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUmLocDistTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Fires "details" after the field changes.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Runs every handler attached to this AeUmLocDistType in order, and does nothing when none
        ' is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class OrganizationDocumentTypeComponents
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each field below holds one optional record object, a single reference rather than an array,
    ''' so this component carries at most one record of each of the nine kinds.
    ''' </summary>
    Private aeSOciEField As AeSOciEType
    
    ''' <summary>
    ''' Nothing until set; unset record kinds produce no element when the component is written.
    ''' </summary>
    Private aeSFndOrganizationField As AeSFndOrganizationType
    
    Private aeSOciAccountsField As AeSOciAccountsType
    
    Private aeSOciEUdfField As AeSOciEUdfType
    
    Private aeSUsrDField As AeSUsrDType
    
    Private aeSUsrDUdfField As AeSUsrDUdfType
    
    Private aeUtlOrgDistField As AeUtlOrgDistType
    
    Private aeUmOrgDistField As AeUmOrgDistType
    
    Private aeUmOrgDistRateField As AeUmOrgDistRateType
    
    '''<remarks/>
    Public Property aeSOciE() As AeSOciEType
        Get
            ' None of these properties has an XmlElement attribute, so element names equal the
            ' property names and the serializer's default member order decides their sequence.
            Return Me.aeSOciEField
        End Get
        Set
            Me.aeSOciEField = value
            ' Replacing aeSOciE raises "aeSOciE" here, but this class does not subscribe to the
            ' events of the objects it holds.
            Me.RaisePropertyChanged("aeSOciE")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSFndOrganization() As AeSFndOrganizationType
        Get
            Return Me.aeSFndOrganizationField
        End Get
        Set
            Me.aeSFndOrganizationField = value
            Me.RaisePropertyChanged("aeSFndOrganization")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSOciAccounts() As AeSOciAccountsType
        Get
            Return Me.aeSOciAccountsField
        End Get
        Set
            Me.aeSOciAccountsField = value
            Me.RaisePropertyChanged("aeSOciAccounts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSOciEUdf() As AeSOciEUdfType
        Get
            Return Me.aeSOciEUdfField
        End Get
        Set
            Me.aeSOciEUdfField = value
            Me.RaisePropertyChanged("aeSOciEUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSUsrD() As AeSUsrDType
        Get
            ' aeSUsrD and aeSUsrDUdf are separate references; setting one neither creates nor
            ' clears the other.
            Return Me.aeSUsrDField
        End Get
        Set
            Me.aeSUsrDField = value
            Me.RaisePropertyChanged("aeSUsrD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSUsrDUdf() As AeSUsrDUdfType
        Get
            Return Me.aeSUsrDUdfField
        End Get
        Set
            Me.aeSUsrDUdfField = value
            Me.RaisePropertyChanged("aeSUsrDUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUtlOrgDist() As AeUtlOrgDistType
        Get
            Return Me.aeUtlOrgDistField
        End Get
        Set
            Me.aeUtlOrgDistField = value
            Me.RaisePropertyChanged("aeUtlOrgDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmOrgDist() As AeUmOrgDistType
        Get
            ' aeUmOrgDist and aeUmOrgDistRate are likewise independent; neither setter touches the
            ' other field.
            Return Me.aeUmOrgDistField
        End Get
        Set
            Me.aeUmOrgDistField = value
            Me.RaisePropertyChanged("aeUmOrgDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmOrgDistRate() As AeUmOrgDistRateType
        Get
            Return Me.aeUmOrgDistRateField
        End Get
        Set
            Me.aeUmOrgDistRateField = value
            ' Example: assigning aeUmOrgDistRate and then aeSOciE raises two events,
            ' "aeUmOrgDistRate" then "aeSOciE", in that order.
            Me.RaisePropertyChanged("aeUmOrgDistRate")
        End Set
    End Property
    
    ''' <summary>
    ''' One event stream covers all nine properties; listeners tell them apart by PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Does nothing when no handler is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' AnonymousType true maps this class to a type declared inline in its parent element in the
''' schema, so it has no XML type name of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class PropertyProfileDocumentTypeComponents
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the 29 fields below holds one optional record object. Example: if only aeSBldC and
    ''' aeSFlrD are set, writing this component produces two child elements, and the 27 Nothing
    ''' references produce none.
    ''' </summary>
    Private aeSBldCField As AeSBldCType
    
    Private aeBLocDField As AeBLocDType
    
    ''' <summary>
    ''' Holds an AeBLocContactsType as defined at the top of this file. Replacing it raises
    ''' "aeBLocContacts" here, while edits to that object's own attributes or details raise only its
    ''' own PropertyChanged, which this class does not subscribe to.
    ''' </summary>
    Private aeBLocContactsField As AeBLocContactsType
    
    Private aeBLocDUdfField As AeBLocDUdfType
    
    Private aeBLocDZoneCodeField As AeBLocDZoneCodeType
    
    Private aeGisLocationField As AeGisLocationType
    
    Private aeSLocGrantField As AeSLocGrantType
    
    Private aeSLocGrantOccField As AeSLocGrantOccType
    
    Private aeSLocGrantUdfField As AeSLocGrantUdfType
    
    ''' <summary>
    ''' The AeSLocProgramType defined above; the same rule applies, so a change inside it does not
    ''' raise "aeSLocProgram" here.
    ''' </summary>
    Private aeSLocProgramField As AeSLocProgramType
    
    Private aeSLocProgramUdfField As AeSLocProgramUdfType
    
    ''' <summary>
    ''' The AeSPcoDType defined above; only replacing the whole object raises "aeSPcoD" here.
    ''' </summary>
    Private aeSPcoDField As AeSPcoDType
    
    Private aeSPcoDUdfField As AeSPcoDUdfType
    
    Private aeSPcoUsgDField As AeSPcoUsgDType
    
    Private aeGisBldgField As AeGisBldgType
    
    Private aeSBldAccountsField As AeSBldAccountsType
    
    Private aeSBldContactsField As AeSBldContactsType
    
    Private aeSBldCUdfField As AeSBldCUdfType
    
    Private aeSBldCZoneCodeField As AeSBldCZoneCodeType
    
    Private aeSBldEField As AeSBldEType
    
    Private aeSBldHField As AeSBldHType
    
    Private aeSBldPField As AeSBldPType
    
    Private aeSBldShpSupField As AeSBldShpSupType
    
    Private aeSFlrDField As AeSFlrDType
    
    Private aeUtlBldDistField As AeUtlBldDistType
    
    Private aeUmBldDistField As AeUmBldDistType
    
    Private aeUmBldDistRateField As AeUmBldDistRateType
    
    ''' <summary>
    ''' The AeUmLocDistType defined above; only reassigning it raises "aeUmLocDist" here.
    ''' </summary>
    Private aeUmLocDistField As AeUmLocDistType
    
    Private aeUmLocDistRateField As AeUmLocDistRateType
    
    '''<remarks/>
    Public Property aeSBldC() As AeSBldCType
        Get
            ' Names come straight from the properties, with no Order, so the written element order
            ' follows the serializer's default member order rather than any sequence fixed here.
            Return Me.aeSBldCField
        End Get
        Set
            Me.aeSBldCField = value
            ' Assign-then-notify: a handler reading aeSBldC inside the event already sees the new
            ' value.
            Me.RaisePropertyChanged("aeSBldC")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBLocD() As AeBLocDType
        Get
            Return Me.aeBLocDField
        End Get
        Set
            Me.aeBLocDField = value
            Me.RaisePropertyChanged("aeBLocD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBLocContacts() As AeBLocContactsType
        Get
            ' Returns the stored container, or Nothing if no contacts part was set or read.
            Return Me.aeBLocContactsField
        End Get
        Set
            Me.aeBLocContactsField = value
            Me.RaisePropertyChanged("aeBLocContacts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBLocDUdf() As AeBLocDUdfType
        Get
            Return Me.aeBLocDUdfField
        End Get
        Set
            Me.aeBLocDUdfField = value
            Me.RaisePropertyChanged("aeBLocDUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeBLocDZoneCode() As AeBLocDZoneCodeType
        Get
            Return Me.aeBLocDZoneCodeField
        End Get
        Set
            Me.aeBLocDZoneCodeField = value
            Me.RaisePropertyChanged("aeBLocDZoneCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeGisLocation() As AeGisLocationType
        Get
            Return Me.aeGisLocationField
        End Get
        Set
            Me.aeGisLocationField = value
            Me.RaisePropertyChanged("aeGisLocation")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocGrant() As AeSLocGrantType
        Get
            Return Me.aeSLocGrantField
        End Get
        Set
            Me.aeSLocGrantField = value
            Me.RaisePropertyChanged("aeSLocGrant")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocGrantOcc() As AeSLocGrantOccType
        Get
            Return Me.aeSLocGrantOccField
        End Get
        Set
            Me.aeSLocGrantOccField = value
            Me.RaisePropertyChanged("aeSLocGrantOcc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocGrantUdf() As AeSLocGrantUdfType
        Get
            Return Me.aeSLocGrantUdfField
        End Get
        Set
            Me.aeSLocGrantUdfField = value
            Me.RaisePropertyChanged("aeSLocGrantUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocProgram() As AeSLocProgramType
        Get
            Return Me.aeSLocProgramField
        End Get
        Set
            Me.aeSLocProgramField = value
            ' Assigning the same object twice raises "aeSLocProgram" twice, because nothing
            ' compares old and new values.
            Me.RaisePropertyChanged("aeSLocProgram")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSLocProgramUdf() As AeSLocProgramUdfType
        Get
            Return Me.aeSLocProgramUdfField
        End Get
        Set
            Me.aeSLocProgramUdfField = value
            Me.RaisePropertyChanged("aeSLocProgramUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSPcoD() As AeSPcoDType
        Get
            Return Me.aeSPcoDField
        End Get
        Set
            Me.aeSPcoDField = value
            Me.RaisePropertyChanged("aeSPcoD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSPcoDUdf() As AeSPcoDUdfType
        Get
            Return Me.aeSPcoDUdfField
        End Get
        Set
            Me.aeSPcoDUdfField = value
            Me.RaisePropertyChanged("aeSPcoDUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSPcoUsgD() As AeSPcoUsgDType
        Get
            Return Me.aeSPcoUsgDField
        End Get
        Set
            Me.aeSPcoUsgDField = value
            Me.RaisePropertyChanged("aeSPcoUsgD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeGisBldg() As AeGisBldgType
        Get
            Return Me.aeGisBldgField
        End Get
        Set
            Me.aeGisBldgField = value
            Me.RaisePropertyChanged("aeGisBldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldAccounts() As AeSBldAccountsType
        Get
            Return Me.aeSBldAccountsField
        End Get
        Set
            Me.aeSBldAccountsField = value
            Me.RaisePropertyChanged("aeSBldAccounts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldContacts() As AeSBldContactsType
        Get
            Return Me.aeSBldContactsField
        End Get
        Set
            Me.aeSBldContactsField = value
            Me.RaisePropertyChanged("aeSBldContacts")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldCUdf() As AeSBldCUdfType
        Get
            Return Me.aeSBldCUdfField
        End Get
        Set
            Me.aeSBldCUdfField = value
            Me.RaisePropertyChanged("aeSBldCUdf")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldCZoneCode() As AeSBldCZoneCodeType
        Get
            Return Me.aeSBldCZoneCodeField
        End Get
        Set
            Me.aeSBldCZoneCodeField = value
            Me.RaisePropertyChanged("aeSBldCZoneCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldE() As AeSBldEType
        Get
            Return Me.aeSBldEField
        End Get
        Set
            Me.aeSBldEField = value
            Me.RaisePropertyChanged("aeSBldE")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldH() As AeSBldHType
        Get
            Return Me.aeSBldHField
        End Get
        Set
            Me.aeSBldHField = value
            Me.RaisePropertyChanged("aeSBldH")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldP() As AeSBldPType
        Get
            Return Me.aeSBldPField
        End Get
        Set
            Me.aeSBldPField = value
            Me.RaisePropertyChanged("aeSBldP")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSBldShpSup() As AeSBldShpSupType
        Get
            Return Me.aeSBldShpSupField
        End Get
        Set
            Me.aeSBldShpSupField = value
            Me.RaisePropertyChanged("aeSBldShpSup")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeSFlrD() As AeSFlrDType
        Get
            Return Me.aeSFlrDField
        End Get
        Set
            Me.aeSFlrDField = value
            ' Clearing the property by assigning Nothing also raises "aeSFlrD", and the element
            ' then disappears from later output.
            Me.RaisePropertyChanged("aeSFlrD")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUtlBldDist() As AeUtlBldDistType
        Get
            Return Me.aeUtlBldDistField
        End Get
        Set
            Me.aeUtlBldDistField = value
            Me.RaisePropertyChanged("aeUtlBldDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmBldDist() As AeUmBldDistType
        Get
            Return Me.aeUmBldDistField
        End Get
        Set
            Me.aeUmBldDistField = value
            Me.RaisePropertyChanged("aeUmBldDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmBldDistRate() As AeUmBldDistRateType
        Get
            Return Me.aeUmBldDistRateField
        End Get
        Set
            Me.aeUmBldDistRateField = value
            Me.RaisePropertyChanged("aeUmBldDistRate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmLocDist() As AeUmLocDistType
        Get
            Return Me.aeUmLocDistField
        End Get
        Set
            Me.aeUmLocDistField = value
            ' Setting aeUmLocDist does not touch aeUmLocDistRate; keeping the two consistent is up
            ' to the caller.
            Me.RaisePropertyChanged("aeUmLocDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property aeUmLocDistRate() As AeUmLocDistRateType
        Get
            Return Me.aeUmLocDistRateField
        End Get
        Set
            Me.aeUmLocDistRateField = value
            Me.RaisePropertyChanged("aeUmLocDistRate")
        End Set
    End Property
    
    ''' <summary>
    ''' A single event covers all 29 properties; listeners distinguish them by PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously in subscription order, and nothing runs when no handler is
        ' attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
