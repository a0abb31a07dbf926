
''' <summary>
''' Defines the SOAP messages of a document-style web service and the client proxies that call it.
''' It has three kinds of class: XML-serializable payload classes, message-contract wrappers that
''' place one payload directly in the SOAP body, and ClientBase-derived clients. A call starts with
''' the caller's payload object, which is put into a newly built request wrapper and sent through
''' the typed interface's channel. It comes back as a response wrapper, and the plain client method
''' returns that wrapper's single body member. Each setter in the payload classes writes a private
''' backing field and then raises PropertyChanged. The insert payloads get a fixed facade value from
''' their constructors.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This and the 62 backing fields below share the AttributeType type: one slot per named
    ''' attribute. None is initialised, so each slot reads Nothing until a setter or deserialization
    ''' fills it.
    ''' </summary>
    Private projectGroupField As AttributeType
    
    ''' <summary>
    ''' custom001 through custom060 form a fixed numbered run of sixty slots. Adding or renaming one
    ''' means changing the field, the property and the name string in its setter together.
    ''' </summary>
    Private custom001Field As AttributeType
    
    Private custom002Field As AttributeType
    
    Private custom003Field As AttributeType
    
    Private custom004Field As AttributeType
    
    Private custom005Field As AttributeType
    
    Private custom006Field As AttributeType
    
    Private custom007Field As AttributeType
    
    Private custom008Field As AttributeType
    
    Private custom009Field As AttributeType
    
    Private custom010Field As AttributeType
    
    Private custom011Field As AttributeType
    
    Private custom012Field As AttributeType
    
    Private custom013Field As AttributeType
    
    Private custom014Field As AttributeType
    
    Private custom015Field As AttributeType
    
    Private custom016Field As AttributeType
    
    Private custom017Field As AttributeType
    
    Private custom018Field As AttributeType
    
    Private custom019Field As AttributeType
    
    Private custom020Field As AttributeType
    
    Private custom021Field As AttributeType
    
    Private custom022Field As AttributeType
    
    Private custom023Field As AttributeType
    
    Private custom024Field As AttributeType
    
    Private custom025Field As AttributeType
    
    Private custom026Field As AttributeType
    
    Private custom027Field As AttributeType
    
    Private custom028Field As AttributeType
    
    Private custom029Field As AttributeType
    
    Private custom030Field As AttributeType
    
    Private custom031Field As AttributeType
    
    Private custom032Field As AttributeType
    
    Private custom033Field As AttributeType
    
    Private custom034Field As AttributeType
    
    Private custom035Field As AttributeType
    
    Private custom036Field As AttributeType
    
    Private custom037Field As AttributeType
    
    Private custom038Field As AttributeType
    
    Private custom039Field As AttributeType
    
    Private custom040Field As AttributeType
    
    Private custom041Field As AttributeType
    
    Private custom042Field As AttributeType
    
    Private custom043Field As AttributeType
    
    Private custom044Field As AttributeType
    
    Private custom045Field As AttributeType
    
    Private custom046Field As AttributeType
    
    Private custom047Field As AttributeType
    
    Private custom048Field As AttributeType
    
    Private custom049Field As AttributeType
    
    Private custom050Field As AttributeType
    
    Private custom051Field As AttributeType
    
    Private custom052Field As AttributeType
    
    Private custom053Field As AttributeType
    
    Private custom054Field As AttributeType
    
    Private custom055Field As AttributeType
    
    Private custom056Field As AttributeType
    
    Private custom057Field As AttributeType
    
    Private custom058Field As AttributeType
    
    Private custom059Field As AttributeType
    
    Private custom060Field As AttributeType
    
    ''' <summary>
    ''' editDate is held as an AttributeType like the other slots, not as a Date, so any date
    ''' handling is left to whoever reads the slot.
    ''' </summary>
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' Nothing in this class fills editClerk or editDate when another property changes; they are
    ''' set only through their own setters.
    ''' </summary>
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' None of these properties carries an XmlElement Order, unlike the insert payloads further
    ''' down, so their elements are serialized in the members' default order.
    ''' </summary>
    Public Property projectGroup() As AttributeType
        Get
            Return Me.projectGroupField
        End Get
        Set
            ' The value is stored before the event fires, so a handler that reads projectGroup
            ' back during the notification already sees the new value.
            Me.projectGroupField = value
            ' The literal must match the property name exactly, or a listener that filters by name
            ' misses the change. The event also fires when the same value is assigned again,
            ' because no equality check is made.
            Me.RaisePropertyChanged("projectGroup")
        End Set
    End Property
    
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            ' This is the same store-then-notify pattern as projectGroup, repeated for each of the
            ' sixty custom slots with that slot's own name string.
            Me.custom001Field = value
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    ''' <summary>
    ''' custom060 is the last numbered slot, so code that walks the slots by number must stop at 60.
    ''' </summary>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    ''' <summary>
    ''' editDate and editClerk use the same pattern but sit outside the numbered custom run.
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
    ''' This is the single event of the class, bound to INotifyPropertyChanged.PropertyChanged, so a
    ''' handler attached through the interface receives the same notifications as one attached
    ''' directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' It is protected, so a derived class can send notifications for its own extra properties
    ''' through the same event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In Visual Basic, RaiseEvent does nothing when no handler is attached, so the setters
        ' need no Nothing check. A new PropertyChangedEventArgs is built for each call, with this
        ' instance as the sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members. The serializer can map the type, but nothing in this class ever calls
''' its notification helper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeJPrjGUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared to satisfy INotifyPropertyChanged even though no property here can change.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Only a derived class could usefully call this, because this class has no setters of its own.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped false makes the single body member the SOAP body content directly, with no extra
''' element named after the operation around it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeJPrjGByDocumentRequest
    
    ''' <summary>
    ''' The body member's namespace and Order 0 decide the XML the service receives; changing either
    ''' changes the shape of the outgoing message.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeJPrjGByDocument As OnlineForms.MiviRa.findAeJPrjGByDocument
    
    ''' <summary>
    ''' Leaves the body member Nothing; the client wrappers fill it right after calling this
    ''' constructor.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Sets the payload in one step. The client methods below use the parameterless constructor and
    ''' assign the field instead.
    ''' </summary>
    Public Sub New(ByVal findAeJPrjGByDocument As OnlineForms.MiviRa.findAeJPrjGByDocument)
        MyBase.New
        Me.findAeJPrjGByDocument = findAeJPrjGByDocument
    End Sub
End Class

''' <summary>
''' Reply counterpart of the request wrapper, also unwrapped, so the list element is the body
''' content itself.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeJPrjGByDocumentResponse
    
    ''' <summary>
    ''' XmlArrayItem names each array entry aeJPrjG. IsNullable false means a Nothing entry is left
    ''' out instead of being written as a nil element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjG", IsNullable:=false)>  _
    Public aeJPrjGList() As AeJPrjGType
    
    ''' <summary>
    ''' Leaves aeJPrjGList as Nothing until deserialization or the other constructor sets it.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's array reference as is, so later changes to that array show through this
    ''' response.
    ''' </summary>
    Public Sub New(ByVal aeJPrjGList() As AeJPrjGType)
        MyBase.New
        Me.aeJPrjGList = aeJPrjGList
    End Sub
End Class

''' <summary>
''' Implements the port-type interface on top of ClientBase. It offers both message-level methods,
''' which take and return the wrapper objects, and plainer methods that hide those wrappers.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class findAeJPrjGByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeJPrjGByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeJPrjGByDocumentPortType
    
    ''' <summary>
    ''' Relies on the application's configuration to supply the endpoint for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint entry from configuration, so several endpoints for the same
    ''' contract can coexist.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes binding and behaviour settings from the named configuration entry but replaces its
    ''' address with the given string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the previous form, with the address already given as an EndpointAddress.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration entry: both the binding and the address come from the caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit implementation of the interface's message-level operation. EditorBrowsable Advanced
    ''' hides it from ordinary member lists, so callers normally use the plain wrapper below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeJPrjGByDocumentPortType_findAeJPrjGByDocument(ByVal request As OnlineForms.MiviRa.findAeJPrjGByDocumentRequest) As OnlineForms.MiviRa.findAeJPrjGByDocumentResponse Implements OnlineForms.MiviRa.findAeJPrjGByDocumentPortType.findAeJPrjGByDocument
        ' Passes the request wrapper unchanged to the ClientBase channel and returns the full
        ' response wrapper.
        Return MyBase.Channel.findAeJPrjGByDocument(request)
    End Function
    
    ''' <summary>
    ''' Takes the bare payload, wraps it, calls the service and returns only the array of
    ''' AeJPrjGType records.
    ''' </summary>
    Public Function findAeJPrjGByDocument(ByVal findAeJPrjGByDocument1 As OnlineForms.MiviRa.findAeJPrjGByDocument) As OnlineForms.MiviRa.AeJPrjGType()
        ' A fresh request wrapper is built for each call, so no message state carries over between
        ' calls on the same client.
        Dim inValue As OnlineForms.MiviRa.findAeJPrjGByDocumentRequest = New OnlineForms.MiviRa.findAeJPrjGByDocumentRequest
        inValue.findAeJPrjGByDocument = findAeJPrjGByDocument1
        ' The cast makes the call go through the interface, which reaches the explicit
        ' implementation above and then the channel. Calling the public method of that name on Me
        ' would resolve back to this wrapper instead.
        Dim retVal As OnlineForms.MiviRa.findAeJPrjGByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeJPrjGByDocumentPortType).findAeJPrjGByDocument(inValue)
        ' No check is made here: if the channel returned Nothing, reading aeJPrjGList throws a
        ' NullReferenceException at this line.
        Return retVal.aeJPrjGList
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit operation, also hidden at the Advanced level.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeJPrjGByDocumentPortType_findAeJPrjGByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeJPrjGByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeJPrjGByDocumentResponse) Implements OnlineForms.MiviRa.findAeJPrjGByDocumentPortType.findAeJPrjGByDocumentAsync
        ' Returns the channel's task without awaiting it, so a fault surfaces only when the caller
        ' awaits the task or reads its result.
        Return MyBase.Channel.findAeJPrjGByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns the whole response wrapper inside the task, so
    ''' callers read aeJPrjGList themselves after awaiting. The parameter has the same name as the
    ''' method, which Visual Basic allows.
    ''' </summary>
    Public Function findAeJPrjGByDocumentAsync(ByVal findAeJPrjGByDocument As OnlineForms.MiviRa.findAeJPrjGByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeJPrjGByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeJPrjGByDocumentRequest = New OnlineForms.MiviRa.findAeJPrjGByDocumentRequest
        inValue.findAeJPrjGByDocument = findAeJPrjGByDocument
        ' Uses the same interface cast as the synchronous path and hands the task straight back.
        Return CType(Me,OnlineForms.MiviRa.findAeJPrjGByDocumentPortType).findAeJPrjGByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Insert payload: one AeIExtEType record plus a facade attribute whose in-memory default is
''' FINANCE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeIExtE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to insert, serialized as a child element.
    ''' </summary>
    Private aeIExtEField As AeIExtEType
    
    ''' <summary>
    ''' Serialized as an XML attribute on the payload element rather than as a child element.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Under the XmlSerializer Specified convention, this flag decides whether facade is written at
    ''' all. It starts False.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The default is set here, so a newly built payload already holds FINANCE in memory.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' facadeSpecified is still False after this line, so FINANCE is not sent unless the caller
        ' also sets facadeSpecified to True. Setting facade does not change the flag either.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
    ''' <summary>
    ''' Order 0 fixes the element's position. Once one element member of a type uses Order,
    ''' XmlSerializer requires it on every element member of that type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIExtE() As AeIExtEType
        Get
            Return Me.aeIExtEField
        End Get
        Set
            Me.aeIExtEField = value
            Me.RaisePropertyChanged("aeIExtE")
        End Set
    End Property
    
    ''' <summary>
    ''' Attributes are not part of the element sequence, so facade needs no Order.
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
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer only reads it to decide
    ''' whether facade is emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Raises its own notification, so listeners can tell when sending the attribute is
            ' switched on or off.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same event-and-helper pair as the other payload classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Request wrapper for the insert operation, shaped like the find request: unwrapped, with one body
''' member at Order 0.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class insertAeIExtERequest
    
    ''' <summary>
    ''' Holds the payload; the client wrappers assign it right after construction.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeIExtE As OnlineForms.MiviRa.insertAeIExtE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor. The client methods below build with the parameterless constructor
    ''' and assign the field instead.
    ''' </summary>
    Public Sub New(ByVal insertAeIExtE As OnlineForms.MiviRa.insertAeIExtE)
        MyBase.New
        Me.insertAeIExtE = insertAeIExtE
    End Sub
End Class

''' <summary>
''' Client for the insert operation, built like the find client: constructors forward to ClientBase
''' and wrapper methods hide the message objects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeIExtEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeIExtEPortType)
    Implements OnlineForms.MiviRa.insertAeIExtEPortType
    
    ''' <summary>
    ''' These are the same five constructor forms as the find client, each passed straight to
    ''' ClientBase.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' The interface declares updateAePPhsPredResponse as this operation's reply type, so the
    ''' insert call shares that response wrapper.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeIExtEPortType_insertAeIExtE(ByVal request As OnlineForms.MiviRa.insertAeIExtERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeIExtEPortType.insertAeIExtE
        ' Sends the request wrapper as is and returns the reply wrapper unchanged.
        Return MyBase.Channel.insertAeIExtE(request)
    End Function
    
    ''' <summary>
    ''' Returns only the success member of the reply; the rest of the reply wrapper is dropped.
    ''' </summary>
    Public Function insertAeIExtE(ByVal insertAeIExtE1 As OnlineForms.MiviRa.insertAeIExtE) As OnlineForms.MiviRa.success
        ' A fresh wrapper is built per call, as in the find client.
        Dim inValue As OnlineForms.MiviRa.insertAeIExtERequest = New OnlineForms.MiviRa.insertAeIExtERequest
        inValue.insertAeIExtE = insertAeIExtE1
        ' The interface cast reaches the explicit implementation above and so the channel, not
        ' this wrapper again.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeIExtEPortType).insertAeIExtE(inValue)
        ' If the reply object is Nothing, this line throws a NullReferenceException; no fallback
        ' value is returned.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based form of the explicit operation, handed straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeIExtEPortType_insertAeIExtEAsync(ByVal request As OnlineForms.MiviRa.insertAeIExtERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeIExtEPortType.insertAeIExtEAsync
        Return MyBase.Channel.insertAeIExtEAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns a task of the whole updateAePPhsPredResponse rather than of success, so awaiting
    ''' callers read success themselves.
    ''' </summary>
    Public Function insertAeIExtEAsync(ByVal insertAeIExtE As OnlineForms.MiviRa.insertAeIExtE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.insertAeIExtERequest = New OnlineForms.MiviRa.insertAeIExtERequest
        inValue.insertAeIExtE = insertAeIExtE
        ' The task is returned without awaiting, so faults appear only when the caller awaits it.
        Return CType(Me,OnlineForms.MiviRa.insertAeIExtEPortType).insertAeIExtEAsync(inValue)
    End Function
End Class

''' <summary>
''' Same shape as insertAeIExtE, but it carries an AeIRecEType record and its facade defaults to
''' PURCHASING.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeIRecE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The record to insert, serialized as a child element at Order 0.
    ''' </summary>
    Private aeIRecEField As AeIRecEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Works as in insertAeIExtE: the flag starts False, so the PURCHASING default is not written
    ''' until the caller sets this to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' This default differs from the FINANCE set in insertAeIExtE, because each insert payload
        ' sets its own facade value.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIRecE() As AeIRecEType
        Get
            Return Me.aeIRecEField
        End Get
        Set
            Me.aeIRecEField = value
            Me.RaisePropertyChanged("aeIRecE")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute, outside the element order.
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
    ''' Kept out of the XML and only read by the serializer to decide whether facade is written.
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
    
    ''' <summary>
    ''' Same notification helper as the other payload classes; it builds new event args for each
    ''' call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
