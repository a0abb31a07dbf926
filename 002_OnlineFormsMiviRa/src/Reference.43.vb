' Option Strict and Option Explicit force every variable to be declared and every narrowing
' conversion to be written out, as in the CType casts to the port interfaces below. The file
' defines XML data classes and WCF clients for the findAeSFndCByDocument and templateAePlanProE
' operations, plus the findAeSSecCByKey request shape. The data classes map to one XML namespace
' through XmlSerializer. Every property setter stores its value and then calls the class's own
' RaisePropertyChanged helper. Each client wraps the caller's argument in an unwrapped
' message-contract request, sends it over the channel ClientBase opens for the port interface, and
' returns either the unpacked payload (synchronous form) or a task of the whole response (async
' form).
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization



''' <summary>
''' AnonymousType:=true maps the class to an XML type with no schema name of its own, so it appears
''' only as the inline content of an enclosing element. DebuggerStepThrough makes the debugger step
''' over its accessors. Serializable permits runtime serialization in addition to XmlSerializer.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Serializable()>  _
Public Class AeSFndDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field here is AttributeType and none is marked as an XML attribute, so XmlSerializer
    ''' maps each one to a child element named after its property. A field left as Nothing is
    ''' omitted from the output rather than written as an empty element.
    ''' </summary>
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' The budget fields form a grid. The prefixes beginBud, budget, actual, priorYear, encumber,
    ''' reserve and reconcile each combine with the suffixes Lab, Mat, Eqp, Oth and Tot. The
    ''' reserve, reconcile and several Tot fields are declared further down.
    ''' </summary>
    Private beginBudLabField As AttributeType
    
    Private budgetLabField As AttributeType
    
    Private actualLabField As AttributeType
    
    Private priorYearLabField As AttributeType
    
    Private encumberLabField As AttributeType
    
    Private beginBudMatField As AttributeType
    
    Private budgetMatField As AttributeType
    
    Private actualMatField As AttributeType
    
    Private priorYearMatField As AttributeType
    
    Private encumberMatField As AttributeType
    
    Private beginBudEqpField As AttributeType
    
    Private budgetEqpField As AttributeType
    
    Private actualEqpField As AttributeType
    
    Private priorYearEqpField As AttributeType
    
    Private encumberEqpField As AttributeType
    
    Private beginBudOthField As AttributeType
    
    Private budgetOthField As AttributeType
    
    Private actualOthField As AttributeType
    
    Private priorYearOthField As AttributeType
    
    Private encumberOthField As AttributeType
    
    Private otherYnField As AttributeType
    
    Private reserveLabField As AttributeType
    
    Private reserveMatField As AttributeType
    
    Private reserveEqpField As AttributeType
    
    Private reserveOthField As AttributeType
    
    Private reserveTotField As AttributeType
    
    ''' <summary>
    ''' Nothing in the class sums values: each Tot field is stored and sent exactly as assigned,
    ''' independent of its Lab, Mat, Eqp and Oth siblings, so keeping totals consistent is the
    ''' caller's job.
    ''' </summary>
    Private actualTotField As AttributeType
    
    Private encumberTotField As AttributeType
    
    Private beginBudTotField As AttributeType
    
    Private budgetTotField As AttributeType
    
    Private priorYearTotField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are AttributeType like the amounts, so any date or text formatting
    ''' comes from AttributeType and not from this class.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private reconcileLabField As AttributeType
    
    Private reconcileMatField As AttributeType
    
    Private reconcileEqpField As AttributeType
    
    Private reconcileOthField As AttributeType
    
    Private reconcileTotField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property fundingCode() As AttributeType
        Get
            ' The getter returns the stored reference with no lazy creation, so the value is
            ' Nothing until a caller or the deserializer sets it.
            Return Me.fundingCodeField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads fundingCode
            ' back sees the new value. There is no equality check, so assigning the same instance
            ' again still raises PropertyChanged.
            Me.fundingCodeField = value
            ' The string must match the property name exactly. If the property is renamed without
            ' updating this literal, listeners filtering on the new name will never see the
            ' change.
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            ' The same store-then-notify pattern repeats for every property in this class, each
            ' passing its own property name.
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property beginBudLab() As AttributeType
        Get
            Return Me.beginBudLabField
        End Get
        Set
            Me.beginBudLabField = value
            Me.RaisePropertyChanged("beginBudLab")
        End Set
    End Property
    
    '''<remarks/>
    Public Property budgetLab() As AttributeType
        Get
            Return Me.budgetLabField
        End Get
        Set
            Me.budgetLabField = value
            Me.RaisePropertyChanged("budgetLab")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualLab() As AttributeType
        Get
            Return Me.actualLabField
        End Get
        Set
            Me.actualLabField = value
            Me.RaisePropertyChanged("actualLab")
        End Set
    End Property
    
    '''<remarks/>
    Public Property priorYearLab() As AttributeType
        Get
            Return Me.priorYearLabField
        End Get
        Set
            Me.priorYearLabField = value
            Me.RaisePropertyChanged("priorYearLab")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encumberLab() As AttributeType
        Get
            Return Me.encumberLabField
        End Get
        Set
            Me.encumberLabField = value
            Me.RaisePropertyChanged("encumberLab")
        End Set
    End Property
    
    '''<remarks/>
    Public Property beginBudMat() As AttributeType
        Get
            Return Me.beginBudMatField
        End Get
        Set
            Me.beginBudMatField = value
            Me.RaisePropertyChanged("beginBudMat")
        End Set
    End Property
    
    '''<remarks/>
    Public Property budgetMat() As AttributeType
        Get
            Return Me.budgetMatField
        End Get
        Set
            Me.budgetMatField = value
            Me.RaisePropertyChanged("budgetMat")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualMat() As AttributeType
        Get
            Return Me.actualMatField
        End Get
        Set
            Me.actualMatField = value
            Me.RaisePropertyChanged("actualMat")
        End Set
    End Property
    
    '''<remarks/>
    Public Property priorYearMat() As AttributeType
        Get
            Return Me.priorYearMatField
        End Get
        Set
            Me.priorYearMatField = value
            Me.RaisePropertyChanged("priorYearMat")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encumberMat() As AttributeType
        Get
            Return Me.encumberMatField
        End Get
        Set
            Me.encumberMatField = value
            Me.RaisePropertyChanged("encumberMat")
        End Set
    End Property
    
    '''<remarks/>
    Public Property beginBudEqp() As AttributeType
        Get
            Return Me.beginBudEqpField
        End Get
        Set
            Me.beginBudEqpField = value
            Me.RaisePropertyChanged("beginBudEqp")
        End Set
    End Property
    
    '''<remarks/>
    Public Property budgetEqp() As AttributeType
        Get
            Return Me.budgetEqpField
        End Get
        Set
            Me.budgetEqpField = value
            Me.RaisePropertyChanged("budgetEqp")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualEqp() As AttributeType
        Get
            Return Me.actualEqpField
        End Get
        Set
            Me.actualEqpField = value
            Me.RaisePropertyChanged("actualEqp")
        End Set
    End Property
    
    '''<remarks/>
    Public Property priorYearEqp() As AttributeType
        Get
            Return Me.priorYearEqpField
        End Get
        Set
            Me.priorYearEqpField = value
            Me.RaisePropertyChanged("priorYearEqp")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encumberEqp() As AttributeType
        Get
            Return Me.encumberEqpField
        End Get
        Set
            Me.encumberEqpField = value
            Me.RaisePropertyChanged("encumberEqp")
        End Set
    End Property
    
    '''<remarks/>
    Public Property beginBudOth() As AttributeType
        Get
            Return Me.beginBudOthField
        End Get
        Set
            Me.beginBudOthField = value
            Me.RaisePropertyChanged("beginBudOth")
        End Set
    End Property
    
    '''<remarks/>
    Public Property budgetOth() As AttributeType
        Get
            Return Me.budgetOthField
        End Get
        Set
            Me.budgetOthField = value
            Me.RaisePropertyChanged("budgetOth")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualOth() As AttributeType
        Get
            Return Me.actualOthField
        End Get
        Set
            Me.actualOthField = value
            Me.RaisePropertyChanged("actualOth")
        End Set
    End Property
    
    '''<remarks/>
    Public Property priorYearOth() As AttributeType
        Get
            Return Me.priorYearOthField
        End Get
        Set
            Me.priorYearOthField = value
            Me.RaisePropertyChanged("priorYearOth")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encumberOth() As AttributeType
        Get
            Return Me.encumberOthField
        End Get
        Set
            Me.encumberOthField = value
            Me.RaisePropertyChanged("encumberOth")
        End Set
    End Property
    
    '''<remarks/>
    Public Property otherYn() As AttributeType
        Get
            Return Me.otherYnField
        End Get
        Set
            Me.otherYnField = value
            Me.RaisePropertyChanged("otherYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reserveLab() As AttributeType
        Get
            Return Me.reserveLabField
        End Get
        Set
            Me.reserveLabField = value
            Me.RaisePropertyChanged("reserveLab")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reserveMat() As AttributeType
        Get
            Return Me.reserveMatField
        End Get
        Set
            Me.reserveMatField = value
            Me.RaisePropertyChanged("reserveMat")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reserveEqp() As AttributeType
        Get
            Return Me.reserveEqpField
        End Get
        Set
            Me.reserveEqpField = value
            Me.RaisePropertyChanged("reserveEqp")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reserveOth() As AttributeType
        Get
            Return Me.reserveOthField
        End Get
        Set
            Me.reserveOthField = value
            Me.RaisePropertyChanged("reserveOth")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reserveTot() As AttributeType
        Get
            Return Me.reserveTotField
        End Get
        Set
            Me.reserveTotField = value
            Me.RaisePropertyChanged("reserveTot")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualTot() As AttributeType
        Get
            Return Me.actualTotField
        End Get
        Set
            Me.actualTotField = value
            Me.RaisePropertyChanged("actualTot")
        End Set
    End Property
    
    '''<remarks/>
    Public Property encumberTot() As AttributeType
        Get
            Return Me.encumberTotField
        End Get
        Set
            Me.encumberTotField = value
            Me.RaisePropertyChanged("encumberTot")
        End Set
    End Property
    
    '''<remarks/>
    Public Property beginBudTot() As AttributeType
        Get
            Return Me.beginBudTotField
        End Get
        Set
            Me.beginBudTotField = value
            Me.RaisePropertyChanged("beginBudTot")
        End Set
    End Property
    
    '''<remarks/>
    Public Property budgetTot() As AttributeType
        Get
            Return Me.budgetTotField
        End Get
        Set
            Me.budgetTotField = value
            Me.RaisePropertyChanged("budgetTot")
        End Set
    End Property
    
    '''<remarks/>
    Public Property priorYearTot() As AttributeType
        Get
            Return Me.priorYearTotField
        End Get
        Set
            Me.priorYearTotField = value
            Me.RaisePropertyChanged("priorYearTot")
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
    Public Property reconcileLab() As AttributeType
        Get
            Return Me.reconcileLabField
        End Get
        Set
            Me.reconcileLabField = value
            Me.RaisePropertyChanged("reconcileLab")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reconcileMat() As AttributeType
        Get
            Return Me.reconcileMatField
        End Get
        Set
            Me.reconcileMatField = value
            Me.RaisePropertyChanged("reconcileMat")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reconcileEqp() As AttributeType
        Get
            Return Me.reconcileEqpField
        End Get
        Set
            Me.reconcileEqpField = value
            Me.RaisePropertyChanged("reconcileEqp")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reconcileOth() As AttributeType
        Get
            Return Me.reconcileOthField
        End Get
        Set
            Me.reconcileOthField = value
            Me.RaisePropertyChanged("reconcileOth")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reconcileTot() As AttributeType
        Get
            Return Me.reconcileTotField
        End Get
        Set
            Me.reconcileTotField = value
            Me.RaisePropertyChanged("reconcileTot")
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
    ''' VB backs this event with a hidden field named PropertyChangedEvent, which
    ''' RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that only this class and classes derived from it can raise the event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means that a handler detached on another thread
        ' between the check and the call cannot make the invocation hit Nothing.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the method returns without allocating anything, so a setter costs
        ' only a field write.
        If (Not (propertyChanged) Is Nothing) Then
            ' A new PropertyChangedEventArgs is built on each call, with this instance as the
            ' sender.
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' AeSFndDTypeDetails declares no data members, only change-notification plumbing. XmlSerializer
''' therefore binds no child content to it, and any child elements received are not kept on the
''' object.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Serializable()>  _
Public Class AeSFndDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Nothing in this class calls the helper, because it has no setters; it is available only to
    ''' derived classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFndCByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSFndCByDocument As findAeSFndCByDocument
    
    '''<remarks/>
    Public Sub New()
        ' IsWrapped:=false on the class makes the single body member the root element of the
        ' message body, with no operation-named wrapper around it. The parameterless constructor
        ' leaves that member Nothing, so it must be assigned before sending, as the client does.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeSFndCByDocument As findAeSFndCByDocument)
        MyBase.New
        ' Stores the caller's reference as given, so later changes to the argument object are
        ' visible in this request until it is serialized.
        Me.findAeSFndCByDocument = findAeSFndCByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFndCByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSFndC", IsNullable:=false)>  _
    Public aeSFndCList() As AeSFndCType
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless constructor lets WCF create the response and then fill aeSFndCList
        ' from the body. In that list, each array item is read from an element named aeSFndC.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeSFndCList() As AeSFndCType)
        MyBase.New
        ' The array reference is stored as given and is not copied.
        Me.aeSFndCList = aeSFndCList
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSFndCByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSFndCByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeSFndCByDocumentPortType
    
    '''<remarks/>
    Public Sub New()
        ' With no arguments, ClientBase takes the binding and address from the client endpoint
        ' configured for the findAeSFndCByDocumentPortType contract.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' The name selects a specific configured endpoint element, which is needed when the
        ' configuration holds more than one endpoint for this contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' The binding comes from the named configuration, while this address string replaces the
        ' configured address.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Binding and address are supplied in code, so no endpoint configuration is read at all.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSFndCByDocumentPortType_findAeSFndCByDocument(ByVal request As findAeSFndCByDocumentRequest) As findAeSFndCByDocumentResponse Implements MiviRa.findAeSFndCByDocumentPortType.findAeSFndCByDocument
        ' This is the explicit implementation of the port interface and is hidden from
        ' IntelliSense by EditorBrowsable Advanced. It forwards the full request message to the
        ' channel that ClientBase creates on first use.
        Return MyBase.Channel.findAeSFndCByDocument(request)
    End Function
    
    '''<remarks/>
    Public Function findAeSFndCByDocument(ByVal findAeSFndCByDocument1 As findAeSFndCByDocument) As AeSFndCType()
        ' The convenience overload works in three steps: wrap the caller's argument in a request,
        ' send it through the interface, and unwrap the list. For example, argument x becomes a
        ' request whose findAeSFndCByDocument is x, and the response's aeSFndCList array is
        ' returned while the response wrapper is dropped.
        Dim inValue As findAeSFndCByDocumentRequest = New findAeSFndCByDocumentRequest()
        inValue.findAeSFndCByDocument = findAeSFndCByDocument1
        ' Casting Me to the port interface routes the call through the explicit implementation
        ' above and then on to the channel. Calling the public overload by name here would not
        ' reach that path.
        Dim retVal As findAeSFndCByDocumentResponse = CType(Me,MiviRa.findAeSFndCByDocumentPortType).findAeSFndCByDocument(inValue)
        ' When the response carries no list element, the array stays Nothing, so callers should
        ' test for Nothing as well as for zero length.
        Return retVal.aeSFndCList
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSFndCByDocumentPortType_findAeSFndCByDocumentAsync(ByVal request As findAeSFndCByDocumentRequest) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse) Implements MiviRa.findAeSFndCByDocumentPortType.findAeSFndCByDocumentAsync
        ' Returns the channel's task directly, with no await, so faults surface when the caller
        ' awaits the task.
        Return MyBase.Channel.findAeSFndCByDocumentAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeSFndCByDocumentAsync(ByVal findAeSFndCByDocument As findAeSFndCByDocument) As System.Threading.Tasks.Task(Of findAeSFndCByDocumentResponse)
        ' Unlike the synchronous overload, this one does not unwrap the result. The task yields
        ' the whole response, and callers read aeSFndCList from it themselves.
        Dim inValue As findAeSFndCByDocumentRequest = New findAeSFndCByDocumentRequest()
        inValue.findAeSFndCByDocument = findAeSFndCByDocument
        Return CType(Me,MiviRa.findAeSFndCByDocumentPortType).findAeSFndCByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' templateAePlanProE carries no child elements, only the optional facade attribute. Its request
''' body is therefore an element with at most one attribute.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Serializable()>  _
Public Class templateAePlanProE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to FacadeType.WORKMGT. Because facadeSpecified starts False, that default is not
    ''' sent unless the flag is set.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' This follows the XmlSerializer xxxSpecified convention: the facade attribute is written only
    ''' when this flag is True. For a new instance with facade = WORKMGT and the flag False, no
    ''' facade attribute is written. After setting facadeSpecified = True, the attribute carries the
    ''' enum's XML name.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade does not set facadeSpecified, so a changed facade is still omitted
            ' from the XML until the flag is also set.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. On deserialization, XmlSerializer
            ' sets it True when the facade attribute was present and leaves it False otherwise.
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            ' Changing the flag raises its own notification, separate from the one for facade.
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

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAePlanProERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAePlanProE As templateAePlanProE
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless constructor leaves templateAePlanProE Nothing until it is assigned;
        ' the client method assigns it before sending.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal templateAePlanProE As templateAePlanProE)
        MyBase.New
        Me.templateAePlanProE = templateAePlanProE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAePlanProEResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aePlanProE As AePlanProEType
    
    '''<remarks/>
    Public Sub New()
        ' WCF creates the response this way and fills aePlanProE from the single body element,
        ' because the message contract is unwrapped.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aePlanProE As AePlanProEType)
        MyBase.New
        Me.aePlanProE = aePlanProE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAePlanProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAePlanProEPortType)
    Implements OnlineForms.MiviRa.templateAePlanProEPortType
    
    '''<remarks/>
    Public Sub New()
        ' Reads the binding and address from the client endpoint configured for
        ' templateAePlanProEPortType, as the other client does for its contract.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Uses the code-supplied binding and address, bypassing configuration.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAePlanProEPortType_templateAePlanProE(ByVal request As templateAePlanProERequest) As templateAePlanProEResponse Implements MiviRa.templateAePlanProEPortType.templateAePlanProE
        ' The explicit interface implementation passes the request message straight to the
        ' ClientBase channel.
        Return MyBase.Channel.templateAePlanProE(request)
    End Function
    
    '''<remarks/>
    Public Function templateAePlanProE(ByVal templateAePlanProE1 As templateAePlanProE) As AePlanProEType
        ' Wraps the argument, sends it through the interface cast, and returns only the aePlanProE
        ' payload from the response.
        Dim inValue As templateAePlanProERequest = New templateAePlanProERequest()
        inValue.templateAePlanProE = templateAePlanProE1
        ' The interface cast keeps the call on the explicit implementation and off this same-named
        ' public overload.
        Dim retVal As templateAePlanProEResponse = CType(Me,MiviRa.templateAePlanProEPortType).templateAePlanProE(inValue)
        ' If the response carries no aePlanProE element, Nothing is returned.
        Return retVal.aePlanProE
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAePlanProEPortType_templateAePlanProEAsync(ByVal request As templateAePlanProERequest) As System.Threading.Tasks.Task(Of templateAePlanProEResponse) Implements MiviRa.templateAePlanProEPortType.templateAePlanProEAsync
        Return MyBase.Channel.templateAePlanProEAsync(request)
    End Function
    
    '''<remarks/>
    Public Function templateAePlanProEAsync(ByVal templateAePlanProE As templateAePlanProE) As System.Threading.Tasks.Task(Of templateAePlanProEResponse)
        Dim inValue As templateAePlanProERequest = New templateAePlanProERequest()
        inValue.templateAePlanProE = templateAePlanProE
        ' The returned task yields the whole templateAePlanProEResponse, not the unwrapped
        ' aePlanProE as the synchronous overload does.
        Return CType(Me,MiviRa.templateAePlanProEPortType).templateAePlanProEAsync(inValue)
    End Function
End Class

''' <summary>
''' findAeSSecCByKey pairs one key element with the optional facade attribute, using the same
''' Specified rule as templateAePlanProE.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Serializable()>  _
Public Class findAeSSecCByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized as the first child element, because of Order 0 on its property. When left
    ''' Nothing, the element is omitted.
    ''' </summary>
    Private aeSSecCKeyField As AeSSecCKeyType
    
    ''' <summary>
    ''' Defaults to FacadeType.SECURITY. A request built by setting only aeSSecCKey sends no facade
    ''' attribute, because facadeFieldSpecified starts False.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.SECURITY
    
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSSecCKey() As AeSSecCKeyType
        Get
            Return Me.aeSSecCKeyField
        End Get
        Set
            ' Stores the key reference as given; the key object's own login notifications are
            ' raised on that object and not on this one.
            Me.aeSSecCKeyField = value
            Me.RaisePropertyChanged("aeSSecCKey")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' As with templateAePlanProE, setting facade does not set the Specified flag, so both
            ' must be assigned for the attribute to be sent.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' Excluded from the XML by XmlIgnore. The deserializer sets it True only when a facade
            ' attribute was read.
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
''' This type has no AnonymousType setting, so it is a named XML type in the namespace that other
''' types, such as findAeSSecCByKey, can reference.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Serializable()>  _
Public Class AeSSecCKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A Nothing login causes the login attribute to be left out of the XML rather than written as
    ''' an empty attribute.
    ''' </summary>
    Private loginField As String
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property login() As String
        Get
            Return Me.loginField
        End Get
        Set
            ' The login is stored unchanged, with no trimming or validation.
            Me.loginField = value
            Me.RaisePropertyChanged("login")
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
''' AeSSecCType groups an attributes part and a details part as two ordered child elements of a
''' named XML type.
''' </summary>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Serializable()>  _
Public Class AeSSecCType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order 0 places the attributes element first in the XML.
    ''' </summary>
    Private attributesField As AeSSecCTypeAttributes
    
    ''' <summary>
    ''' Order 1 places details after attributes. Because both members carry explicit Order values,
    ''' that element sequence is fixed for serialization and reading.
    ''' </summary>
    Private detailsField As AeSSecCTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSSecCTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSSecCTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Assigning a new details object replaces the reference and raises a single
            ' notification for details. Handlers attached to the old details object stay attached
            ' to that object.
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
