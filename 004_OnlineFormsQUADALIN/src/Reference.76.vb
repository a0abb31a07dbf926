' Defines the XML data shapes and a WCF client proxy for one insert operation of a SOAP service,
' plus the types for a find request. Every data class keeps its values in private fields, and each
' setter raises INotifyPropertyChanged through that class's own RaisePropertyChanged helper. The
' public insert methods on the client wrap a payload in the unwrapped request message. They send
' it through the explicit contract implementation over the ClientBase channel and return either
' the reply's success member or the whole reply task. findAeSPriCByDocument nests an AeSPriCType,
' which pairs attributes with details. Beside it sit a sort list and a facade attribute that
' reaches the XML only when facadeSpecified is set.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Holds a flat record of AttributeType values: transNo, sixty numbered custom slots, editDate and
''' editClerk. AnonymousType true means the schema declares this type inline inside its parent
''' element, so it has no global type name. Its elements belong to the service namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every backing field starts as Nothing, and no constructor or property creates a default
    ''' AttributeType. Code that reads a property must handle Nothing for any value the service did
    ''' not send.
    ''' </summary>
    Private transNoField As AttributeType
    
    ''' <summary>
    ''' custom001Field through custom060Field form a fixed run of sixty slots of the same type. Each
    ''' slot is read and written only through its matching customNNN property.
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
    ''' editDate is typed AttributeType, not Date, so this class does no date parsing or validation
    ''' of its own.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' No property in this class carries an XmlElement Order. If one property gets an Order, the
    ''' XmlSerializer requires all the others to have one too, or it rejects the type.
    ''' </summary>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            ' The field is stored before the event fires, so a handler that reads transNo in
            ' response already sees the new value.
            Me.transNoField = value
            ' Fires on every assignment, even when the new value is the same reference as the old
            ' one, because the setter compares nothing.
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    ''' <summary>
    ''' Each customNNN property follows this pattern. The string passed to RaisePropertyChanged must
    ''' match the property name exactly, because data-binding listeners look the property up by that
    ''' text.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' When copying one slot block to edit another, update both the field name and the
            ' literal. A stale literal would notify listeners about the wrong property while this
            ' one goes unreported.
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
    
    ''' <summary>
    ''' custom020 falls in the middle of the run. Nothing ties it to its neighbours; every slot is
    ''' independent and may be Nothing while others hold values.
    ''' </summary>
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
    ''' custom060 closes the numbered run. The class has no indexer or lookup by number, so code
    ''' that needs a slot by its index must pick the property itself.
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
    ''' Despite the name, this property holds whatever AttributeType the service or caller supplies.
    ''' The class neither checks nor stamps an edit time.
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
    ''' Like editDate, editClerk is stored as given, with no value filled in by this class.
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
    ''' Listeners subscribe here. With no subscribers, VB's RaiseEvent does nothing, so setters stay
    ''' cheap when nothing is bound.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can report changes to its own properties. It builds a new
    ''' PropertyChangedEventArgs on each call and runs handlers synchronously on the setter's
    ''' thread.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries no data members, only the change-notification plumbing. When read from XML it keeps none
''' of the element's children, because the XmlSerializer skips content it has no member for instead
''' of failing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlCommMeterInvUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declared to satisfy INotifyPropertyChanged, though with no properties the class never raises
    ''' it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Kept for symmetry with the other data classes; nothing in this class calls it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Message contract for the insert call. With IsWrapped false, the SOAP body carries the
''' insertAeUtlCommMeterInv element directly, without an extra element named after the operation
''' around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeUtlCommMeterInvRequest
    
    ''' <summary>
    ''' Order 0 makes this the first body part, and it is the only one here. It is written in the
    ''' service namespace, so a mismatch with the service's namespace would leave the element
    ''' unrecognized.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeUtlCommMeterInv As insertAeUtlCommMeterInv
    
    ''' <summary>
    ''' Leaves the payload Nothing. Both client wrapper methods use this constructor and then assign
    ''' the payload before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Convenience constructor that sets the payload in one step. It is equivalent to the
    ''' parameterless constructor followed by assigning the field.
    ''' </summary>
    Public Sub New(ByVal insertAeUtlCommMeterInv As insertAeUtlCommMeterInv)
        MyBase.New
        Me.insertAeUtlCommMeterInv = insertAeUtlCommMeterInv
    End Sub
End Class

''' <summary>
''' Proxy for the insert contract. ClientBase supplies the channel, built from the binding and
''' address chosen by whichever constructor is used. The class implements the contract itself, so
''' each call can go through the interface.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeUtlCommMeterInvPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeUtlCommMeterInvPortType)
    Implements OnlineForms.QUADALIN.insertAeUtlCommMeterInvPortType
    
    ''' <summary>
    ''' Uses the one endpoint in configuration whose contract is insertAeUtlCommMeterInvPortType.
    ''' ClientBase throws if it finds no such endpoint or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the configured endpoint by its name attribute, which settles the ambiguity when
    ''' several endpoints share the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named endpoint's binding and behaviours but replaces its address with
    ''' remoteAddress, given here as a string.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Same as the previous overload, with the address given as an EndpointAddress, which can also
    ''' carry identity and headers.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the endpoint entirely in code from the given binding and address, without reading
    ''' endpoint configuration.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the contract operation under a long name, so normal callers use the simpler
    ''' overload below. It passes an already-built request message straight to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_insertAeUtlCommMeterInvPortType_insertAeUtlCommMeterInv(ByVal request As insertAeUtlCommMeterInvRequest) As updateAePPhsPredResponse Implements insertAeUtlCommMeterInvPortType.insertAeUtlCommMeterInv
        ' The remote call happens here. Transport, timeout or SOAP fault errors come out of the
        ' channel as exceptions and reach the caller unchanged.
        Return MyBase.Channel.insertAeUtlCommMeterInv(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call: it wraps the payload, sends it, and hands back only the
    ''' reply's success member.
    ''' </summary>
    Public Function insertAeUtlCommMeterInv(ByVal insertAeUtlCommMeterInv1 As insertAeUtlCommMeterInv) As success
        Dim inValue As insertAeUtlCommMeterInvRequest = New insertAeUtlCommMeterInvRequest()
        inValue.insertAeUtlCommMeterInv = insertAeUtlCommMeterInv1
        ' The cast to the interface is needed because Me.insertAeUtlCommMeterInv would resolve to
        ' this wrapper overload. Through the interface, the call reaches the contract method above
        ' that takes the request message.
        Dim retVal As updateAePPhsPredResponse = CType(Me,insertAeUtlCommMeterInvPortType).insertAeUtlCommMeterInv(inValue)
        ' The caller receives the success member rather than the reply object.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the contract operation. It returns the channel's task without awaiting
    ''' it, so exceptions appear when the task is awaited.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
    Public Function QUADALIN_insertAeUtlCommMeterInvPortType_insertAeUtlCommMeterInvAsync(ByVal request As insertAeUtlCommMeterInvRequest) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse) Implements insertAeUtlCommMeterInvPortType.insertAeUtlCommMeterInvAsync
        Return MyBase.Channel.insertAeUtlCommMeterInvAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole reply task. Callers read success
    ''' themselves after awaiting it.
    ''' </summary>
    Public Function insertAeUtlCommMeterInvAsync(ByVal insertAeUtlCommMeterInv As insertAeUtlCommMeterInv) As System.Threading.Tasks.Task(Of updateAePPhsPredResponse)
        Dim inValue As insertAeUtlCommMeterInvRequest = New insertAeUtlCommMeterInvRequest()
        ' The parameter shares its name with its type. Inside this method the name refers to the
        ' argument, which is copied into the request message.
        inValue.insertAeUtlCommMeterInv = insertAeUtlCommMeterInv
        ' Goes through the interface for the same reason as the synchronous call, so that the
        ' contract's async method is chosen.
        Return CType(Me,insertAeUtlCommMeterInvPortType).insertAeUtlCommMeterInvAsync(inValue)
    End Function
End Class

''' <summary>
''' Request body element made of an AeSPriCType sample, a list of SortObjectType entries, and a
''' facade value sent as an XML attribute. Because AnonymousType is true, its shape is declared
''' inline in the schema.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSPriCByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. If it stays Nothing, no aeSPriC element is written.
    ''' </summary>
    Private aeSPriCField As AeSPriCType
    
    ''' <summary>
    ''' Holds the sort entries in the order they are to be serialized. An empty array and Nothing
    ''' are distinct values to the serializer.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Given a value by the constructor, but only sent when facadeFieldSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Companion flag for the serializer. facade is written only while this is True, and on reading
    ''' it becomes True when the attribute was present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Starts facade at SPACE, but facadeSpecified stays False. Unless the caller sets the flag,
    ''' the attribute is left out of the XML, and SPACE matters only to local code.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    ''' <summary>
    ''' Orders 0 and 1 fix aeSPriC before list in the element sequence. facade needs no Order
    ''' because it is an attribute rather than an element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSPriC() As AeSPriCType
        Get
            Return Me.aeSPriCField
        End Get
        Set
            Me.aeSPriCField = value
            Me.RaisePropertyChanged("aeSPriC")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a wrapper element named list that holds one sortOrder element per entry.
    ''' IsNullable false means Nothing entries are not written as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            ' Stores the array reference as given. Later edits to individual items in the array
            ' raise no PropertyChanged, because only this setter fires the event.
            Me.listField = value
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an attribute of the findAeSPriCByDocument element, not as a child element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Setting facade does not touch facadeSpecified. Both must be set for a value, SPACE
            ' included, to reach the XML.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still reads it by its
    ''' Specified-suffix name to decide whether facade is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            ' Raises its own notification, separate from facade, so a binding to facade alone does
            ' not learn when the flag changes.
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Same synchronous notification helper as the other data classes; each class keeps its own
    ''' copy.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named schema type, unlike the anonymous ones around it. It pairs an attributes part with a
''' details part in a fixed element order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPriCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Starts as Nothing. Each part is replaced as a whole, so editing members of the object it
    ''' holds does not raise this class's event.
    ''' </summary>
    Private attributesField As AeSPriCTypeAttributes
    
    Private detailsField As AeSPriCTypeDetails
    
    ''' <summary>
    ''' Order 0 and the Order 1 on details must both stay. Dropping one while keeping the other
    ''' makes the XmlSerializer reject the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSPriCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' Second in the sequence. A reply that sends details before attributes would not bind in this
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSPriCTypeDetails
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
''' Flat record of seven AttributeType slots. As an anonymous type, it exists only as the attributes
''' element inside AeSPriCType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSPriCTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All seven fields start as Nothing and are only filled by a setter or by deserialization.
    ''' </summary>
    Private priCodeField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private activeField As AttributeType
    
    Private dueHoursField As AttributeType
    
    Private priColorField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' No Order attributes appear here. Adding one to a single property would force Order onto all
    ''' seven.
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
    
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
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
    ''' dueHours is an AttributeType like the rest, so this class applies no numeric conversion or
    ''' range check to it.
    ''' </summary>
    Public Property dueHours() As AttributeType
        Get
            Return Me.dueHoursField
        End Get
        Set
            Me.dueHoursField = value
            Me.RaisePropertyChanged("dueHours")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored and reported like the other slots, with no check on its content.
    ''' </summary>
    Public Property priColor() As AttributeType
        Get
            Return Me.priColorField
        End Get
        Set
            Me.priColorField = value
            Me.RaisePropertyChanged("priColor")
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Details part of AeSPriCType. It holds only one list of AeSPrsDType records.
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
    ''' Starts as Nothing. The array reference is replaced whole through the property, never edited
    ''' in place by this class.
    ''' </summary>
    Private aeSPrsDListField() As AeSPrsDType
    
    ''' <summary>
    ''' Without an XmlArray attribute, the wrapper element takes the property name aeSPrsDList, and
    ''' each item becomes an aeSPrsD element. IsNullable false means Nothing items are not written
    ''' as nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSPrsD", IsNullable:=false)>  _
    Public Property aeSPrsDList() As AeSPrsDType()
        Get
            Return Me.aeSPrsDListField
        End Get
        Set
            ' Replacing the array raises the event once. Edits to items inside the array raise
            ' nothing here.
            Me.aeSPrsDListField = value
            Me.RaisePropertyChanged("aeSPrsDList")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Synchronous notification helper, used only by the aeSPrsDList setter in this class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
