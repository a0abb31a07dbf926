Option Strict On
Option Explicit On



''' <summary>
''' AnonymousType:=true makes XmlSerializer treat the class as the inline type of an enclosing
''' element rather than a named global type, and the Namespace argument places its elements in that
''' XML namespace. Serializable permits runtime serialization, DebuggerStepThrough makes the
''' debugger step over its members, and the designer category keeps it in code view. The same
''' attribute set, with or without AnonymousType, heads every class in the file.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetChildTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for assetTag, which starts as Nothing. XmlSerializer reads and writes it only
    ''' through the public property, so the setter's notification also fires while a message is
    ''' being deserialized.
    ''' </summary>
    Private assetTagField As AttributeType
    
    ''' <summary>
    ''' Like every field in this class, this one has no initializer. An element absent from the
    ''' input leaves it Nothing, and serialization then omits that element rather than writing an
    ''' empty one.
    ''' </summary>
    Private childAssetTagField As AttributeType
    
    Private assetOrderField As AttributeType
    
    Private meterTypeField As AttributeType
    
    Private quantityField As AttributeType
    
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' Each property below is serialized as a child element named exactly as the property is cased,
    ''' because no XmlElementAttribute renames it. Renaming a property therefore changes the XML
    ''' that the service receives.
    ''' </summary>
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property assetTag() As AttributeType
        Get
            ' Returns the stored reference itself, so a caller that changes the returned object
            ' alters this instance without raising PropertyChanged here.
            Return Me.assetTagField
        End Get
        Set
            ' The setter has no equality check, so assigning the same instance again, or assigning
            ' Nothing, still raises PropertyChanged.
            Me.assetTagField = value
            ' The string must match the property name exactly, because listeners compare it by
            ' name. A misspelling still compiles, but updates for that property then stop reaching
            ' them silently.
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property childAssetTag() As AttributeType
        Get
            Return Me.childAssetTagField
        End Get
        Set
            Me.childAssetTagField = value
            Me.RaisePropertyChanged("childAssetTag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property assetOrder() As AttributeType
        Get
            Return Me.assetOrderField
        End Get
        Set
            Me.assetOrderField = value
            Me.RaisePropertyChanged("assetOrder")
        End Set
    End Property
    
    '''<remarks/>
    Public Property meterType() As AttributeType
        Get
            Return Me.meterTypeField
        End Get
        Set
            Me.meterTypeField = value
            Me.RaisePropertyChanged("meterType")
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
    
    ''' <summary>
    ''' Field-like event. Visual Basic keeps its subscriber list in a hidden PropertyChangedEvent
    ''' field, which RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so derived types can notify for their own members. Each setter calls it after
    ''' storing, so handlers that read the property back see the new value.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate into a local first means that a handler removed on another thread
        ' between the check and the call cannot turn the invocation into a NullReferenceException.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the field is Nothing and the method returns at once. Setting
        ' properties on an object that nobody listens to costs only this check.
        If (Not (propertyChanged) Is Nothing) Then
            ' Passes Me as the sender and a new PropertyChangedEventArgs for each call. Handlers
            ' run synchronously on the caller's thread, in subscription order, before the setter
            ' returns.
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
Public Class AeAAssetChildTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class declares no fields or properties, so nothing inside it raises this event, and
    ''' XmlSerializer writes it as an empty element. Child elements found inside it on input are
    ''' skipped as unknown.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Uses the same snapshot-then-invoke pattern as the other classes. A property added here would
    ''' have to call it from its setter to notify listeners.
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetDurableType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized before details because of Order:=0. Once any public member of a type uses Order,
    ''' XmlSerializer requires Order on all its serialized members, so a new property here needs an
    ''' explicit Order too.
    ''' </summary>
    Private attributesField As AeAAssetDurableTypeAttributes
    
    ''' <summary>
    ''' With Order:=1, the details element is always written after the attributes element.
    ''' </summary>
    Private detailsField As AeAAssetDurableTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetDurableTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole attributes object raises one notification named attributes.
            ' Later changes inside that object raise events only on that object, because this
            ' wrapper does not subscribe to it.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetDurableTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Same store-then-notify sequence as attributes. An empty details object and Nothing
            ' differ on output, since Nothing omits the element entirely.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Helper for the two wrapper setters, invoked with either "attributes" or "details".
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetDurableTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' First of seven AttributeType fields. As in the other attributes classes, each one is
    ''' independent and Nothing until set, and no field is checked against another.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private assetSeqField As AttributeType
    
    ''' <summary>
    ''' description, quantity and uom share the AttributeType of the key fields, so their content
    ''' and format are decided by that type, not by this class.
    ''' </summary>
    Private descriptionField As AttributeType
    
    Private quantityField As AttributeType
    
    Private uomField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            ' Stores the reference as given, with no copy or validation, so two attribute objects
            ' can end up sharing one AttributeType instance.
            Me.assetTagField = value
            ' The notification follows the assignment, so a handler that reads assetTag here gets
            ' the value just stored.
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property assetSeq() As AttributeType
        Get
            Return Me.assetSeqField
        End Get
        Set
            Me.assetSeqField = value
            Me.RaisePropertyChanged("assetSeq")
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
    
    ''' <summary>
    ''' Subscribers are stored per instance, so each attributes object has its own listener list,
    ''' separate from its wrapper's.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same local copy as in the other classes, taken for the same reason: thread-safe
        ' invocation.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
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
Public Class AeAAssetDurableTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declares no data members, so AeAAssetDurableType always round-trips an empty details
    ''' element, whatever the input held inside it.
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEquipType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Mirrors AeAAssetDurableType: attributes at Order:=0, details at Order:=1, each notifying on
    ''' replacement.
    ''' </summary>
    Private attributesField As AeAAssetEquipTypeAttributes
    
    Private detailsField As AeAAssetEquipTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetEquipTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Setting Nothing here removes the attributes element from the next serialization and
            ' still raises the event.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetEquipTypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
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
Public Class AeAAssetEquipTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' assetTag and assetSeq appear in AeAAssetDurableTypeAttributes as well, but the two classes
    ''' share no base type, so changes to one are not reflected in the other.
    ''' </summary>
    Private assetTagField As AttributeType
    
    Private assetSeqField As AttributeType
    
    ''' <summary>
    ''' eqpTagId, part and serialNo are the members that distinguish this class from the durable
    ''' attributes class. Like the rest, they are plain AttributeType values that are Nothing until
    ''' assigned.
    ''' </summary>
    Private eqpTagIdField As AttributeType
    
    Private partField As AttributeType
    
    Private serialNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property assetTag() As AttributeType
        Get
            Return Me.assetTagField
        End Get
        Set
            ' Each setter in this class follows the same two steps: store the value, then raise
            ' PropertyChanged with the literal property name.
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    '''<remarks/>
    Public Property assetSeq() As AttributeType
        Get
            Return Me.assetSeqField
        End Get
        Set
            Me.assetSeqField = value
            Me.RaisePropertyChanged("assetSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property eqpTagId() As AttributeType
        Get
            Return Me.eqpTagIdField
        End Get
        Set
            Me.eqpTagIdField = value
            ' The literal must keep its exact casing, eqpTagId, to match the property.
            Me.RaisePropertyChanged("eqpTagId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property part() As AttributeType
        Get
            Return Me.partField
        End Get
        Set
            Me.partField = value
            Me.RaisePropertyChanged("part")
        End Set
    End Property
    
    '''<remarks/>
    Public Property serialNo() As AttributeType
        Get
            Return Me.serialNoField
        End Get
        Set
            Me.serialNoField = value
            Me.RaisePropertyChanged("serialNo")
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
    
    ''' <summary>
    ''' Implements INotifyPropertyChanged.PropertyChanged directly through the Implements clause, so
    ''' binding code that holds the object only as the interface receives the same events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Reads the event's backing field into a local, as every helper in this file does.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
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
Public Class AeAAssetEquipTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Empty details type for AeAAssetEquipType. Adding members here would change what that wrapper
    ''' writes.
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEPriceType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Third wrapper of the same shape. Its attributes type carries transNo, assetTag, salePrice,
    ''' login, editDate and editClerk.
    ''' </summary>
    Private attributesField As AeAAssetEPriceTypeAttributes
    
    Private detailsField As AeAAssetEPriceTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetEPriceTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The event is raised even when the new value is the same reference as the old one.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetEPriceTypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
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
Public Class AeAAssetEPriceTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' transNo is declared first and is therefore the first property of this class. Like its
    ''' siblings, it has no XmlElementAttribute, so XmlSerializer names the element after the
    ''' property.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private assetTagField As AttributeType
    
    ''' <summary>
    ''' salePrice is held as an AttributeType like every other field here. This class does no
    ''' numeric parsing or range checking on it.
    ''' </summary>
    Private salePriceField As AttributeType
    
    ''' <summary>
    ''' login is stored and serialized exactly as set. Nothing in this class reads it.
    ''' </summary>
    Private loginField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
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
    Public Property salePrice() As AttributeType
        Get
            Return Me.salePriceField
        End Get
        Set
            Me.salePriceField = value
            Me.RaisePropertyChanged("salePrice")
        End Set
    End Property
    
    '''<remarks/>
    Public Property login() As AttributeType
        Get
            Return Me.loginField
        End Get
        Set
            ' Raises with "login", matching the property name as declared.
            Me.loginField = value
            Me.RaisePropertyChanged("login")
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
    
    ''' <summary>
    ''' Per-instance event, separate from the event on the AeAAssetEPriceType that contains this
    ''' object.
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
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEPriceTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Details type with no members, so AeAAssetEPriceType serializes it as an empty element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Only reachable from a derived type, since this class has no setter that calls the
            ' helper.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Fourth wrapper. Order:=0 on attributes and Order:=1 on details give it the same element
    ''' sequence as AeAAssetDurableType, AeAAssetEquipType and AeAAssetEPriceType.
    ''' </summary>
    Private attributesField As AeAAssetEUdfTypeAttributes
    
    Private detailsField As AeAAssetEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Notifies listeners on this wrapper only. Listeners on the previous attributes object
            ' are not told that it was replaced.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Stores the details object and then raises PropertyChanged for "details". Nothing is
            ' checked first.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Same event contract as every other class here: one PropertyChanged event per instance,
    ''' raised only through RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscriber attached, the setters above do nothing beyond storing the value.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
