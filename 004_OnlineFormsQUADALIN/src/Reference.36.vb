' Calls two remote SOAP operations and defines the XML message types they exchange. Each client
' class wraps the caller's payload object in a request message and sends it through the WCF
' channel that its ClientBase owns. The synchronous wrappers unwrap only the success member of the
' shared updateAePPhsPredResponse reply, while the async wrappers return the whole reply in a
' Task. Payload classes map their properties to XML elements and attributes for XmlSerializer and
' raise PropertyChanged on every set. A facade attribute is written only when the caller also sets
' its matching facadeSpecified flag to True.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Client for the insertAeCApiPrjE operation; the contract methods are implemented under other
''' names, so public wrappers below reach them through an interface cast.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
<System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCApiPrjEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeCApiPrjEPortType)
    Implements OnlineForms.QUADALIN.insertAeCApiPrjEPortType
    
    ''' <summary>
    ''' Reads the endpoint for this contract from the application configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects the named endpoint element from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Keeps the configured binding and behaviours but replaces the address with the given URI
    ''' text.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration entry: the binding and address are both supplied in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Hidden from IntelliSense; passes the built request to the channel, which serializes it and
    ''' blocks until the reply arrives, or lets a fault, timeout or communication exception
    ''' propagate to the caller.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAeCApiPrjEPortType_insertAeCApiPrjE(ByVal request As OnlineForms.QUADALIN.insertAeCApiPrjERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeCApiPrjEPortType.insertAeCApiPrjE
        Return MyBase.Channel.insertAeCApiPrjE(request)
    End Function
    
    ''' <summary>
    ''' Wraps the payload in a request message, calls the contract method, and returns only the
    ''' success part of the reply.
    ''' </summary>
    Public Function insertAeCApiPrjE(ByVal insertAeCApiPrjE1 As OnlineForms.QUADALIN.insertAeCApiPrjE) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAeCApiPrjERequest = New OnlineForms.QUADALIN.insertAeCApiPrjERequest()
        inValue.insertAeCApiPrjE = insertAeCApiPrjE1
        ' The cast selects the interface method and so reaches the explicit implementation above;
        ' the public method of the same name takes a different parameter type.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeCApiPrjEPortType).insertAeCApiPrjE(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_insertAeCApiPrjEPortType_insertAeCApiPrjEAsync(ByVal request As OnlineForms.QUADALIN.insertAeCApiPrjERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeCApiPrjEPortType.insertAeCApiPrjEAsync
        Return MyBase.Channel.insertAeCApiPrjEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous wrapper, this returns a Task of the full response, so the caller
    ''' reads success from the awaited result itself.
    ''' </summary>
    Public Function insertAeCApiPrjEAsync(ByVal insertAeCApiPrjE As OnlineForms.QUADALIN.insertAeCApiPrjE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeCApiPrjERequest = New OnlineForms.QUADALIN.insertAeCApiPrjERequest()
        inValue.insertAeCApiPrjE = insertAeCApiPrjE
        Return CType(Me,OnlineForms.QUADALIN.insertAeCApiPrjEPortType).insertAeCApiPrjEAsync(inValue)
    End Function
End Class

''' <summary>
''' Body of the time card approval call: a key element plus a facade attribute whose field starts as
''' WORKMGT.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class approveTimeCard
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePWkaEKeyField As AePWkaEKeyType
    
    ''' <summary>
    ''' The WORKMGT default appears in the XML only when facadeSpecified is True, because
    ''' XmlSerializer treats a Boolean named facadeSpecified as the presence switch for facade.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' Starts False, so a new instance sends no facade attribute at all.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePWkaEKey() As AePWkaEKeyType
        Get
            Return Me.aePWkaEKeyField
        End Get
        Set
            Me.aePWkaEKeyField = value
            Me.RaisePropertyChanged("aePWkaEKey")
        End Set
    End Property
    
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
    ''' XmlIgnore keeps the flag itself out of the message; assigning facade does not set it, so
    ''' callers who want the attribute sent set both.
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
    ''' Runs after every assignment, even when the new value equals the old; with no subscribers
    ''' RaiseEvent does nothing.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Key that names the record to act on, carried as a single transNo attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePWkaEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private transNoField As String
    
    ''' <summary>
    ''' The schema type is integer, which has no fixed size, so the value is held as text instead of
    ''' a bounded .NET number; callers supply its digits, for example "1042".
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property transNo() As String
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' With IsWrapped set to False, the approveTimeCard element goes straight into the SOAP body with
''' no extra wrapper element around it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False)>  _
Public Class approveTimeCardRequest
    
    ''' <summary>
    ''' Order 0 fixes this member as the first element of the body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public approveTimeCard As OnlineForms.QUADALIN.approveTimeCard
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Either constructor gives the same message; the client below uses the parameterless one and
    ''' assigns the field afterwards.
    ''' </summary>
    Public Sub New(ByVal approveTimeCard As OnlineForms.QUADALIN.approveTimeCard)
        MyBase.New
        Me.approveTimeCard = approveTimeCard
    End Sub
End Class

''' <summary>
''' Client for the approveTimeCard operation, built the same way as the insert client: explicit
''' contract methods plus public wrappers that build the request message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class approveTimeCardPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.approveTimeCardPortType)
    Implements OnlineForms.QUADALIN.approveTimeCardPortType
    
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
    ''' Sends the request over the channel; the reply type is the same updateAePPhsPredResponse used
    ''' by the insert operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_approveTimeCardPortType_approveTimeCard(ByVal request As OnlineForms.QUADALIN.approveTimeCardRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.approveTimeCardPortType.approveTimeCard
        Return MyBase.Channel.approveTimeCard(request)
    End Function
    
    ''' <summary>
    ''' Blocks until the call completes and returns just the success member of the reply.
    ''' </summary>
    Public Function approveTimeCard(ByVal approveTimeCard1 As OnlineForms.QUADALIN.approveTimeCard) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.approveTimeCardRequest = New OnlineForms.QUADALIN.approveTimeCardRequest()
        inValue.approveTimeCard = approveTimeCard1
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.approveTimeCardPortType).approveTimeCard(inValue)
        Return retVal.success
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Function QUADALIN_approveTimeCardPortType_approveTimeCardAsync(ByVal request As OnlineForms.QUADALIN.approveTimeCardRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.approveTimeCardPortType.approveTimeCardAsync
        Return MyBase.Channel.approveTimeCardAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the Task of the whole reply without waiting, so exceptions surface when the Task is
    ''' awaited.
    ''' </summary>
    Public Function approveTimeCardAsync(ByVal approveTimeCard As OnlineForms.QUADALIN.approveTimeCard) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.approveTimeCardRequest = New OnlineForms.QUADALIN.approveTimeCardRequest()
        inValue.approveTimeCard = approveTimeCard
        Return CType(Me,OnlineForms.QUADALIN.approveTimeCardPortType).approveTimeCardAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload with no elements, only a facade attribute whose field starts as ASSETMGT; while
''' facadeSpecified stays False, an instance serializes as an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeAAssetE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private facadeField As FacadeType = FacadeType.ASSETMGT
    
    Private facadeFieldSpecified As Boolean
    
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
    ''' As in approveTimeCard, this flag decides whether facade is written at all.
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
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Groups an attributes element and a details element; the Order values put attributes before
''' details in the XML, and a property left as Nothing is omitted from the output.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeAAssetETypeAttributes
    
    Private detailsField As AeAAssetETypeDetails
    
    ''' <summary>
    ''' Once one element member carries an Order, XmlSerializer needs every element member of the
    ''' class to have one, so a new element added here needs Order 2 or later.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeAAssetETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeAAssetETypeDetails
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
