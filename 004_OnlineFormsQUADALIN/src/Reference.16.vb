' Holds XML-serializable records for a web service. Each of the four wrapper classes (AePProSType,
' AePPhsUcType, AePPhsTradesDType, AePPhsKitsDType) pairs an attributes object with a details
' object and writes them in that order. Each attributes class keeps one AttributeType value per
' named field. No details class declares any data member. Every property setter stores its value
' and then calls the class's own RaisePropertyChanged, which fires
' INotifyPropertyChanged.PropertyChanged so that bound views or observers see the change. No class
' shares state with another; each instance owns its own fields.
Option Strict On
Option Explicit On

Imports System
Imports System.Xml.Serialization
Imports System.ComponentModel



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPmsMeasureTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class declares no fields or properties, so XmlSerializer writes an instance as an empty
    ''' element and reads one back with nothing to fill in. The event exists only to satisfy
    ''' INotifyPropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Notification helper for this class. Callers pass the property name as a string literal, so a
    ''' renamed property whose literal is not also changed leaves listeners watching a name that no
    ''' longer exists.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden delegate field that Visual Basic creates behind the
        ' PropertyChanged event. Copying it to a local means a RemoveHandler on another thread
        ' between the test and the call cannot turn the call into a call on Nothing.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the method does nothing, so an
        ' unobserved instance behaves like a plain data holder.
        If (Not (handler) Is Nothing) Then
            ' The sender is Me, so a handler attached to many records can tell which one changed.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePProSType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backs the attributes element. It starts as Nothing, and XmlSerializer leaves out a Nothing
    ''' element when writing, so a new AePProSType serializes with no attributes child until one is
    ''' assigned.
    ''' </summary>
    Private attributesField As AePProSTypeAttributes
    
    ''' <summary>
    ''' Backs the details element, which the wrapper's Order:=1 places after attributes (Order:=0).
    ''' XmlSerializer requires Order on every serialized element member once any member uses it, so
    ''' a property added to this wrapper needs an Order value too.
    ''' </summary>
    Private detailsField As AePProSTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePProSTypeAttributes
        Get
            ' Returns the stored reference itself, not a copy. A caller that changes fields of the
            ' returned object changes this record, and this wrapper raises no notification for it.
            Return Me.attributesField
        End Get
        Set
            ' The field is assigned before the event fires, so a handler that reads attributes
            ' inside the callback already sees the new object.
            Me.attributesField = value
            ' Raised on every set, with no equality check. Assigning the same object again still
            ' notifies listeners.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePProSTypeDetails
        Get
            ' As with attributes, the live reference is returned. Replacing it goes through the
            ' setter; changing its contents does not.
            Return Me.detailsField
        End Get
        Set
            ' Nothing is validated here. Nothing is accepted, and the element is then left out on
            ' the next serialization.
            Me.detailsField = value
            ' The literal must equal the property name exactly, because binding frameworks look up
            ' the property by this string to refresh it.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each class declares its own event and helper instead of inheriting them, so subscribers to
    ''' AePProSType are not notified of changes inside its attributes or details objects. Those
    ''' objects raise their own events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same pattern as in every other class here. Protected, so only this class or a subclass can
    ''' trigger notifications.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy keeps the null test and the call working on the same delegate.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' PropertyChangedEventArgs carries only the name, not the old or new value. A listener
            ' that needs the value reads the property back from the sender.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePProSTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nine fields, each of type AttributeType and each backing a property whose name becomes its
    ''' XML element name, since no XmlElementAttribute renames any of them. No member here sets
    ''' Order, so the wrapper's ordering rule does not apply to this class.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private primaryYnField As AttributeType
    
    Private entClerkField As AttributeType
    
    ''' <summary>
    ''' The spelling entrydate (lower-case d) differs from editDate. XML element names are
    ''' case-sensitive, so renaming this property to match would stop it pairing with the service's
    ''' element.
    ''' </summary>
    Private entrydateField As AttributeType
    
    ''' <summary>
    ''' certifiedYn, like primaryYn, is typed AttributeType rather than Boolean, so this class does
    ''' no yes/no conversion. Any interpretation happens wherever AttributeType values are read.
    ''' </summary>
    Private certifiedYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            ' proposal, sortCode, editDate and editClerk also appear in the other attributes
            ' classes. Each class holds its own separate copy with no common base, so a change to
            ' one declaration does not carry over to the others.
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            ' Fires even while XmlSerializer is filling a fresh instance, but no one can have
            ' subscribed to an object the serializer has only just created, so the call does
            ' nothing then.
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
    Public Property primaryYn() As AttributeType
        Get
            ' Stores and returns the reference unchanged; no default value is supplied, so an
            ' unset primaryYn is Nothing and is left out of the XML.
            Return Me.primaryYnField
        End Get
        Set
            Me.primaryYnField = value
            Me.RaisePropertyChanged("primaryYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entClerk() As AttributeType
        Get
            Return Me.entClerkField
        End Get
        Set
            Me.entClerkField = value
            Me.RaisePropertyChanged("entClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entrydate() As AttributeType
        Get
            Return Me.entrydateField
        End Get
        Set
            Me.entrydateField = value
            Me.RaisePropertyChanged("entrydate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property certifiedYn() As AttributeType
        Get
            Return Me.certifiedYnField
        End Get
        Set
            Me.certifiedYnField = value
            Me.RaisePropertyChanged("certifiedYn")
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
            ' editClerk is the last property in declaration order. Without Order attributes,
            ' XmlSerializer uses the member order it gets by reflection, so moving these
            ' declarations can change the element order it writes.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Handlers run synchronously on the thread that called the setter. A slow handler
            ' delays the assignment's return, and an exception from a handler propagates out of
            ' the setter.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePProSTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like the other details classes here, this one has no members to serialize, so the details
    ''' element written under AePProSType is always empty when present.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsUcType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Mirrors AePProSType: one attributes object, then one details object. The two are independent
    ''' references, so either can be Nothing on its own.
    ''' </summary>
    Private attributesField As AePPhsUcTypeAttributes
    
    Private detailsField As AePPhsUcTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsUcTypeAttributes
        Get
            ' Returns the held AePPhsUcTypeAttributes object. A caller can read many fields from
            ' it without touching this wrapper again.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Only replacing the whole attributes object notifies this wrapper's listeners.
            ' Setting, for example, rate on the held object raises the event on
            ' AePPhsUcTypeAttributes instead.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsUcTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assigning a details object shared with another wrapper makes both wrappers refer to
            ' it, because only the reference is stored.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' A separate event from the one on AePPhsUcTypeAttributes. A view that must react to field
    ''' edits has to subscribe to both objects.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsUcTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Seventeen AttributeType fields, the largest record here. Values such as quantity, rate and
    ''' amount are held as AttributeType, so no arithmetic or rounding happens in this class.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private lineItemField As AttributeType
    
    Private rateField As AttributeType
    
    Private uomField As AttributeType
    
    Private subledgerTypeField As AttributeType
    
    Private quantityField As AttributeType
    
    Private rateCostField As AttributeType
    
    Private ratePercentField As AttributeType
    
    ''' <summary>
    ''' transNo is kept like any other field. Nothing in this class generates or checks it.
    ''' </summary>
    Private transNoField As AttributeType
    
    ''' <summary>
    ''' sortOrder and sortCode are separate values. sortOrder does not control the order in which
    ''' XmlSerializer writes elements; declaration order does.
    ''' </summary>
    Private sortOrderField As AttributeType
    
    ''' <summary>
    ''' amount is stored on its own. Nothing here computes it from quantity and rate or rateCost;
    ''' for example, setting quantity and rate does not change amount, and the caller must set all
    ''' three consistently.
    ''' </summary>
    Private amountField As AttributeType
    
    ''' <summary>
    ''' durationStart, durationEnd and duration are three independent fields. Changing start or end
    ''' leaves duration as it was, and only the property actually set raises an event.
    ''' </summary>
    Private durationStartField As AttributeType
    
    ''' <summary>
    ''' durationEnd has no check against durationStart, so an end earlier than the start is stored
    ''' and serialized as given.
    ''' </summary>
    Private durationEndField As AttributeType
    
    Private durationField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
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
    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            Me.RaisePropertyChanged("lineItem")
        End Set
    End Property
    
    '''<remarks/>
    Public Property rate() As AttributeType
        Get
            ' The same AttributeType reference passed to several setters, for example rate and
            ' rateCost, is held twice. A later change through one property is then seen through
            ' the other.
            Return Me.rateField
        End Get
        Set
            Me.rateField = value
            Me.RaisePropertyChanged("rate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property uom() As AttributeType
        Get
            Return Me.uomField
        End Get
        Set
            Me.uomField = value
            Me.RaisePropertyChanged("uom")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subledgerType() As AttributeType
        Get
            Return Me.subledgerTypeField
        End Get
        Set
            Me.subledgerTypeField = value
            Me.RaisePropertyChanged("subledgerType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property quantity() As AttributeType
        Get
            Return Me.quantityField
        End Get
        Set
            Me.quantityField = value
            Me.RaisePropertyChanged("quantity")
        End Set
    End Property
    
    '''<remarks/>
    Public Property rateCost() As AttributeType
        Get
            Return Me.rateCostField
        End Get
        Set
            Me.rateCostField = value
            Me.RaisePropertyChanged("rateCost")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ratePercent() As AttributeType
        Get
            Return Me.ratePercentField
        End Get
        Set
            Me.ratePercentField = value
            ' Each setter notifies only its own name. Views showing derived figures must listen
            ' for every name they depend on.
            Me.RaisePropertyChanged("ratePercent")
        End Set
    End Property
    
    '''<remarks/>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortOrder() As AttributeType
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("sortOrder")
        End Set
    End Property
    
    '''<remarks/>
    Public Property amount() As AttributeType
        Get
            Return Me.amountField
        End Get
        Set
            Me.amountField = value
            ' Raised after amountField is set, with "amount" as the name. A handler that
            ' recomputes totals reads the new value from the sender.
            Me.RaisePropertyChanged("amount")
        End Set
    End Property
    
    '''<remarks/>
    Public Property durationStart() As AttributeType
        Get
            Return Me.durationStartField
        End Get
        Set
            Me.durationStartField = value
            Me.RaisePropertyChanged("durationStart")
        End Set
    End Property
    
    '''<remarks/>
    Public Property durationEnd() As AttributeType
        Get
            Return Me.durationEndField
        End Get
        Set
            Me.durationEndField = value
            Me.RaisePropertyChanged("durationEnd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property duration() As AttributeType
        Get
            Return Me.durationField
        End Get
        Set
            Me.durationField = value
            Me.RaisePropertyChanged("duration")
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' With nine or more properties, assigning every field in turn raises one event per
            ' property. Bulk loading through the setters of an observed object notifies once per
            ' field.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsUcTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' An empty details class like the others. The Order:=1 element under AePPhsUcType carries no
    ''' content.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsTradesDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wrapper for the trades record, built exactly like the other three wrappers. The attributes
    ''' element comes first, then details.
    ''' </summary>
    Private attributesField As AePPhsTradesDTypeAttributes
    
    Private detailsField As AePPhsTradesDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsTradesDTypeAttributes
        Get
            ' A getter with no lazy creation. Reading attributes on a new instance returns
            ' Nothing, so callers must assign one before setting fields through it.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The literal "attributes" is lower-case to match the property. Listeners comparing
            ' names must use the same case.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsTradesDTypeDetails
        Get
            ' Returns whatever details object was last assigned, or Nothing.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Consistent with the other wrappers: notify after storing, with no comparison to the
            ' previous value.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners on this wrapper hear only about the attributes and details references being
    ''' replaced.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Subscribers are called in the order they were added, all inside this call.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsTradesDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nine AttributeType fields. wsLine and seqNo also appear in the kits record; they are
    ''' separate declarations, so each class must be changed on its own.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private wsLineField As AttributeType
    
    ''' <summary>
    ''' seqNo is not generated or checked for uniqueness here. Two records with the same seqNo are
    ''' both kept and serialized.
    ''' </summary>
    Private seqNoField As AttributeType
    
    Private tradeField As AttributeType
    
    ''' <summary>
    ''' tradeHrs is held as AttributeType, so hours are not parsed or totalled in this class.
    ''' </summary>
    Private tradeHrsField As AttributeType
    
    ''' <summary>
    ''' The kits record also has a source field; the two share a name but nothing else.
    ''' </summary>
    Private sourceField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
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
    Public Property wsLine() As AttributeType
        Get
            Return Me.wsLineField
        End Get
        Set
            Me.wsLineField = value
            Me.RaisePropertyChanged("wsLine")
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
    Public Property tradeHrs() As AttributeType
        Get
            Return Me.tradeHrsField
        End Get
        Set
            Me.tradeHrsField = value
            Me.RaisePropertyChanged("tradeHrs")
        End Set
    End Property
    
    '''<remarks/>
    Public Property source() As AttributeType
        Get
            ' Returns the stored reference unchanged; an unassigned source is Nothing and is not
            ' written.
            Return Me.sourceField
        End Get
        Set
            Me.sourceField = value
            Me.RaisePropertyChanged("source")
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
            ' The final notification in this class. editClerk, like editDate, is only stored here
            ' and never filled in automatically by the setters of other fields.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Handlers receive this attributes object as the sender, not the AePPhsTradesDType
            ' wrapper that holds it.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsTradesDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' No data members, so the trades details element is always empty when present.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsKitsDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Wrapper for the kits record. It refers to AePPhsKitsDTypeAttributes and
    ''' AePPhsKitsDTypeDetails through the two fields below.
    ''' </summary>
    Private attributesField As AePPhsKitsDTypeAttributes
    
    Private detailsField As AePPhsKitsDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsKitsDTypeAttributes
        Get
            ' Returns the live attributes object, so edits made through it go straight into this
            ' record.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Raised only when the whole attributes object is replaced.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsKitsDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Raised unconditionally after storing details, even when value is Nothing.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Independent of the events on the held objects. No handler is wired between them in this
    ''' class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' The same local-copy call pattern used in every class here.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AePPhsKitsDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Ten AttributeType fields, one per child element. Their XML names follow the property names,
    ''' so renaming a property changes the element name.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private wsLineField As AttributeType
    
    Private seqNoField As AttributeType
    
    ''' <summary>
    ''' kitId is the field this record has in place of the trades record's trade and tradeHrs. The
    ''' other fields follow the same pattern as the trades record.
    ''' </summary>
    Private kitIdField As AttributeType
    
    Private sourceField As AttributeType
    
    ''' <summary>
    ''' pickTicketNum and warehouse are stored independently; setting one does not check or fill the
    ''' other.
    ''' </summary>
    Private pickTicketNumField As AttributeType
    
    Private warehouseField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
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
    Public Property wsLine() As AttributeType
        Get
            Return Me.wsLineField
        End Get
        Set
            Me.wsLineField = value
            Me.RaisePropertyChanged("wsLine")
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
    Public Property kitId() As AttributeType
        Get
            ' Returns the stored kitId reference, or Nothing if it was never set.
            Return Me.kitIdField
        End Get
        Set
            Me.kitIdField = value
            Me.RaisePropertyChanged("kitId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property source() As AttributeType
        Get
            Return Me.sourceField
        End Get
        Set
            Me.sourceField = value
            Me.RaisePropertyChanged("source")
        End Set
    End Property
    
    '''<remarks/>
    Public Property pickTicketNum() As AttributeType
        Get
            Return Me.pickTicketNumField
        End Get
        Set
            Me.pickTicketNumField = value
            ' Notification uses the exact mixed-case name "pickTicketNum". A handler matching on
            ' "PickTicketNum" would never fire.
            Me.RaisePropertyChanged("pickTicketNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property warehouse() As AttributeType
        Get
            Return Me.warehouseField
        End Get
        Set
            Me.warehouseField = value
            ' As with every setter here, the value is kept without validation, and the event
            ' follows the assignment.
            Me.RaisePropertyChanged("warehouse")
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
            ' The last setter of the kits record; editClerk is not stamped automatically when
            ' other fields change.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Handlers run before the setter returns, so an exception thrown in a handler reaches
            ' the code that assigned the property.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
