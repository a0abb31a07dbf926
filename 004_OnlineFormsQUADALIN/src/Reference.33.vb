' Defines the XML data types, SOAP message contracts and WCF clients for querying records by
' document: invoice header records (attributes plus a details list of line records), and two query
' objects that carry an example record, a sort list and a facade choice. A caller fills a query
' object and passes it to a client, which wraps it in a request message, sends it through the
' ClientBase channel, and hands back the record array from the response. Every data class raises
' INotifyPropertyChanged after each assignment, so UI bindings see changes. On the query objects,
' facade reaches the XML only when facadeSpecified is also set to True.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeCConInvoiceCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each private field holds one AttributeType wrapper and stays Nothing until assigned.
    ''' XmlSerializer only sees the public properties below, so a field with no property would never
    ''' be read or written.
    ''' </summary>
    Private statusCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private actionField As AttributeType
    
    Private minCodeField As AttributeType
    
    Private maxCodeField As AttributeType
    
    Private completeYnField As AttributeType
    
    Private noDaysField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private seqField As AttributeType
    
    Private activeField As AttributeType
    
    '''<remarks/>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads statusCode
            ' during the event already sees the new value. The event fires even when the same
            ' value is assigned again, because there is no equality check.
            Me.statusCodeField = value
            ' The literal must match the property name exactly. A listener that filters on the
            ' name would silently miss this change if the string and the property drifted apart
            ' after a rename.
            Me.RaisePropertyChanged("statusCode")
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
    Public Property action() As AttributeType
        Get
            Return Me.actionField
        End Get
        Set
            Me.actionField = value
            Me.RaisePropertyChanged("action")
        End Set
    End Property
    
    '''<remarks/>
    Public Property minCode() As AttributeType
        Get
            Return Me.minCodeField
        End Get
        Set
            Me.minCodeField = value
            ' minCode and maxCode are separate AttributeType objects, and nothing here relates one
            ' to the other or checks their order.
            Me.RaisePropertyChanged("minCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property maxCode() As AttributeType
        Get
            Return Me.maxCodeField
        End Get
        Set
            Me.maxCodeField = value
            Me.RaisePropertyChanged("maxCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property completeYn() As AttributeType
        Get
            Return Me.completeYnField
        End Get
        Set
            Me.completeYnField = value
            Me.RaisePropertyChanged("completeYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property noDays() As AttributeType
        Get
            Return Me.noDaysField
        End Get
        Set
            Me.noDaysField = value
            Me.RaisePropertyChanged("noDays")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' Like every setter in this class, this one raises the event after the store. Changes
            ' made inside the AttributeType object itself raise nothing here, because only
            ' replacing the reference passes through this setter.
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
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            Me.RaisePropertyChanged("active")
        End Set
    End Property
    
    ''' <summary>
    ''' Visual Basic backs this event with a hidden delegate field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly instead of using RaiseEvent.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in this class calls this method. It is Protected so that a derived or partial
    ''' extension can raise the same notification for its own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied to a local first. If another thread removes the last handler
        ' between the test and the call, the copy still holds the old handlers, so the call cannot
        ' hit a null reference.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing, so no event arguments are created and the
        ' setter only stores the value.
        If (Not (propertyChanged) Is Nothing) Then
            ' The sender is this instance, so one handler shared by several records can tell them
            ' apart.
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
Partial Public Class AeCConInvoiceCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' attributes is written as the first child element and details as the second, because of the
    ''' Order settings on their properties. Once one element member sets Order, XmlSerializer
    ''' expects every element member of the type to set it too, so a new member needs an Order as
    ''' well.
    ''' </summary>
    Private attributesField As AeCConInvoiceCTypeAttributes
    
    Private detailsField As AeCConInvoiceCTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConInvoiceCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The whole child object is swapped here. Listeners on this header hear "attributes",
            ' but later edits to the child's own properties raise events on the child, not here.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConInvoiceCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' details holds the list of line records. Replacing it notifies "details" on this
            ' object, while changes to the list itself go through the details object's own setter.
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
Partial Public Class AeCConInvoiceCTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The array is written inside a wrapper element, with one aeCConInvoiceD element per entry.
    ''' When the array is Nothing, no wrapper is written. An empty array gives an empty wrapper.
    ''' </summary>
    Private aeCConInvoiceDListField() As AeCConInvoiceDType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCConInvoiceD", IsNullable:=false)>  _
    Public Property aeCConInvoiceDList() As AeCConInvoiceDType()
        Get
            Return Me.aeCConInvoiceDListField
        End Get
        Set
            ' The array reference is stored as given. Writing into its slots later raises no
            ' notification; only assigning a different array does.
            Me.aeCConInvoiceDListField = value
            Me.RaisePropertyChanged("aeCConInvoiceDList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' The event arguments carry only the property name, not the old or new value, so a
            ' handler that needs the array reads aeCConInvoiceDList again.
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
Partial Public Class AeCConInvoiceDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This type declares no data properties, only the notification event and its raiser, so an
    ''' instance has no child content when serialized.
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
Partial Public Class AeCConInvoiceDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These are the line-level attribute fields. The property order below decides the order in
    ''' which XmlSerializer writes them, because none of them sets an explicit Order.
    ''' </summary>
    Private statusCodeField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private dollarAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            ' This raise goes to listeners of this line's attributes object. It is separate from
            ' the header's statusCode event, even though the two use the same name.
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property dollarAmt() As AttributeType
        Get
            Return Me.dollarAmtField
        End Get
        Set
            ' dollarAmt is held as an AttributeType like the other fields, not as a number, so no
            ' arithmetic or range check happens in this class.
            Me.dollarAmtField = value
            Me.RaisePropertyChanged("dollarAmt")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' editDate and editClerk are independent properties. Setting one never updates the
            ' other, so a caller that wants both changed must assign both.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' The event is raised synchronously on the caller's thread, so a slow handler delays
            ' the setter that triggered it.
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
Partial Public Class AeCConInvoiceDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A line record pairs its attributes with its details object, mirroring the header record's
    ''' layout.
    ''' </summary>
    Private attributesField As AeCConInvoiceDTypeAttributes
    
    Private detailsField As AeCConInvoiceDTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCConInvoiceDTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The child is assigned by reference, so one attributes object placed in two line
            ' records is shared, and editing it shows up in both.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCConInvoiceDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' The Order 1 on this property puts details after attributes in the XML. Swapping the
            ' Order values would swap the element order on the wire.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' This is the same local-copy guard used by every data class here, so handlers can be
            ' removed from another thread while a setter runs.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeCConInvoiceCByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCConInvoiceCByDocument As OnlineForms.QUADALIN.findAeCConInvoiceCByDocument
    
    '''<remarks/>
    Public Sub New()
        ' With IsWrapped set to False, the single body member goes straight into the SOAP body,
        ' with no extra wrapper element around it. This constructor leaves that member Nothing
        ' until a caller assigns it.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeCConInvoiceCByDocument As OnlineForms.QUADALIN.findAeCConInvoiceCByDocument)
        MyBase.New
        ' The query object is stored by reference, so changes made to it before the call is sent
        ' are included in the message.
        Me.findAeCConInvoiceCByDocument = findAeCConInvoiceCByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeCConInvoiceCByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCConInvoiceC", IsNullable:=false)>  _
    Public aeCConInvoiceCList() As AeCConInvoiceCType
    
    '''<remarks/>
    Public Sub New()
        ' aeCConInvoiceCList starts as Nothing here. The deserializer fills it from the body,
        ' where each record is an aeCConInvoiceC element.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeCConInvoiceCList() As AeCConInvoiceCType)
        MyBase.New
        ' This constructor lets a response be built in code from an existing array, for example in
        ' a test double of the port type.
        Me.aeCConInvoiceCList = aeCConInvoiceCList
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class findAeCConInvoiceCByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType
    
    '''<remarks/>
    Public Sub New()
        ' ClientBase looks up the endpoint in configuration whose contract matches this port type.
        ' It fails if none matches, or if several match without a name to choose between them.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' This selects a named endpoint element from configuration, which is needed when more than
        ' one endpoint serves this contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' The binding comes from the named configuration entry, while the address is taken from
        ' the string and replaces the configured one.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' This is the same as the string overload, except the caller supplies a ready
        ' EndpointAddress, which can carry identity or headers.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Configuration is not read at all. The caller supplies both the binding and the address,
        ' which suits setting up the client in code.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' This is the explicit interface implementation, hidden from IntelliSense. It passes the
    ''' message contract unchanged to the channel, which ClientBase creates on first use.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCConInvoiceCByDocumentPortType_findAeCConInvoiceCByDocument(ByVal request As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest) As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse Implements OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType.findAeCConInvoiceCByDocument
        Return MyBase.Channel.findAeCConInvoiceCByDocument(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCConInvoiceCByDocument(ByVal findAeCConInvoiceCByDocument1 As OnlineForms.QUADALIN.findAeCConInvoiceCByDocument) As OnlineForms.QUADALIN.AeCConInvoiceCType()
        ' The bare query object is wrapped in a request message, because the port type operates on
        ' message contracts and not on the query type directly.
        Dim inValue As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest = New OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest()
        inValue.findAeCConInvoiceCByDocument = findAeCConInvoiceCByDocument1
        ' The cast to the interface routes the call through the explicit implementation above.
        ' Faults and communication errors from the channel propagate out of this method unchanged.
        Dim retVal As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType).findAeCConInvoiceCByDocument(inValue)
        ' Only the record array is returned, and the rest of the response is dropped. The array
        ' may be Nothing when the reply has no list, so callers should test it before looping.
        Return retVal.aeCConInvoiceCList
    End Function
    
    ''' <summary>
    ''' This is the task-based counterpart of the explicit sync implementation. It returns the
    ''' channel's task without awaiting it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCConInvoiceCByDocumentPortType_findAeCConInvoiceCByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType.findAeCConInvoiceCByDocumentAsync
        Return MyBase.Channel.findAeCConInvoiceCByDocumentAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCConInvoiceCByDocumentAsync(ByVal findAeCConInvoiceCByDocument As OnlineForms.QUADALIN.findAeCConInvoiceCByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentResponse)
        ' Unlike the synchronous helper, this returns a task for the whole response message.
        ' Callers await it and read aeCConInvoiceCList themselves.
        Dim inValue As OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest = New OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentRequest()
        inValue.findAeCConInvoiceCByDocument = findAeCConInvoiceCByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeCConInvoiceCByDocumentPortType).findAeCConInvoiceCByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeCApiConEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The example record is written as the first child element, and the sort list as the second.
    ''' </summary>
    Private aeCApiConEField As AeCApiConEType
    
    ''' <summary>
    ''' Each entry of the sort list becomes a sortOrder element inside a wrapper. When the array is
    ''' Nothing, the wrapper is left out.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' facade is written as an XML attribute on the query element, not as a child element.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer checks facadeSpecified before writing facade. While it is False, the attribute
    ''' is left out whatever facade holds.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' The constructor presets facade to PURCHASING. Since facadeSpecified starts False, this
        ' default is not sent unless the caller also sets facadeSpecified to True. When reading
        ' XML that has no facade attribute, the constructor's default stays in place.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiConE() As AeCApiConEType
        Get
            Return Me.aeCApiConEField
        End Get
        Set
            Me.aeCApiConEField = value
            Me.RaisePropertyChanged("aeCApiConE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not touch facadeSpecified. For example, setting facade to
            ' PURCHASING alone sends no facade attribute, and also setting facadeSpecified to True
            ' sends facade="PURCHASING".
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' XmlIgnore keeps this flag out of the XML itself. It only controls whether facade is
            ' written.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Both facade and facadeSpecified raise their own events, so a binding that shows the
            ' facade choice should watch both names.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeCApiConEByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCApiConEByDocument As OnlineForms.QUADALIN.findAeCApiConEByDocument
    
    '''<remarks/>
    Public Sub New()
        ' This is the request message for the second operation, with the same unwrapped layout as
        ' the invoice request. The body member starts as Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeCApiConEByDocument As OnlineForms.QUADALIN.findAeCApiConEByDocument)
        MyBase.New
        ' The query object is kept by reference until the channel serializes it at send time.
        Me.findAeCApiConEByDocument = findAeCApiConEByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeCApiConEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeCApiConE", IsNullable:=false)>  _
    Public aeCApiConEList() As AeCApiConEType
    
    '''<remarks/>
    Public Sub New()
        ' aeCApiConEList starts as Nothing and is filled from the aeCApiConE elements in the reply
        ' body.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeCApiConEList() As AeCApiConEType)
        MyBase.New
        ' This constructor builds a response from an array already in hand, without any
        ' deserialization.
        Me.aeCApiConEList = aeCApiConEList
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class findAeCApiConEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType)
    Implements OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType
    
    '''<remarks/>
    Public Sub New()
        ' Endpoint lookup works as in the invoice client, but it is keyed to this port type's
        ' contract.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' The name must match an endpoint element configured for this contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' The address string overrides only the configured address. The binding still comes from
        ' the named entry.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' The EndpointAddress passed here replaces the configured address as given.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Binding and address are both given in code, so no configuration entry is needed.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCApiConEByDocumentPortType_findAeCApiConEByDocument(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest) As OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse Implements OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType.findAeCApiConEByDocument
        ' The request message goes to the channel as is. Any fault raised by the service surfaces
        ' here as an exception.
        Return MyBase.Channel.findAeCApiConEByDocument(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCApiConEByDocument(ByVal findAeCApiConEByDocument1 As OnlineForms.QUADALIN.findAeCApiConEByDocument) As OnlineForms.QUADALIN.AeCApiConEType()
        ' The query object is wrapped in a request message before it is sent.
        Dim inValue As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest = New OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest()
        inValue.findAeCApiConEByDocument = findAeCApiConEByDocument1
        ' Going through the interface cast keeps a single path to the channel for both the helper
        ' and direct message-contract callers.
        Dim retVal As OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse = CType(Me,OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType).findAeCApiConEByDocument(inValue)
        ' The result may be Nothing if the reply had no list, so callers should check before
        ' iterating.
        Return retVal.aeCApiConEList
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_findAeCApiConEByDocumentPortType_findAeCApiConEByDocumentAsync(ByVal request As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse) Implements OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType.findAeCApiConEByDocumentAsync
        ' This returns the channel's task directly, and the caller decides when to await it.
        Return MyBase.Channel.findAeCApiConEByDocumentAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCApiConEByDocumentAsync(ByVal findAeCApiConEByDocument As OnlineForms.QUADALIN.findAeCApiConEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.findAeCApiConEByDocumentResponse)
        ' The wrapping matches the synchronous helper, but the task yields the full response
        ' rather than the bare array.
        Dim inValue As OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest = New OnlineForms.QUADALIN.findAeCApiConEByDocumentRequest()
        inValue.findAeCApiConEByDocument = findAeCApiConEByDocument
        Return CType(Me,OnlineForms.QUADALIN.findAeCApiConEByDocumentPortType).findAeCApiConEByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class findAeSFlrDByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This is the query object for the third operation. Its example record is written first and
    ''' the sort list second, like the other query object.
    ''' </summary>
    Private aeSFlrDField As AeSFlrDType
    
    ''' <summary>
    ''' Each sort entry is written as a sortOrder element, and a Nothing array omits the wrapper.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' As with the other query object, facade is written only when this flag is True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Here the preset facade is PROPERTY rather than PURCHASING. It is still not sent until
        ' facadeSpecified is True.
        Me.facadeField = FacadeType.PROPERTY
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFlrD() As AeSFlrDType
        Get
            Return Me.aeSFlrDField
        End Get
        Set
            Me.aeSFlrDField = value
            Me.RaisePropertyChanged("aeSFlrD")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Setting facade leaves facadeSpecified unchanged, so a caller that picks a value must
            ' also set the flag for it to be sent.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' The flag is never serialized and only controls whether the facade attribute is
            ' written.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            ' Handlers receive the property name only, and read the current value back from this
            ' instance.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
