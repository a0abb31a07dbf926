''' <summary>
''' Defines serializable records and message contracts for the request and response bodies of a SOAP
''' service. Each request class wraps one query object, and each response class holds one array of
''' typed records. Record types such as AeCpCompStatusEType pair an attributes object, whose
''' properties are AttributeType values, with a details object that may hold an array of child
''' records. This is how an E record's details lead down to its D records. Every property setter
''' stores its backing field and then raises PropertyChanged with the property's name, with no
''' equality check, so listeners are notified even when a property is assigned the value it already
''' holds. Element order, array item names and the service namespace are fixed through serialization
''' attributes, so renaming a property changes the XML it produces.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPriCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing array for aeSPrsDList. It stays Nothing until a caller assigns it or deserialization
    ''' fills it, and the XML serializer leaves a Nothing array out of the output.
    ''' </summary>
    Private aeSPrsDListField() As AeSPrsDType
    
    ''' <summary>
    ''' The XML gets a wrapper element named after the property, holding one aeSPrsD element per
    ''' array entry. Because IsNullable is false, Nothing entries are not written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSPrsD", IsNullable:=false)>  _
    Public Property aeSPrsDList() As AeSPrsDType()
        Get
            ' Returns the stored array reference itself, so changing individual entries through it
            ' raises no PropertyChanged; only assigning a new array through the setter notifies
            ' listeners.
            Return Me.aeSPrsDListField
        End Get
        Set
            Me.aeSPrsDListField = value
            ' Raised after the field is stored, so a handler that reads aeSPrsDList back sees the
            ' new array rather than the old one.
            Me.RaisePropertyChanged("aeSPrsDList")
        End Set
    End Property
    
    ''' <summary>
    ''' Callers such as binding code attach here; with no handler attached, the setters still work
    ''' and the notification is simply dropped.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Unlike most classes below, this uses RaiseEvent, which already skips the call when no
    ''' handler is attached, so the effect matches their copy-and-check form.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeCApiPrjEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing field for the key object, written as the request's only child element; a Nothing key
    ''' is simply left out of the XML.
    ''' </summary>
    Private aeCApiPrjEKeyField As AeCApiPrjEKeyType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Flag for the serializer's Specified pattern: while it is False, the facade attribute is not
    ''' written, whatever value facadeField holds.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The serializer needs this parameterless constructor, and it runs before any XML values are
    ''' applied during deserialization.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Default facade. It reaches the wire only if facadeSpecified is set True; on reading, a
        ' message without a facade attribute leaves it at PURCHASING.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order 0 places the key first among child elements; facade is an XML attribute, so it takes
    ''' no part in element ordering.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiPrjEKey() As AeCApiPrjEKeyType
        Get
            Return Me.aeCApiPrjEKeyField
        End Get
        Set
            Me.aeCApiPrjEKeyField = value
            Me.RaisePropertyChanged("aeCApiPrjEKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an attribute on the request element rather than as a child element, and only when
    ''' facadeSpecified is True.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself off the wire; when reading, the serializer sets it True if
    ''' it finds the facade attribute.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            ' The flag change is announced like any other property, so listeners can track whether
            ' facade will be sent.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copies the delegate into a local first, so a handler removed on another thread between
        ' the test and the call cannot leave a Nothing delegate to invoke.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the notification is skipped rather than
        ' raising NullReferenceException.
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeSPriCByDocumentRequest
    
    ''' <summary>
    ''' Because the contract is not wrapped, this member's element becomes the SOAP body directly,
    ''' qualified with the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSPriCByDocument As findAeSPriCByDocument
    
    ''' <summary>
    ''' Parameterless constructor used by the service plumbing; it leaves findAeSPriCByDocument as
    ''' Nothing until a caller sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that stores the given query object as the body member without
    ''' copying it; later edits to that object affect this request.
    ''' </summary>
    Public Sub New(ByVal findAeSPriCByDocument As findAeSPriCByDocument)
        MyBase.New
        Me.findAeSPriCByDocument = findAeSPriCByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeSPriCByDocumentResponse
    
    ''' <summary>
    ''' The body holds a list element whose entries are each named aeSPriC; IsNullable false keeps
    ''' Nothing entries from being written as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSPriC", IsNullable:=false)>  _
    Public aeSPriCList() As AeSPriCType
    
    ''' <summary>
    ''' Leaves aeSPriCList as Nothing; a reply that carries no list keeps it that way, so readers
    ''' should test for Nothing before looping.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference as the body member; the array is not copied.
    ''' </summary>
    Public Sub New(ByVal aeSPriCList() As AeSPriCType)
        MyBase.New
        Me.aeSPriCList = aeSPriCList
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSPrsDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Attributes object serialized first (Order 0), ahead of details.
    ''' </summary>
    Private attributesField As AeSPrsDTypeAttributes
    
    ''' <summary>
    ''' Details object serialized second (Order 1); its class has no data members, so it appears as
    ''' an empty element when set.
    ''' </summary>
    Private detailsField As AeSPrsDTypeDetails
    
    ''' <summary>
    ''' Order values fix the child sequence as attributes then details; reordering them changes the
    ''' XML this type writes and expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSPrsDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSPrsDTypeDetails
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

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSPrsDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each of these seven fields holds an AttributeType. None carries an XML attribute, so each
    ''' property is written as a child element named after the property.
    ''' </summary>
    Private priCodeField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private categoryField As AttributeType
    
    Private noDaysField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private orderTypeField As AttributeType
    
    ''' <summary>
    ''' Setters in this class follow the common pattern of storing the value, then announcing the
    ''' property name; no validation or comparison happens on the way in.
    ''' </summary>
    Public Property priCode() As AttributeType
        Get
            Return Me.priCodeField
        End Get
        Set
            Me.priCodeField = value
            Me.RaisePropertyChanged("priCode")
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
    
    Public Property category() As AttributeType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
            Me.RaisePropertyChanged("category")
        End Set
    End Property
    
    Public Property noDays() As AttributeType
        Get
            Return Me.noDaysField
        End Get
        Set
            Me.noDaysField = value
            Me.RaisePropertyChanged("noDays")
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
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same copy-then-test notification as the other classes, guarding against a handler list
        ' emptied between the check and the call.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSPrsDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declares only the notification members, so the class carries no data; RaisePropertyChanged
    ''' is never called from within it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Response message whose body is one array of AeCConEType, named through the fully qualified
''' OnlineForms.MiviRa path.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCConEByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is written as an aeCConE element inside a list element in the service
    ''' namespace; Nothing entries are skipped rather than written as nil.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCConE", IsNullable:=false)>  _
    Public aeCConEList() As OnlineForms.MiviRa.AeCConEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the given array reference as-is; passing Nothing yields a response body with no list.
    ''' </summary>
    Public Sub New(ByVal aeCConEList() As OnlineForms.MiviRa.AeCConEType)
        MyBase.New
        Me.aeCConEList = aeCConEList
    End Sub
End Class

''' <summary>
''' Unwrapped request message carrying the findAeCpCompStatusEByDocument query object as its whole
''' body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpCompStatusEByDocumentRequest
    
    ''' <summary>
    ''' Body member placed directly in the SOAP body, since IsWrapped is false, in the service
    ''' namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCpCompStatusEByDocument As OnlineForms.MiviRa.findAeCpCompStatusEByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's query object by reference; changes made to it before sending show up in
    ''' this request.
    ''' </summary>
    Public Sub New(ByVal findAeCpCompStatusEByDocument As OnlineForms.MiviRa.findAeCpCompStatusEByDocument)
        MyBase.New
        Me.findAeCpCompStatusEByDocument = findAeCpCompStatusEByDocument
    End Sub
End Class

''' <summary>
''' Response for the same operation, returning zero or more AeCpCompStatusEType records in one
''' array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeCpCompStatusEByDocumentResponse
    
    ''' <summary>
    ''' List entries are named aeCpCompStatusE; an absent list leaves the field Nothing rather than
    ''' an empty array.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCpCompStatusE", IsNullable:=false)>  _
    Public aeCpCompStatusEList() As OnlineForms.MiviRa.AeCpCompStatusEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aeCpCompStatusEList() As OnlineForms.MiviRa.AeCpCompStatusEType)
        MyBase.New
        Me.aeCpCompStatusEList = aeCpCompStatusEList
    End Sub
End Class

''' <summary>
''' A named schema type, not an anonymous one, so the same class serves both as the query object in
''' findAeCpCompStatusEByDocument and as each item of the response list.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpCompStatusEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Header values of the record, serialized before details.
    ''' </summary>
    Private attributesField As AeCpCompStatusETypeAttributes
    
    ''' <summary>
    ''' Details hold the nested aeCpCompStatusD records, so one E record can carry many D records.
    ''' </summary>
    Private detailsField As AeCpCompStatusETypeDetails
    
    ''' <summary>
    ''' Order 0 and 1 keep attributes ahead of details in both the request and the response XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpCompStatusETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpCompStatusETypeDetails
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

''' <summary>
''' Query payload for the status lookup: a record object, an optional list of sort entries and a
''' facade attribute.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class findAeCpCompStatusEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Record placed first (Order 0) in the query element; Nothing omits it.
    ''' </summary>
    Private aeCpCompStatusEField As AeCpCompStatusEType
    
    ''' <summary>
    ''' Sort entries; the array order is kept as written, one sortOrder element per entry.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Runs before deserialization applies values, so the default facade holds whenever incoming
    ''' XML lacks the attribute.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Default facade is STATUS here, but facadeSpecified starts False, so the attribute is not
        ' sent until a caller sets that flag True.
        Me.facadeField = FacadeType.STATUS
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpCompStatusE() As AeCpCompStatusEType
        Get
            Return Me.aeCpCompStatusEField
        End Get
        Set
            Me.aeCpCompStatusEField = value
            Me.RaisePropertyChanged("aeCpCompStatusE")
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapper element named list comes second (Order 1), after aeCpCompStatusE, and holds one
    ''' sortOrder element per entry, with Nothing entries skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property list() As SortObjectType()
        Get
            ' Returns the stored array reference, so edits to entries are visible to the
            ' serializer but raise no PropertyChanged.
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an XML attribute of the query element, gated by facadeSpecified.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True for facade to appear in the XML; setting only facade leaves the attribute
    ''' out.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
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

''' <summary>
''' Holds twelve AttributeType properties, each written as a child element named after its property;
''' none is required by the class itself.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpCompStatusETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All fields start as Nothing, and the serializer omits a Nothing field rather than writing an
    ''' empty element.
    ''' </summary>
    Private statusCodeField As AttributeType
    
    Private compTypeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private minCodeField As AttributeType
    
    Private maxCodeField As AttributeType
    
    Private noDaysField As AttributeType
    
    Private completeYnField As AttributeType
    
    Private activeField As AttributeType
    
    Private seqField As AttributeType
    
    Private checklistCompleteYnField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Each setter stores then notifies, so a sequence of assignments raises one PropertyChanged
    ''' per assignment, in the same order.
    ''' </summary>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property compType() As AttributeType
        Get
            Return Me.compTypeField
        End Get
        Set
            Me.compTypeField = value
            Me.RaisePropertyChanged("compType")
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
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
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
    ''' Notification names match the property names exactly, so listeners can filter on strings such
    ''' as checklistCompleteYn.
    ''' </summary>
    Public Property checklistCompleteYn() As AttributeType
        Get
            Return Me.checklistCompleteYnField
        End Get
        Set
            Me.checklistCompleteYnField = value
            Me.RaisePropertyChanged("checklistCompleteYn")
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
        ' Copy-then-test notification, as in the other record classes.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Details part of an E record; its only content is the list of child D records.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpCompStatusETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Child records; Nothing until assigned or filled from XML.
    ''' </summary>
    Private aeCpCompStatusDListField() As AeCpCompStatusDType
    
    ''' <summary>
    ''' Entries are written as aeCpCompStatusD elements inside an aeCpCompStatusDList wrapper, with
    ''' Nothing entries skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpCompStatusD", IsNullable:=false)>  _
    Public Property aeCpCompStatusDList() As AeCpCompStatusDType()
        Get
            Return Me.aeCpCompStatusDListField
        End Get
        Set
            Me.aeCpCompStatusDListField = value
            Me.RaisePropertyChanged("aeCpCompStatusDList")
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

''' <summary>
''' Named type for one child record, with the same attributes-then-details layout as its parent.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class AeCpCompStatusDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Header values of the child record, written first.
    ''' </summary>
    Private attributesField As AeCpCompStatusDTypeAttributes
    
    ''' <summary>
    ''' Details of the child record; the class has no data members, so this appears only as an empty
    ''' element when set.
    ''' </summary>
    Private detailsField As AeCpCompStatusDTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpCompStatusDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpCompStatusDTypeDetails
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

''' <summary>
''' Five AttributeType properties for a child record, each written as a child element named after
''' its property.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpCompStatusDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' statusCode and compType are declared here as they are in the parent attributes class; the
    ''' class itself enforces no link between parent and child values.
    ''' </summary>
    Private statusCodeField As AttributeType
    
    Private compTypeField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property compType() As AttributeType
        Get
            Return Me.compTypeField
        End Get
        Set
            Me.compTypeField = value
            Me.RaisePropertyChanged("compType")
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
    ''' Event that each setter below the field list raises through RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Declares only the notification members, so the class carries no data, and nothing inside it
''' calls RaisePropertyChanged.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpCompStatusDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFlrDByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSFlrDByDocument As findAeSFlrDByDocument
    
    '''<remarks/>
    Public Sub New()
        ' Parameterless constructor leaves findAeSFlrDByDocument as Nothing until a caller assigns
        ' it.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeSFlrDByDocument As findAeSFlrDByDocument)
        MyBase.New
        ' Stores the query object by reference as the unwrapped SOAP body member.
        Me.findAeSFlrDByDocument = findAeSFlrDByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute,  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFlrDByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSFlrD", IsNullable:=false)>  _
    Public aeSFlrDList() As AeSFlrDType
    
    '''<remarks/>
    Public Sub New()
        ' Leaves aeSFlrDList as Nothing; a reply without a list keeps it that way.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeSFlrDList() As AeSFlrDType)
        MyBase.New
        ' Keeps the caller's array reference as the response body; the array is not copied.
        Me.aeSFlrDList = aeSFlrDList
    End Sub
End Class

''' <summary>
''' Unwrapped request whose entire body is the findAePStaCByDocument query object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePStaCByDocumentRequest
    
    ''' <summary>
    ''' Placed directly in the SOAP body in the service namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAePStaCByDocument As findAePStaCByDocument
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal findAePStaCByDocument As findAePStaCByDocument)
        MyBase.New
        ' Query object held by reference; later edits to it change what is sent.
        Me.findAePStaCByDocument = findAePStaCByDocument
    End Sub
End Class

''' <summary>
''' Response carrying zero or more AePStaCType records.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAePStaCByDocumentResponse
    
    ''' <summary>
    ''' The order in which these two attributes are listed has no effect; items are still named
    ''' aePStaC, and Nothing entries are skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePStaC", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePStaCList() As AePStaCType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal aePStaCList() As AePStaCType)
        MyBase.New
        ' Stores the given array as-is; Nothing means the reply body has no list.
        Me.aePStaCList = aePStaCList
    End Sub
End Class

''' <summary>
''' Named record type with the same attributes-then-details layout as the other record types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePStaCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Attributes object serialized first (Order 0).
    ''' </summary>
    Private attributesField As AePStaCTypeAttributes
    
    ''' <summary>
    ''' Details object serialized second (Order 1).
    ''' </summary>
    Private detailsField As AePStaCTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePStaCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePStaCTypeDetails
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
        ' RaiseEvent skips the call when no handler is attached, so no explicit Nothing check is
        ' needed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
