''' <summary>
''' Every value is an AttributeType, so each field carries whatever structure AttributeType
''' defines. No property here has an XmlElement attribute, so each one is written as a child
''' element named exactly after the property. The elements appear in the order reflection
''' reports the properties, which is normally declaration order. Renaming or reordering members
''' therefore changes the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPrbETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Fields left unset stay Nothing and are omitted from the XML, so only assigned attributes
    ''' are sent.
    ''' </summary>
    Private problemCodeField As AttributeType
    
    ''' <summary>
    ''' Each private field below is reached only through its matching public property. XmlSerializer
    ''' writes public members, so these private names never appear in the XML and can be renamed
    ''' without changing what the service receives.
    ''' </summary>
    Private descriptionField As AttributeType
    
    Private hazardousField As AttributeType
    
    Private shopField As AttributeType
    
    Private craftCodeField As AttributeType
    
    Private priCodeField As AttributeType
    
    Private shopPersonField As AttributeType
    
    ''' <summary>
    ''' totHrs through totCon are typed as AttributeType like every other member. This class does no
    ''' numeric parsing, summing or range checking on them. Whatever each AttributeType holds is
    ''' passed through exactly as assigned.
    ''' </summary>
    Private totHrsField As AttributeType
    
    Private totLabField As AttributeType
    
    Private totMatField As AttributeType
    
    Private totEqpField As AttributeType
    
    Private totExtField As AttributeType
    
    Private totConField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private categoryField As AttributeType
    
    ''' <summary>
    ''' editDate is also an AttributeType rather than a Date. No date conversion or format check
    ''' happens in this class, so the text or value inside it reaches the XML unchanged.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private activeField As AttributeType
    
    Private overrunField As AttributeType
    
    Private woPriCodeField As AttributeType
    
    ''' <summary>
    ''' The setter stores the value as given, with no validation or comparison. Assigning Nothing
    ''' clears the field, so the problemCode element is left out the next time the object is
    ''' serialized.
    ''' </summary>
    Public Property problemCode() As AttributeType
        Get
            Return Me.problemCodeField
        End Get
        Set
            ' The field is assigned before the event is raised. A handler that reads problemCode
            ' inside its callback therefore already sees the new value, not the old one.
            Me.problemCodeField = value
            ' The string must match the property name exactly, because listeners compare it to
            ' decide what to refresh. A misspelt name raises the event, but no listener reacts to
            ' it, and no error is reported.
            Me.RaisePropertyChanged("problemCode")
        End Set
    End Property
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            ' The notification carries only the property name and no old or new value. A listener
            ' that needs the new description must read the property again after the event.
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    Public Property hazardous() As AttributeType
        Get
            Return Me.hazardousField
        End Get
        Set
            Me.hazardousField = value
            ' No equality test guards the event here. Assigning the same hazardous value twice
            ' raises PropertyChanged twice, and every handler runs both times.
            Me.RaisePropertyChanged("hazardous")
        End Set
    End Property
    
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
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
    
    Public Property priCode() As AttributeType
        Get
            Return Me.priCodeField
        End Get
        Set
            Me.priCodeField = value
            Me.RaisePropertyChanged("priCode")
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
    
    ''' <summary>
    ''' Like the other tot members, totHrs follows the same store-then-notify pattern. Changing it
    ''' does not recompute or notify any of the other totals, because nothing in this class links
    ''' them.
    ''' </summary>
    Public Property totHrs() As AttributeType
        Get
            Return Me.totHrsField
        End Get
        Set
            Me.totHrsField = value
            Me.RaisePropertyChanged("totHrs")
        End Set
    End Property
    
    Public Property totLab() As AttributeType
        Get
            Return Me.totLabField
        End Get
        Set
            Me.totLabField = value
            Me.RaisePropertyChanged("totLab")
        End Set
    End Property
    
    Public Property totMat() As AttributeType
        Get
            Return Me.totMatField
        End Get
        Set
            Me.totMatField = value
            Me.RaisePropertyChanged("totMat")
        End Set
    End Property
    
    Public Property totEqp() As AttributeType
        Get
            Return Me.totEqpField
        End Get
        Set
            Me.totEqpField = value
            Me.RaisePropertyChanged("totEqp")
        End Set
    End Property
    
    Public Property totExt() As AttributeType
        Get
            Return Me.totExtField
        End Get
        Set
            Me.totExtField = value
            Me.RaisePropertyChanged("totExt")
        End Set
    End Property
    
    Public Property totCon() As AttributeType
        Get
            Return Me.totConField
        End Get
        Set
            Me.totConField = value
            Me.RaisePropertyChanged("totCon")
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
    
    ''' <summary>
    ''' Assigning editDate here only changes the in-memory record and raises the event. Nothing in
    ''' this class stamps or updates it automatically when other properties change.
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property overrun() As AttributeType
        Get
            Return Me.overrunField
        End Get
        Set
            Me.overrunField = value
            Me.RaisePropertyChanged("overrun")
        End Set
    End Property
    
    Public Property woPriCode() As AttributeType
        Get
            Return Me.woPriCodeField
        End Get
        Set
            Me.woPriCodeField = value
            Me.RaisePropertyChanged("woPriCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements maps the interface's PropertyChanged onto this event. Visual Basic also creates a
    ''' hidden delegate field named PropertyChangedEvent, which RaisePropertyChanged below reads
    ''' directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so only code in this class or a derived class can raise the event. Each setter
    ''' passes its own property name after storing the new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied into a local before the test. If another thread removes the last
        ' handler between the check and the call, the call still uses the non-empty snapshot
        ' instead of invoking Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, and the method returns without creating any
        ' event arguments.
        If (Not (propertyChanged) Is Nothing) Then
            ' Invoking the combined delegate calls the subscribed handlers in the order they were
            ' added. An exception from one handler stops the rest and propagates out through the
            ' property setter that triggered it.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Has no members, so it always serializes as an empty details element. Any child content the
''' service returns is dropped on deserialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPrbETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared to satisfy INotifyPropertyChanged. With no properties, nothing in this class
    ''' raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' This uses the same snapshot-then-test pattern as the attributes class, so removing a
        ' handler on another thread cannot cause a call on Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Request message for the findAePPrbEByDocument operation. IsWrapped false makes the single body
''' member the direct child of the SOAP body, with no operation element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePPrbEByDocumentRequest
    
    ''' <summary>
    ''' The body element name comes from the member name. Renaming this field changes the element
    ''' the service receives, and Order 0 makes it the first and only body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPrbEByDocument As findAePPrbEByDocument
    
    ''' <summary>
    ''' Leaves the payload Nothing, so it must be assigned before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This overload sets the body in one step and does no validation. Whatever is passed,
    ''' including Nothing, is exactly what gets serialized.
    ''' </summary>
    Public Sub New(ByVal findAePPrbEByDocument As findAePPrbEByDocument)
        MyBase.New
        Me.findAePPrbEByDocument = findAePPrbEByDocument
    End Sub
End Class

''' <summary>
''' Reply for the lookup. It is unwrapped like the request, so the record list is read directly
''' from the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAePPrbEByDocumentResponse
    
    ''' <summary>
    ''' Each returned record arrives as its own aePPrbE element inside the list.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePPrbE", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePPrbEList() As AePPrbEType
    
    ''' <summary>
    ''' Leaves aePPrbEList as Nothing. It is filled only when the object is read from a reply or
    ''' built with the other constructor, so check for Nothing before iterating.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's array reference rather than a copy. Later changes to that array's
    ''' elements are therefore visible through aePPrbEList, and the reverse is also true.
    ''' </summary>
    Public Sub New(ByVal aePPrbEList() As AePPrbEType)
        MyBase.New
        Me.aePPrbEList = aePPrbEList
    End Sub
End Class

''' <summary>
''' Every member is an AttributeType element. Null members are left out of the output, so a
''' partial record sends only the fields that are set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These members carry no Order attribute. Element order therefore follows the order in
    ''' which the serializer reflects the members, so keep the declaration order in step with
    ''' the schema.
    ''' </summary>
    Private statusCodeField As AttributeType
    
    ''' <summary>
    ''' Like the rest of this block, the field has no initializer. A new instance sends an
    ''' attributes element with no children until at least one property is assigned.
    ''' </summary>
    Private descriptionField As AttributeType
    
    Private actCodeField As AttributeType
    
    Private minCodeField As AttributeType
    
    Private maxCodeField As AttributeType
    
    Private categoryField As AttributeType
    
    ''' <summary>
    ''' noDays is an AttributeType, so this class does no day-count arithmetic and applies no limits
    ''' to it. Any value placed inside it goes out unchanged.
    ''' </summary>
    Private noDaysField As AttributeType
    
    Private completeYnField As AttributeType
    
    Private apReadyYnField As AttributeType
    
    Private escalateTextField As AttributeType
    
    Private parentMessageField As AttributeType
    
    Private pageField As AttributeType
    
    Private faxField As AttributeType
    
    Private emailField As AttributeType
    
    Private lockPhsEstYnField As AttributeType
    
    Private editBudgetYnField As AttributeType
    
    ''' <summary>
    ''' editDate is stored as an AttributeType here too. As in the other attributes classes, no date
    ''' parsing or automatic stamping happens on assignment.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private orderTypeField As AttributeType
    
    ''' <summary>
    ''' seq is likewise an AttributeType. This class does not keep sequence values unique or ordered
    ''' across records; it just carries what it is given.
    ''' </summary>
    Private seqField As AttributeType
    
    Private activeField As AttributeType
    
    Private workQueueField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private jumpstartDownloadField As AttributeType
    
    Private assetOfflineYnField As AttributeType
    
    Private editFundSourceYnField As AttributeType
    
    ''' <summary>
    ''' Each property here follows the store-then-notify pattern used in AePPrbETypeAttributes. The
    ''' getter returns the stored value, or Nothing if it was never set.
    ''' </summary>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            ' Notification comes after the assignment, so a listener already sees the updated
            ' statusCode.
            Me.RaisePropertyChanged("statusCode")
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
    
    Public Property actCode() As AttributeType
        Get
            Return Me.actCodeField
        End Get
        Set
            Me.actCodeField = value
            Me.RaisePropertyChanged("actCode")
        End Set
    End Property
    
    Public Property minCode() As AttributeType
        Get
            Return Me.minCodeField
        End Get
        Set
            Me.minCodeField = value
            Me.RaisePropertyChanged("minCode")
        End Set
    End Property
    
    Public Property maxCode() As AttributeType
        Get
            Return Me.maxCodeField
        End Get
        Set
            Me.maxCodeField = value
            Me.RaisePropertyChanged("maxCode")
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
    
    ''' <summary>
    ''' The setter accepts any AttributeType, including one with empty content. Only Nothing makes
    ''' the noDays element disappear from the XML.
    ''' </summary>
    Public Property noDays() As AttributeType
        Get
            Return Me.noDaysField
        End Get
        Set
            Me.noDaysField = value
            Me.RaisePropertyChanged("noDays")
        End Set
    End Property
    
    Public Property completeYn() As AttributeType
        Get
            Return Me.completeYnField
        End Get
        Set
            Me.completeYnField = value
            Me.RaisePropertyChanged("completeYn")
        End Set
    End Property
    
    Public Property apReadyYn() As AttributeType
        Get
            Return Me.apReadyYnField
        End Get
        Set
            Me.apReadyYnField = value
            Me.RaisePropertyChanged("apReadyYn")
        End Set
    End Property
    
    Public Property escalateText() As AttributeType
        Get
            Return Me.escalateTextField
        End Get
        Set
            Me.escalateTextField = value
            Me.RaisePropertyChanged("escalateText")
        End Set
    End Property
    
    Public Property parentMessage() As AttributeType
        Get
            Return Me.parentMessageField
        End Get
        Set
            Me.parentMessageField = value
            Me.RaisePropertyChanged("parentMessage")
        End Set
    End Property
    
    Public Property page() As AttributeType
        Get
            Return Me.pageField
        End Get
        Set
            Me.pageField = value
            Me.RaisePropertyChanged("page")
        End Set
    End Property
    
    Public Property fax() As AttributeType
        Get
            Return Me.faxField
        End Get
        Set
            Me.faxField = value
            Me.RaisePropertyChanged("fax")
        End Set
    End Property
    
    Public Property email() As AttributeType
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
            Me.RaisePropertyChanged("email")
        End Set
    End Property
    
    Public Property lockPhsEstYn() As AttributeType
        Get
            Return Me.lockPhsEstYnField
        End Get
        Set
            Me.lockPhsEstYnField = value
            Me.RaisePropertyChanged("lockPhsEstYn")
        End Set
    End Property
    
    Public Property editBudgetYn() As AttributeType
        Get
            Return Me.editBudgetYnField
        End Get
        Set
            Me.editBudgetYnField = value
            Me.RaisePropertyChanged("editBudgetYn")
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
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    ''' <summary>
    ''' A seq value assigned here is written as its own element. It does not change where this
    ''' record appears in any enclosing list; that order comes from the array position.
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property workQueue() As AttributeType
        Get
            Return Me.workQueueField
        End Get
        Set
            Me.workQueueField = value
            Me.RaisePropertyChanged("workQueue")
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
    
    Public Property jumpstartDownload() As AttributeType
        Get
            Return Me.jumpstartDownloadField
        End Get
        Set
            Me.jumpstartDownloadField = value
            Me.RaisePropertyChanged("jumpstartDownload")
        End Set
    End Property
    
    Public Property assetOfflineYn() As AttributeType
        Get
            Return Me.assetOfflineYnField
        End Get
        Set
            Me.assetOfflineYnField = value
            Me.RaisePropertyChanged("assetOfflineYn")
        End Set
    End Property
    
    Public Property editFundSourceYn() As AttributeType
        Get
            Return Me.editFundSourceYnField
        End Get
        Set
            Me.editFundSourceYnField = value
            Me.RaisePropertyChanged("editFundSourceYn")
        End Set
    End Property
    
    ''' <summary>
    ''' The event is declared the same way as in the other classes. Because of Implements, a caller
    ''' holding this object as INotifyPropertyChanged subscribes to this same event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does its own check for no subscribers. This shorter form therefore behaves like
    ''' the explicit snapshot-and-test in AePPrbETypeAttributes: no handlers means nothing is called
    ''' and no error occurs.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Each list is written as a wrapper element holding aePPstD or aePPstEmail items. Null items
''' are skipped on write, and a Nothing list sends no wrapper at all.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both arrays start as Nothing, and Nothing and an empty array serialize differently. An empty
    ''' array is written as an empty wrapper element, while Nothing writes no element at all.
    ''' </summary>
    Private aePPstDListField() As AePPstDType
    
    Private aePPstEmailListField() As AePPstEmailType
    
    ''' <summary>
    ''' The items are named aePPstD. No XmlArray attribute renames the wrapper, so the wrapper
    ''' element takes the property name aePPstDList.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePPstD", IsNullable:=false)>  _
    Public Property aePPstDList() As AePPstDType()
        Get
            Return Me.aePPstDListField
        End Get
        Set
            Me.aePPstDListField = value
            ' Replacing the whole array raises the event. Changing an element inside the existing
            ' array does not go through this setter, so no notification is raised.
            Me.RaisePropertyChanged("aePPstDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule as aePPstDList. Each AePPstEmailType is written as an aePPstEmail item inside an
    ''' aePPstEmailList wrapper, which follows the aePPstDList wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePPstEmail", IsNullable:=false)>  _
    Public Property aePPstEmailList() As AePPstEmailType()
        Get
            Return Me.aePPstEmailListField
        End Get
        Set
            Me.aePPstEmailListField = value
            Me.RaisePropertyChanged("aePPstEmailList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The event is raised the same way as in the other classes in this document. The two list
    ''' setters are the only callers.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request body for the fund lookup. AnonymousType means the schema declares this type inline
''' in its element, so it has no global type name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSFndCByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the search criteria record. If left Nothing, its element is omitted and the request
    ''' carries only the sort list and, if flagged, the facade attribute.
    ''' </summary>
    Private aeSFndCField As AeSFndCType
    
    ''' <summary>
    ''' Each entry becomes one sortOrder element in array order. A two-entry array, for example,
    ''' yields a list wrapper with two sortOrder children in the same order.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False, as every Boolean field does. It is linked to facade only by its name:
    ''' XmlSerializer pairs a member named facade with one named facadeSpecified.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Runs whenever an instance is created, including when XmlSerializer builds one while reading.
    ''' If the reply has no facade attribute, facade still reads FINANCE and facadeSpecified stays
    ''' False.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' This FINANCE default lives only in memory. Without facadeSpecified set to True no
        ' facade attribute is sent, and the service sees none.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
    ''' <summary>
    ''' The Order values fix the element sequence as aeSFndC, then list. Once one element member
    ''' carries Order, the serializer requires it on every element member. facade is an
    ''' attribute, so it takes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFndC() As AeSFndCType
        Get
            ' Returns the stored criteria object, or Nothing if none was assigned.
            Return Me.aeSFndCField
        End Get
        Set
            Me.aeSFndCField = value
            Me.RaisePropertyChanged("aeSFndC")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a list element that wraps one sortOrder element per entry. Null entries
    ''' are skipped because IsNullable is False.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            ' Returns the array that was assigned, or Nothing. A reply with an empty list wrapper
            ' is read as an empty array.
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' A new object reads FINANCE here even though that value would not be sent. Check
            ' facadeSpecified to know whether the attribute will actually appear in the XML.
            Return Me.facadeField
        End Get
        Set
            ' Setting facade does not touch facadeSpecified, so both must be assigned for a new
            ' value to reach the service. Setting only facade changes the in-memory value and
            ' raises one event.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes the facade attribute only while this flag is True, so the
    ''' constructor default goes out only after a caller sets it. On read it becomes True only
    ''' when the attribute was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting this back to False suppresses the attribute on the next write, but keeps the
            ' stored facade value, so the getter still returns it.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised on every set, including the same value again and every assignment
        ' XmlSerializer makes while reading. Handlers run synchronously on the thread that set
        ' the property.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Detail row under a status record. Like the parent, it is an attributes element followed by a
''' details element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the Attributes and Details classes, this type is not anonymous. It maps to a named
    ''' schema type, which lets it serve as the item type of the aePPstDList array.
    ''' </summary>
    Private attributesField As AePPstDTypeAttributes
    
    Private detailsField As AePPstDTypeDetails
    
    ''' <summary>
    ''' Order 0 places the attributes element before details when the record is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPstDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Details defaults to Nothing, and a Nothing details is left out of the output rather than
    ''' sent as an empty element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPstDTypeDetails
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
    ''' Raised only by the two setters above. Changes made inside the attributes or details objects
    ''' raise their own events, not this one.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' E-mail row under a status record's details. It has the same attributes-then-details layout
''' as the other record types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstEmailType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As with AePPstDType, this type is named rather than anonymous, so it can be the item type of
    ''' aePPstEmailList.
    ''' </summary>
    Private attributesField As AePPstEmailTypeAttributes
    
    Private detailsField As AePPstEmailTypeDetails
    
    ''' <summary>
    ''' Order 0 writes attributes first; the matching Order 1 on details keeps it second.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPstEmailTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Assigning a new details object replaces the reference and raises the event. Listeners
    ''' registered on the old details object are not moved to the new one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPstEmailTypeDetails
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
    ''' This event reports only replacement of attributes or details, not edits made inside them.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same rule as the status attributes: each AttributeType member is an element, and members
''' left as Nothing are not written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of the six fields here backs one property. Any field left Nothing produces no element,
    ''' so a row with only orderType set writes a single child element.
    ''' </summary>
    Private orderTypeField As AttributeType
    
    ''' <summary>
    ''' roleId is an AttributeType like the others. This class does not check it against any list of
    ''' roles.
    ''' </summary>
    Private roleIdField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Setter and getter follow the same store-then-notify pattern as the other attributes classes,
    ''' with no validation.
    ''' </summary>
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            ' Setting statusCode on a row does not change the statusCode of the parent record,
            ' because the two objects are not linked by any code here.
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event is raised after each assignment, as in the other attributes classes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no members, so it serializes as an empty element and never raises PropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPstDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' With no properties, no code in this class raises this event. Subscribing is allowed but has
    ''' no effect.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped false puts the findAePPstCByDocument element directly in the SOAP body with no
''' operation wrapper, so the element name and namespace must match the service schema exactly.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPstCByDocumentRequest
    
    ''' <summary>
    ''' This namespace must stay identical to the service's target namespace, or the body
    ''' element is not recognised.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePPstCByDocument As findAePPstCByDocument
    
    ''' <summary>
    ''' Leaves the body member as Nothing. Assign findAePPstCByDocument before the request is sent.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the body member in one step, with no validation of the argument.
    ''' </summary>
    Public Sub New(ByVal findAePPstCByDocument As findAePPstCByDocument)
        MyBase.New
        Me.findAePPstCByDocument = findAePPstCByDocument
    End Sub
End Class

''' <summary>
''' Response message for the findAePPstCByDocument operation. Like the request, it is unwrapped, so
''' the list element is read directly from the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePPstCByDocumentResponse
    
    ''' <summary>
    ''' Each list entry is an aePPstC element. IsNullable false means a Nothing entry is omitted
    ''' rather than written as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aePPstC", IsNullable:=false)>  _
    Public aePPstCList() As AePPstCType
    
    ''' <summary>
    ''' Leaves aePPstCList as Nothing until a reply or the other constructor fills it. Check for
    ''' Nothing before looping over it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's array reference, so later edits to that array's elements show through
    ''' aePPstCList.
    ''' </summary>
    Public Sub New(ByVal aePPstCList() As AePPstCType)
        MyBase.New
        Me.aePPstCList = aePPstCList
    End Sub
End Class

''' <summary>
''' Edits in this file are lost when the service reference is regenerated, so put changes in
''' partial classes or wrapper code. The attributes carry no XmlElement Order, so XmlSerializer
''' writes the elements in the declaration order below, and any reordering changes the wire
''' format. The type is anonymous, so it is only written as the content of its enclosing
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true),  _
 System.SerializableAttribute()>  _
Public Class AePPstEmailTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every member is an AttributeType. What a member means comes only from its element name,
    ''' so renaming a property renames the element the service sees.
    ''' </summary>
    Private orderTypeField As AttributeType
    
    ''' <summary>
    ''' Like the field above, this one has no initializer. A new instance writes no child elements
    ''' until properties are assigned.
    ''' </summary>
    Private categoryField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private seqField As AttributeType
    
    Private activeField As AttributeType
    
    ''' <summary>
    ''' The email members from requestorEmail to locationContact are AttributeType values. This
    ''' class does not check address format or remove duplicates among them.
    ''' </summary>
    Private requestorEmailField As AttributeType
    
    Private contactEmailField As AttributeType
    
    Private woShopPersonEmailField As AttributeType
    
    Private primaryEmailField As AttributeType
    
    Private allShopEmailField As AttributeType
    
    Private contractContactEmailField As AttributeType
    
    Private userDefinedEmailField As AttributeType
    
    ''' <summary>
    ''' docId is passed through as an AttributeType. No lookup or existence check is made against
    ''' any document.
    ''' </summary>
    Private docIdField As AttributeType
    
    Private subjectField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private editDateField As AttributeType
    
    Private surveyFlagField As AttributeType
    
    Private includeLinkField As AttributeType
    
    Private occupantsEmailField As AttributeType
    
    Private locationContactField As AttributeType
    
    ''' <summary>
    ''' All twenty properties below share one pattern: store the value, then raise PropertyChanged
    ''' with the property's own name.
    ''' </summary>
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
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    Public Property requestorEmail() As AttributeType
        Get
            Return Me.requestorEmailField
        End Get
        Set
            ' Assigning Nothing removes the requestorEmail element from the next request, while an
            ' AttributeType with empty content still writes the element.
            Me.requestorEmailField = value
            Me.RaisePropertyChanged("requestorEmail")
        End Set
    End Property
    
    Public Property contactEmail() As AttributeType
        Get
            Return Me.contactEmailField
        End Get
        Set
            Me.contactEmailField = value
            Me.RaisePropertyChanged("contactEmail")
        End Set
    End Property
    
    Public Property woShopPersonEmail() As AttributeType
        Get
            Return Me.woShopPersonEmailField
        End Get
        Set
            Me.woShopPersonEmailField = value
            Me.RaisePropertyChanged("woShopPersonEmail")
        End Set
    End Property
    
    Public Property primaryEmail() As AttributeType
        Get
            Return Me.primaryEmailField
        End Get
        Set
            Me.primaryEmailField = value
            Me.RaisePropertyChanged("primaryEmail")
        End Set
    End Property
    
    Public Property allShopEmail() As AttributeType
        Get
            Return Me.allShopEmailField
        End Get
        Set
            Me.allShopEmailField = value
            Me.RaisePropertyChanged("allShopEmail")
        End Set
    End Property
    
    Public Property contractContactEmail() As AttributeType
        Get
            Return Me.contractContactEmailField
        End Get
        Set
            Me.contractContactEmailField = value
            Me.RaisePropertyChanged("contractContactEmail")
        End Set
    End Property
    
    Public Property userDefinedEmail() As AttributeType
        Get
            Return Me.userDefinedEmailField
        End Get
        Set
            Me.userDefinedEmailField = value
            Me.RaisePropertyChanged("userDefinedEmail")
        End Set
    End Property
    
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    Public Property subject() As AttributeType
        Get
            Return Me.subjectField
        End Get
        Set
            Me.subjectField = value
            Me.RaisePropertyChanged("subject")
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
    
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    Public Property surveyFlag() As AttributeType
        Get
            Return Me.surveyFlagField
        End Get
        Set
            Me.surveyFlagField = value
            Me.RaisePropertyChanged("surveyFlag")
        End Set
    End Property
    
    Public Property includeLink() As AttributeType
        Get
            Return Me.includeLinkField
        End Get
        Set
            Me.includeLinkField = value
            Me.RaisePropertyChanged("includeLink")
        End Set
    End Property
    
    Public Property occupantsEmail() As AttributeType
        Get
            Return Me.occupantsEmailField
        End Get
        Set
            Me.occupantsEmailField = value
            Me.RaisePropertyChanged("occupantsEmail")
        End Set
    End Property
    
    Public Property locationContact() As AttributeType
        Get
            Return Me.locationContactField
        End Get
        Set
            Me.locationContactField = value
            Me.RaisePropertyChanged("locationContact")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers run synchronously inside each setter. Every assignment raises the event, even
    ''' when the new value equals the old one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Each setter calls this exactly once, after storing its new value. The event arguments carry
    ''' only the property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This type has no members, so it serializes as an empty element, and any content the service
''' sends inside it is dropped on read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true),  _
 System.SerializableAttribute()>  _
Public Class AePPstEmailTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared only to satisfy INotifyPropertyChanged. No property in this class raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
