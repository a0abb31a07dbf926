' Defines the XML data classes, SOAP message contracts and WCF client proxies for three operations
' against one service namespace: looking up external records by document, and updating two kinds
' of records. Each data class keeps its values in private fields behind properties whose setters
' store the value and then raise PropertyChanged with the property's name, so bound listeners see
' every assignment. Each request class carries one payload object as an unwrapped SOAP body part.
' Each client has a convenience method that builds the request, sends it through its interface
' implementation (which forwards to the ClientBase channel) and unwraps the reply. The update
' payloads preset a facade value in their constructors, but XmlSerializer writes that attribute
' only when the paired Specified flag has been set to True.
Option Strict On
Option Explicit On



<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeIExtEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like every field in this class, this one starts as Nothing and stays so until a setter or
    ''' the XmlSerializer assigns it, so any reader must allow for a missing value.
    ''' </summary>
    Private transNoField As AttributeType
    
    ''' <summary>
    ''' custom001Field through custom060Field are sixty numbered slots of the same AttributeType,
    ''' each behind its own property. Adding or renaming a slot means changing the field, the
    ''' property and the name string passed to RaisePropertyChanged together.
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
    ''' editDateField and editClerkField are held as AttributeType like the numbered slots, not as a
    ''' date or a string, so any conversion of their contents is left to AttributeType or its
    ''' callers.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' No XmlElement attribute is set on these properties, so the serializer uses each property
    ''' name as its element name. Renaming a property therefore changes the XML it reads and writes,
    ''' not just the code.
    ''' </summary>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            ' The field is stored before the event fires, so a handler that reads transNo back
            ' inside PropertyChanged sees the new value, not the old one.
            Me.transNoField = value
            ' The setter does no comparison, so the event fires on every assignment, including one
            ' that repeats the current value or sets Nothing.
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    ''' <summary>
    ''' This follows the transNo pattern. The getter returns the field, and the setter stores the
    ''' value and then notifies with the literal "custom001". That literal must match the property
    ''' name exactly, or listeners that filter by name will miss the change.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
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
    
    ''' <summary>
    ''' The numbered properties differ only in their digits. The three-digit zero padding in each
    ''' name is also the spelling the serializer uses for the element, so it cannot be shortened
    ''' without breaking the XML shape.
    ''' </summary>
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
    ''' custom060 ends the numbered series, which runs from 001 to 060 with no gaps. Code that walks
    ''' the slots by building names must stay inside that range.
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
    ''' editDate is declared after the numbered slots, and a setter assignment raises the
    ''' notification with "editDate" just like the others.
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
    
    ''' <summary>
    ''' editClerk is the last member of the class. Its setter raises the same notification as every
    ''' other property, so binding code can treat all sixty-three members alike.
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
    ''' Declaring the event with Implements is what lets this class satisfy INotifyPropertyChanged,
    ''' the interface that data-binding frameworks listen on.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The method is Protected, so a Partial extension or a subclass can raise notifications for
    ''' extra members. RaiseEvent does nothing when no handler is attached, so no null check is
    ''' needed before it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each call passes Me as the sender and a new PropertyChangedEventArgs carrying only the
        ' name. Handlers must read the new value from the sender, because neither the old nor the
        ' new value is included.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeIExtEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class declares no data members, so it serializes as an empty element and nothing in it
    ''' ever raises the event. The event and the helper below only keep the same notification
    ''' contract as the other data classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeIExtEByDocumentRequest
    
    ''' <summary>
    ''' With IsWrapped set to False on the message contract, this member is written directly as a
    ''' child of the SOAP body in the service namespace, not inside a wrapper element named after
    ''' the operation. Order 0 places it first.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIExtEByDocument As findAeIExtEByDocument
    
    ''' <summary>
    ''' The parameterless constructor leaves the payload as Nothing. The client helper creates
    ''' requests this way and assigns the field afterwards.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' The parameter has the same name as the field, so Me is required on the assignment below to
    ''' target the field instead of assigning the parameter to itself.
    ''' </summary>
    Public Sub New(ByVal findAeIExtEByDocument As findAeIExtEByDocument)
        MyBase.New
        Me.findAeIExtEByDocument = findAeIExtEByDocument
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class findAeIExtEByDocumentResponse
    
    ''' <summary>
    ''' XmlArrayItem writes each array entry as an aeIExtE element inside the list element.
    ''' IsNullable False means a Nothing entry is not written as an xsi:nil element. If a reply
    ''' carries no list element, the array is left as Nothing rather than empty, so callers should
    ''' check before looping.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeIExtE", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeIExtEList() As AeIExtEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor only stores the given array reference. A caller that later changes that
    ''' array's items changes the response's contents too.
    ''' </summary>
    Public Sub New(ByVal aeIExtEList() As AeIExtEType)
        MyBase.New
        Me.aeIExtEList = aeIExtEList
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Partial Public Class findAeIExtEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeIExtEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeIExtEByDocumentPortType
    
    ''' <summary>
    ''' This constructor reads the endpoint for this contract from the application configuration.
    ''' ClientBase throws if that configuration holds no matching endpoint or holds more than one
    ''' without a name to pick from.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor selects the endpoint element with the given name from configuration and
    ''' uses its binding and address unchanged.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' This constructor uses the named configuration for the binding but replaces its address with
    ''' the given URI string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' This constructor builds the client entirely from code, with no configuration, so the binding
    ''' and the address must both be complete.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' This is the interface member, and it forwards the request to the channel that ClientBase
    ''' creates and opens on first use. Communication errors and SOAP faults surface here as
    ''' exceptions, and the helpers below do not catch them.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeIExtEByDocumentPortType_findAeIExtEByDocument(ByVal request As OnlineForms.MiviRa.findAeIExtEByDocumentRequest) As OnlineForms.MiviRa.findAeIExtEByDocumentResponse Implements OnlineForms.MiviRa.findAeIExtEByDocumentPortType.findAeIExtEByDocument
        Return MyBase.Channel.findAeIExtEByDocument(request)
    End Function
    
    ''' <summary>
    ''' The parameter has a trailing 1 because, inside a VB function, the function's own name refers
    ''' to its return value, so a parameter with that name would clash. The method returns only the
    ''' record array, which can be Nothing when the reply holds no list.
    ''' </summary>
    Public Function findAeIExtEByDocument(ByVal findAeIExtEByDocument1 As OnlineForms.MiviRa.findAeIExtEByDocument) As OnlineForms.MiviRa.AeIExtEType()
        Dim inValue As OnlineForms.MiviRa.findAeIExtEByDocumentRequest = New OnlineForms.MiviRa.findAeIExtEByDocumentRequest()
        inValue.findAeIExtEByDocument = findAeIExtEByDocument1
        ' Casting Me to the port type interface sends the call through the interface member above.
        ' That is the single place where the request reaches the channel.
        Dim retVal As OnlineForms.MiviRa.findAeIExtEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeIExtEByDocumentPortType).findAeIExtEByDocument(inValue)
        ' Only the array leaves this method, and the response wrapper is discarded. An exception
        ' from the call means this line is never reached.
        Return retVal.aeIExtEList
    End Function
    
    ''' <summary>
    ''' This returns the channel's task as it is, without awaiting it, so completion and any fault
    ''' are seen by whoever awaits the result.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_findAeIExtEByDocumentPortType_findAeIExtEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeIExtEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIExtEByDocumentResponse) Implements OnlineForms.MiviRa.findAeIExtEByDocumentPortType.findAeIExtEByDocumentAsync
        Return MyBase.Channel.findAeIExtEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous helper, this returns a Task of the whole response, so an awaiting
    ''' caller must read aeIExtEList from the result itself. The parameter can reuse the bare
    ''' operation name because the function's own name ends in Async, so the two do not clash.
    ''' </summary>
    Public Function findAeIExtEByDocumentAsync(ByVal findAeIExtEByDocument As OnlineForms.MiviRa.findAeIExtEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeIExtEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeIExtEByDocumentRequest = New OnlineForms.MiviRa.findAeIExtEByDocumentRequest()
        inValue.findAeIExtEByDocument = findAeIExtEByDocument
        ' The task is returned unawaited, so the caller chooses when to wait for the reply.
        Return CType(Me,OnlineForms.MiviRa.findAeIExtEByDocumentPortType).findAeIExtEByDocumentAsync(inValue)
    End Function
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class updateAeIPoeE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This holds the record to send. It is Nothing until assigned, and nothing here checks that it
    ''' is set before the request is built.
    ''' </summary>
    Private aeIPoeEField As AeIPoeEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' This flag starts False, so the serializer leaves out the facade attribute unless a caller
    ''' sets facadeSpecified to True, even though the constructor gives facade a value.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' PURCHASING becomes the value that facade reports, but it is sent only once
        ' facadeSpecified is True. The updateAeIExtE payload below defaults to FINANCE instead.
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    ''' <summary>
    ''' Order 0 makes aeIPoeE the first child element. If further elements are added, they need
    ''' higher Order values, because the serializer requires either every member or none to carry an
    ''' Order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeIPoeE() As AeIPoeEType
        Get
            Return Me.aeIPoeEField
        End Get
        Set
            Me.aeIPoeEField = value
            Me.RaisePropertyChanged("aeIPoeE")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlAttribute makes facade an attribute of the payload element rather than a child element,
    ''' and its enum value is written by name.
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
    ''' XmlIgnore keeps this flag out of the XML. The serializer pairs it with facade by the
    ''' member-name-plus-Specified convention. Setting facade does not set this flag, so both must
    ''' be assigned for any facade value to be sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            ' Like the data setters, this raises a notification on every assignment, so a listener
            ' can see when the facade attribute is switched in or out of the message.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class updateAeIPoeERequest
    
    ''' <summary>
    ''' As with the lookup request, IsWrapped False puts this payload directly in the SOAP body
    ''' under the service namespace, with no operation wrapper around it.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeIPoeE As updateAeIPoeE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Me is needed because the parameter shares the field's name. The payload reference is stored,
    ''' not copied.
    ''' </summary>
    Public Sub New(ByVal updateAeIPoeE As updateAeIPoeE)
        MyBase.New
        Me.updateAeIPoeE = updateAeIPoeE
    End Sub
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Partial Public Class updateAeIPoeEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeIPoeEPortType)
    Implements OnlineForms.MiviRa.updateAeIPoeEPortType
    
    ''' <summary>
    ''' The constructors of this client mirror those of the lookup client and choose the endpoint
    ''' the same way: from configuration, from a named configuration with an optional address
    ''' override, or from a binding given in code.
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
    ''' The reply contract for this operation is updateAePPhsPredResponse. The synchronous helper
    ''' below reads its success member.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAeIPoeEPortType_updateAeIPoeE(ByVal request As OnlineForms.MiviRa.updateAeIPoeERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeIPoeEPortType.updateAeIPoeE
        Return MyBase.Channel.updateAeIPoeE(request)
    End Function
    
    ''' <summary>
    ''' The request is built and sent through the interface member like the lookup helper does, and
    ''' only the success value from the reply is returned. Any fault arrives as an exception instead
    ''' of a result.
    ''' </summary>
    Public Function updateAeIPoeE(ByVal updateAeIPoeE1 As OnlineForms.MiviRa.updateAeIPoeE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeIPoeERequest = New OnlineForms.MiviRa.updateAeIPoeERequest()
        inValue.updateAeIPoeE = updateAeIPoeE1
        ' The cast sends the call through the interface member above, which hands it to the
        ' channel. If that call throws, the line after it is never reached.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeIPoeEPortType).updateAeIPoeE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function MiviRa_updateAeIPoeEPortType_updateAeIPoeEAsync(ByVal request As OnlineForms.MiviRa.updateAeIPoeERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeIPoeEPortType.updateAeIPoeEAsync
        Return MyBase.Channel.updateAeIPoeEAsync(request)
    End Function
    
    ''' <summary>
    ''' This returns the Task of the full updateAePPhsPredResponse, so an awaiting caller reads
    ''' success from the result itself. The parameter can reuse the payload's name because it
    ''' differs from the function's name.
    ''' </summary>
    Public Function updateAeIPoeEAsync(ByVal updateAeIPoeE As OnlineForms.MiviRa.updateAeIPoeE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeIPoeERequest = New OnlineForms.MiviRa.updateAeIPoeERequest()
        inValue.updateAeIPoeE = updateAeIPoeE
        Return CType(Me,OnlineForms.MiviRa.updateAeIPoeEPortType).updateAeIPoeEAsync(inValue)
    End Function
End Class

<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class updateAeIExtE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This holds the external record to update. It is Nothing until assigned, and it is written as
    ''' the first child element of the payload.
    ''' </summary>
    Private aeIExtEField As AeIExtEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' As in updateAeIPoeE, this flag starts False, so the facade attribute is left out of the
    ''' message until a caller sets facadeSpecified.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' FINANCE is this payload's default facade, while the purchase-side payload defaults to
        ' PURCHASING. The default is still not sent unless facadeSpecified is True.
        Me.facadeField = FacadeType.FINANCE
    End Sub
    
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
    ''' Written as an XML attribute of the payload element, which the serializer includes or leaves
    ''' out according to facadeSpecified.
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
    ''' The serializer reads this flag only to decide whether facade appears in the XML. The flag is
    ''' never written into the XML itself.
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
    ''' This is the same helper as in the other payload classes. It raises the event with only the
    ''' property name, and does nothing when no handler is attached.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class updateAeIExtERequest
    
    ''' <summary>
    ''' IsWrapped False on this contract means the payload is serialized directly into the SOAP body
    ''' in the service namespace. Order 0 makes it the only and first body part.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeIExtE As updateAeIExtE
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' This constructor lets a caller build the request around an existing payload in one step. It
    ''' stores the reference as given, so later changes to the payload are still seen when the
    ''' request is sent.
    ''' </summary>
    Public Sub New(ByVal updateAeIExtE As updateAeIExtE)
        MyBase.New
        Me.updateAeIExtE = updateAeIExtE
    End Sub
End Class
