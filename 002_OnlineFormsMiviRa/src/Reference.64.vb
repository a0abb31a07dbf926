' Defines data classes and service clients that shape XML messages for a SOAP service and send
' them through WCF. The data classes keep each value in a private field, and each setter assigns
' the field and then raises INotifyPropertyChanged, so bound listeners hear about each assignment.
' An operation payload such as insertAeSCtrE or insertAeJPrjE is wrapped in an unwrapped
' message-contract request class and passed to the matching PortTypeClient, which sends it through
' ClientBase.Channel. The synchronous helpers then unwrap the success member of
' updateAePPhsPredResponse, while the async helpers hand back the whole response. Option Strict
' forbids implicit narrowing conversions, so the clients use an explicit CType when they cast
' themselves to their contract interface.
Option Strict On
Option Explicit On



''' <summary>
''' AnonymousType:=true maps this class to a schema type with no name of its own, so it appears in
''' XML only as the content of an enclosing element in the given namespace. DebuggerStepThrough
''' makes the debugger step over these accessors. Serializable also allows runtime binary
''' serialization of the private fields.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class holds 63 slots (contractNo, custom001 through custom060, editDate and editClerk),
    ''' all of type AttributeType. None is initialized, so each reads Nothing until it is assigned,
    ''' and XmlSerializer leaves a Nothing element out of the output.
    ''' </summary>
    Private contractNoField As AttributeType
    
    ''' <summary>
    ''' The sixty custom fields use three-digit numbering that matches their property names and the
    ''' strings passed to RaisePropertyChanged. Adding or renaming a slot means keeping the field,
    ''' the property and the string literal in step.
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
    ''' editDate is an AttributeType like the other slots, not a Date, so any date format it carries
    ''' is decided inside AttributeType.
    ''' </summary>
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' editClerk is also an AttributeType rather than a String, so it is serialized the same way as
    ''' the custom slots.
    ''' </summary>
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property contractNo() As AttributeType
        Get
            ' The getter returns the stored reference itself, so a caller who changes members of
            ' the returned AttributeType changes this object's state without any PropertyChanged
            ' being raised.
            Return Me.contractNoField
        End Get
        Set
            ' The field is assigned before the event fires, so a handler that reads contractNo
            ' inside its callback already sees the new value. Swapping these two lines would show
            ' handlers the old value.
            Me.contractNoField = value
            ' No equality check is made, so assigning the same reference twice raises
            ' PropertyChanged twice.
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            ' Reads Nothing until a value is set, because the constructor inherited from Object
            ' initializes no field.
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' The string must match the property name exactly. A typo here would announce a change
            ' to a property that does not exist, and bound controls watching custom001 would not
            ' refresh.
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            ' Like every setter here, this one raises the event on the thread that made the
            ' assignment, so UI-bound handlers must cope with setters called from worker threads.
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            ' The property name string is the only link between this setter and its listeners.
            ' Copying a setter block without changing the literal would make custom026 report
            ' changes under another name.
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' custom060 is the last numbered slot. The setters share no logic beyond
            ' RaisePropertyChanged, so a new slot needs its own field, property and literal.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' Raised under the name "editDate". Nothing here updates editDate or editClerk when
            ' another slot changes; callers fill them in themselves.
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
            ' Same pattern as the other slots: assign, then notify with the literal "editClerk".
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Implements the interface event directly. Handlers attached here run synchronously inside the
    ''' setter that triggered them, so a handler that throws makes that property assignment throw
    ''' after the field has already changed.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that derived classes can raise notifications for their own members. VB's
    ''' RaiseEvent does nothing when no handler is attached, so setters work on objects that have no
    ''' subscribers. Each call allocates a new PropertyChangedEventArgs.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender passed is Me, so a handler shared across several instances can tell them
        ' apart by the sender argument.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSCtrEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSCtrEUdfTypeDetails declares no data members, so an instance serializes as an empty
    ''' element. The event exists to satisfy the interface, and nothing in this class calls
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Kept identical to the helper in the other data classes, so any member added later can
        ' notify in the same way.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeSCtrERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeSCtrE As OnlineForms.MiviRa.insertAeSCtrE
    
    '''<remarks/>
    Public Sub New()
        ' IsWrapped:=false means the single body member is written directly as the SOAP body's
        ' child, with no wrapper element named after the request class. This constructor leaves
        ' insertAeSCtrE as Nothing, so the caller assigns it before the request is sent.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeSCtrE As OnlineForms.MiviRa.insertAeSCtrE)
        MyBase.New
        ' Stores the reference passed in. Later changes to that payload object are still visible
        ' in this request until it is serialized.
        Me.insertAeSCtrE = insertAeSCtrE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeSCtrEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeSCtrEPortType)
    Implements OnlineForms.MiviRa.insertAeSCtrEPortType
    
    '''<remarks/>
    Public Sub New()
        ' With no arguments, ClientBase looks up the endpoint for the insertAeSCtrEPortType
        ' contract in the application configuration. It throws if no matching endpoint, or more
        ' than one, is configured.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Chooses a named endpoint element from configuration, which is needed when several
        ' endpoints exist for the same contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' The binding and behaviours still come from the named configuration entry, but the string
        ' address replaces the configured address. This lets one configuration serve several
        ' servers.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Same as the string overload, but takes a ready-built EndpointAddress, so headers or
        ' identity set on it are used as well.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Builds the client entirely in code, so no configuration file entry is needed. The caller
        ' takes over choosing a binding that matches the service.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeSCtrEPortType_insertAeSCtrE(ByVal request As OnlineForms.MiviRa.insertAeSCtrERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeSCtrEPortType.insertAeSCtrE
        ' Explicit implementation of the contract operation, hidden from IntelliSense by
        ' EditorBrowsable Advanced. It forwards the whole request to Channel, which ClientBase
        ' creates and opens on first use. A faulted channel makes this call and later calls on the
        ' same client throw.
        Return MyBase.Channel.insertAeSCtrE(request)
    End Function
    
    '''<remarks/>
    Public Function insertAeSCtrE(ByVal insertAeSCtrE1 As OnlineForms.MiviRa.insertAeSCtrE) As OnlineForms.MiviRa.success
        ' The convenience overload takes the bare payload and builds the message-contract wrapper,
        ' so callers never touch insertAeSCtrERequest.
        Dim inValue As OnlineForms.MiviRa.insertAeSCtrERequest = New OnlineForms.MiviRa.insertAeSCtrERequest()
        inValue.insertAeSCtrE = insertAeSCtrE1
        ' The cast is needed because the contract method is implemented under the name
        ' MiviRa_insertAeSCtrEPortType_insertAeSCtrE. Calling through the interface dispatches to
        ' that method and then on to the channel, while Option Strict requires the conversion to
        ' be written out.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeSCtrEPortType).insertAeSCtrE(inValue)
        ' Only the success member is returned and the rest of the response is dropped. A Nothing
        ' response here would throw NullReferenceException rather than return Nothing.
        Return retVal.success
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeSCtrEPortType_insertAeSCtrEAsync(ByVal request As OnlineForms.MiviRa.insertAeSCtrERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeSCtrEPortType.insertAeSCtrEAsync
        ' Returns the channel's Task without awaiting it. Transport and SOAP faults surface when
        ' the caller awaits or reads the Task, not at this call.
        Return MyBase.Channel.insertAeSCtrEAsync(request)
    End Function
    
    '''<remarks/>
    Public Function insertAeSCtrEAsync(ByVal insertAeSCtrE As OnlineForms.MiviRa.insertAeSCtrE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        ' Unlike the synchronous helper, the async helper returns the whole
        ' updateAePPhsPredResponse, so callers read .success themselves after awaiting.
        Dim inValue As OnlineForms.MiviRa.insertAeSCtrERequest = New OnlineForms.MiviRa.insertAeSCtrERequest()
        inValue.insertAeSCtrE = insertAeSCtrE
        ' Goes through the interface for the same reason as the synchronous path: the implementing
        ' method carries a different public name.
        Return CType(Me,OnlineForms.MiviRa.insertAeSCtrEPortType).insertAeSCtrEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeJPrjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' aeJPrjE is written as the first child element (Order:=0) of the insertAeJPrjE element, and
    ''' it stays Nothing until set.
    ''' </summary>
    Private aeJPrjEField As AeJPrjEType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Starts False. XmlSerializer reads this flag to decide whether the facade attribute is
    ''' written at all.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' The constructor runs before XmlSerializer fills properties during deserialization, so a
    ''' message that omits the facade attribute still leaves facade at its default.
    ''' </summary>
    Public Sub New()
        MyBase.New
        ' Although WORKMGT is set here, facadeSpecified stays False, so a freshly built object
        ' sends no facade attribute. For example, after New the XML has no facade, but after
        ' setting facadeSpecified = True the WORKMGT value is written.
        Me.facadeField = FacadeType.WORKMGT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeJPrjE() As AeJPrjEType
        Get
            Return Me.aeJPrjEField
        End Get
        Set
            Me.aeJPrjEField = value
            ' Raised after the field update, so a handler sees the new payload when it reads
            ' aeJPrjE.
            Me.RaisePropertyChanged("aeJPrjE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Returns WORKMGT unless it has been changed, whether or not the value will actually
            ' be serialized.
            Return Me.facadeField
        End Get
        Set
            ' Setting facade does not set facadeSpecified. A caller who changes facade but leaves
            ' the flag False still sends no facade attribute.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. By XmlSerializer's Specified convention,
            ' it controls whether facade is emitted, and it is set to True on deserialization when
            ' the attribute is present.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' This raises its own notification, separate from facade, so a listener that cares
            ' whether facade will be sent must watch both names.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers run synchronously inside each setter, including setters that XmlSerializer calls
    ''' while reading a message.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent is a no-op with no subscribers, so objects created only for serialization
        ' raise no events that anyone observes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeJPrjERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeJPrjE As OnlineForms.MiviRa.insertAeJPrjE
    
    '''<remarks/>
    Public Sub New()
        ' Same unwrapped message contract as insertAeSCtrERequest: the insertAeJPrjE payload
        ' becomes the body's direct child, and after this constructor it is Nothing until
        ' assigned.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeJPrjE As OnlineForms.MiviRa.insertAeJPrjE)
        MyBase.New
        ' Keeps the caller's payload reference, so changes made to it before sending are included
        ' in the message.
        Me.insertAeJPrjE = insertAeJPrjE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeJPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAeJPrjEPortType)
    Implements OnlineForms.MiviRa.insertAeJPrjEPortType
    
    '''<remarks/>
    Public Sub New()
        ' Requires exactly one configured endpoint for insertAeJPrjEPortType, as ClientBase
        ' resolves it from configuration.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Picks the endpoint entry by its name in configuration.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Uses the configured binding but sends to the given address string instead of the
        ' configured one.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Like the string overload, with an EndpointAddress object that can also carry identity
        ' and headers.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Fully programmatic setup with no configuration lookup, so the binding must match what
        ' the service expects.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeJPrjEPortType_insertAeJPrjE(ByVal request As OnlineForms.MiviRa.insertAeJPrjERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAeJPrjEPortType.insertAeJPrjE
        ' The explicit contract implementation simply forwards to the lazily opened Channel, and
        ' any fault in the call is thrown from here.
        Return MyBase.Channel.insertAeJPrjE(request)
    End Function
    
    '''<remarks/>
    Public Function insertAeJPrjE(ByVal insertAeJPrjE1 As OnlineForms.MiviRa.insertAeJPrjE) As OnlineForms.MiviRa.success
        ' The public helper wraps the bare payload in the message-contract request before
        ' dispatching.
        Dim inValue As OnlineForms.MiviRa.insertAeJPrjERequest = New OnlineForms.MiviRa.insertAeJPrjERequest()
        inValue.insertAeJPrjE = insertAeJPrjE1
        ' The interface cast routes the call to MiviRa_insertAeJPrjEPortType_insertAeJPrjE. The
        ' response type is the same updateAePPhsPredResponse used by the insertAeSCtrE client.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.insertAeJPrjEPortType).insertAeJPrjE(inValue)
        ' Only success is handed back, and a Nothing response raises NullReferenceException here.
        Return retVal.success
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_insertAeJPrjEPortType_insertAeJPrjEAsync(ByVal request As OnlineForms.MiviRa.insertAeJPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAeJPrjEPortType.insertAeJPrjEAsync
        ' Returns the channel's Task as is, so faults appear when it is awaited.
        Return MyBase.Channel.insertAeJPrjEAsync(request)
    End Function
    
    '''<remarks/>
    Public Function insertAeJPrjEAsync(ByVal insertAeJPrjE As OnlineForms.MiviRa.insertAeJPrjE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        ' Builds a request the same way as the synchronous helper, but the caller gets the full
        ' response Task and must read success after awaiting.
        Dim inValue As OnlineForms.MiviRa.insertAeJPrjERequest = New OnlineForms.MiviRa.insertAeJPrjERequest()
        inValue.insertAeJPrjE = insertAeJPrjE
        Return CType(Me,OnlineForms.MiviRa.insertAeJPrjEPortType).insertAeJPrjEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSComEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The query payload, written first (Order:=0) inside findAeSComEByDocument. It is Nothing
    ''' until set, in which case no element is written.
    ''' </summary>
    Private aeSComEField As AeSComEType
    
    ''' <summary>
    ''' An array of sort entries. It starts as Nothing, and XmlSerializer writes no list element for
    ''' a Nothing array, while an empty array produces an empty list element.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' The default assigned in the constructor differs from the other class: SPACE here against
    ''' WORKMGT in insertAeJPrjE.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' False by default, so the SPACE default is not sent unless this flag is set to True.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Sets SPACE as the in-memory default only. With facadeSpecified False the request carries
        ' no facade attribute, as in insertAeJPrjE.
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSComE() As AeSComEType
        Get
            Return Me.aeSComEField
        End Get
        Set
            Me.aeSComEField = value
            Me.RaisePropertyChanged("aeSComE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            ' Returns the array reference itself. Changing or replacing elements through it raises
            ' no PropertyChanged, because only assigning a new array to the property notifies.
            Return Me.listField
        End Get
        Set
            ' XmlArray Order:=1 puts the list after aeSComE, and each element is written as a
            ' sortOrder child. Storing the array reference means the caller's later changes to its
            ' elements show up in the next serialization.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Reads SPACE unless it has been changed, independent of whether it will be
            ' serialized.
            Return Me.facadeField
        End Get
        Set
            ' As in insertAeJPrjE, facadeSpecified must also be set to True for this value to
            ' reach the XML.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' Hidden from XML. XmlSerializer consults it before writing facade and sets it when
            ' reading a message that has the attribute.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Notifications for aeSComE, list, facade and facadeSpecified all arrive through this single
    ''' event, and handlers tell them apart by PropertyName.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Allocates a new PropertyChangedEventArgs on each call, and does nothing when no handler
        ' is attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
