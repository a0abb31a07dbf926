' Defines XML-serializable payload classes and WCF client proxies for three remote operations:
' finding AeCpPrjActivity records by document, requesting an AeCApiE template, and finding
' AeAAssetE records by document. A caller fills a payload object. The matching client wraps it in
' an unwrapped request message contract and sends it through the typed ClientBase channel. In the
' synchronous form, the client then returns only the response's single body member. Each data
' class keeps its values in private backing fields and raises PropertyChanged from every setter,
' and a facade attribute is written only while its facadeSpecified flag is True.
Option Strict On
Option Explicit On



''' <summary>
''' Carries twelve AttributeType values for one AeCpPrjActivity record. AnonymousType:=true maps the
''' class to an unnamed schema type nested inside its parent element, so it is never written with a
''' type name of its own. None of its properties gives an Order, so element order follows the
''' serializer's reflection of the members; moving a declaration can change the XML the service
''' receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjActivityTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields start as Nothing, and a reference-type member left as Nothing is omitted from
    ''' the serialized XML, so unset values are absent rather than sent empty.
    ''' </summary>
    Private capitalProjectField As AttributeType
    
    Private activityCodeField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private wbsCodeField As AttributeType
    
    ''' <summary>
    ''' The six start and end fields all share the AttributeType type and nothing in this class
    ''' relates them to each other, so an end value earlier than its start passes through unchecked.
    ''' </summary>
    Private baseStartField As AttributeType
    
    Private estStartField As AttributeType
    
    Private actStartField As AttributeType
    
    Private baseEndField As AttributeType
    
    Private estEndField As AttributeType
    
    Private actEndField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property capitalProject() As AttributeType
        Get
            ' Getters hand back the stored reference itself, so a caller that changes the returned
            ' AttributeType alters this object's state without raising PropertyChanged here.
            Return Me.capitalProjectField
        End Get
        Set
            Me.capitalProjectField = value
            ' Raised after the field is written, so a handler that reads capitalProject already
            ' sees the new value. No equality check is made, so assigning the same reference again
            ' still raises the event.
            Me.RaisePropertyChanged("capitalProject")
        End Set
    End Property
    
    '''<remarks/>
    Public Property activityCode() As AttributeType
        Get
            Return Me.activityCodeField
        End Get
        Set
            Me.activityCodeField = value
            ' The string must match the property name exactly; a mismatch still compiles, but
            ' listeners watching activityCode would not be told of the change.
            Me.RaisePropertyChanged("activityCode")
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
    Public Property wbsCode() As AttributeType
        Get
            Return Me.wbsCodeField
        End Get
        Set
            Me.wbsCodeField = value
            Me.RaisePropertyChanged("wbsCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property baseStart() As AttributeType
        Get
            Return Me.baseStartField
        End Get
        Set
            Me.baseStartField = value
            Me.RaisePropertyChanged("baseStart")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estStart() As AttributeType
        Get
            Return Me.estStartField
        End Get
        Set
            Me.estStartField = value
            Me.RaisePropertyChanged("estStart")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actStart() As AttributeType
        Get
            Return Me.actStartField
        End Get
        Set
            Me.actStartField = value
            Me.RaisePropertyChanged("actStart")
        End Set
    End Property
    
    '''<remarks/>
    Public Property baseEnd() As AttributeType
        Get
            Return Me.baseEndField
        End Get
        Set
            Me.baseEndField = value
            Me.RaisePropertyChanged("baseEnd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estEnd() As AttributeType
        Get
            Return Me.estEndField
        End Get
        Set
            Me.estEndField = value
            Me.RaisePropertyChanged("estEnd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actEnd() As AttributeType
        Get
            Return Me.actEndField
        End Get
        Set
            Me.actEndField = value
            Me.RaisePropertyChanged("actEnd")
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
            ' editClerk, like every field in this class, accepts Nothing, which clears the stored
            ' value and still raises PropertyChanged.
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared through Implements so data-binding code can subscribe via INotifyPropertyChanged;
    ''' it has no handlers until one is added.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected helper shared by every setter above; it builds a fresh PropertyChangedEventArgs on
    ''' each call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so setters run during
        ' deserialization are harmless. Handlers run synchronously on the setter's thread, and an
        ' exception thrown by one propagates out of the property assignment.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCpPrjActivityTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeCpPrjActivityTypeDetails has no data members, so it serializes as an empty element; its
    ''' event is declared for the interface but no setter in the class raises it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Nothing in this class calls this helper; it is available to derived classes.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCpPrjActivityByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeCpPrjActivityByDocument As findAeCpPrjActivityByDocument
    
    '''<remarks/>
    Public Sub New()
        ' With IsWrapped:=false the body holds the findAeCpPrjActivityByDocument element directly,
        ' with no operation wrapper around it. The client methods below use this empty constructor
        ' and assign the field afterwards.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeCpPrjActivityByDocument As findAeCpPrjActivityByDocument)
        MyBase.New
        ' Stores the caller's reference, so later changes to that payload object are seen by this
        ' request until it is sent.
        Me.findAeCpPrjActivityByDocument = findAeCpPrjActivityByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeCpPrjActivityByDocumentResponse
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeCpPrjActivity", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCpPrjActivityList() As AeCpPrjActivityType
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless constructor leaves aeCpPrjActivityList as Nothing until
        ' deserialization assigns it from repeated aeCpPrjActivity elements; IsNullable:=false
        ' means no item is written as an explicit nil element.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeCpPrjActivityList() As AeCpPrjActivityType)
        MyBase.New
        Me.aeCpPrjActivityList = aeCpPrjActivityList
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeCpPrjActivityByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeCpPrjActivityByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeCpPrjActivityByDocumentPortType
    
    '''<remarks/>
    Public Sub New()
        ' Takes binding and address from the application's configuration; ClientBase throws if
        ' configuration does not define exactly one endpoint for this contract.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Picks a named endpoint element from configuration, which is needed when several
        ' endpoints are configured for the same contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Keeps the configured binding but overrides the address; the string is parsed as a URI
        ' here, so a malformed address fails at construction rather than at call time.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Bypasses configuration entirely; the binding given must match what the service expects
        ' or calls fail at the transport or message level.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCpPrjActivityByDocumentPortType_findAeCpPrjActivityByDocument(ByVal request As OnlineForms.MiviRa.findAeCpPrjActivityByDocumentRequest) As OnlineForms.MiviRa.findAeCpPrjActivityByDocumentResponse Implements OnlineForms.MiviRa.findAeCpPrjActivityByDocumentPortType.findAeCpPrjActivityByDocument
        ' Reached through the contract interface, this forwards the request unchanged to
        ' ClientBase.Channel, which is opened on first use. Communication errors and SOAP faults
        ' surface from this call as exceptions.
        Return MyBase.Channel.findAeCpPrjActivityByDocument(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCpPrjActivityByDocument(ByVal findAeCpPrjActivityByDocument1 As OnlineForms.MiviRa.findAeCpPrjActivityByDocument) As OnlineForms.MiviRa.AeCpPrjActivityType()
        ' Trace: the payload is placed in a fresh request, sent, and only the aeCpPrjActivityList
        ' array of the response goes back to the caller; the response wrapper is discarded.
        Dim inValue As OnlineForms.MiviRa.findAeCpPrjActivityByDocumentRequest = New OnlineForms.MiviRa.findAeCpPrjActivityByDocumentRequest()
        inValue.findAeCpPrjActivityByDocument = findAeCpPrjActivityByDocument1
        ' Casting Me to the contract interface dispatches to the MiviRa_-prefixed method above,
        ' because that is the member declared with Implements, so every synchronous send goes down
        ' one path.
        Dim retVal As OnlineForms.MiviRa.findAeCpPrjActivityByDocumentResponse = CType(Me, OnlineForms.MiviRa.findAeCpPrjActivityByDocumentPortType).findAeCpPrjActivityByDocument(inValue)
        ' When the response carried no list, this returns Nothing rather than an empty array, so
        ' callers should test for both.
        Return retVal.aeCpPrjActivityList
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeCpPrjActivityByDocumentPortType_findAeCpPrjActivityByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeCpPrjActivityByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCpPrjActivityByDocumentResponse) Implements OnlineForms.MiviRa.findAeCpPrjActivityByDocumentPortType.findAeCpPrjActivityByDocumentAsync
        ' Returns the channel's task without awaiting it.
        Return MyBase.Channel.findAeCpPrjActivityByDocumentAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeCpPrjActivityByDocumentAsync(ByVal findAeCpPrjActivityByDocument As OnlineForms.MiviRa.findAeCpPrjActivityByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeCpPrjActivityByDocumentResponse)
        ' Unlike the synchronous overload, this returns the whole response wrapper, so the caller
        ' reads aeCpPrjActivityList from the awaited result.
        Dim inValue As OnlineForms.MiviRa.findAeCpPrjActivityByDocumentRequest = New OnlineForms.MiviRa.findAeCpPrjActivityByDocumentRequest()
        inValue.findAeCpPrjActivityByDocument = findAeCpPrjActivityByDocument
        Return CType(Me, OnlineForms.MiviRa.findAeCpPrjActivityByDocumentPortType).findAeCpPrjActivityByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCApiE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Defaults to PURCHASING, but facadeFieldSpecified starts False, so this default is not
    ''' written to the XML until the flag is set.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with facade by the Specified naming pattern. On output, facade
    ''' is written only while the flag is True, and on input the flag is set True when the attribute
    ''' was present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Assigning facade never touches facadeFieldSpecified. For example, setting facade to
            ' PURCHASING without also setting facadeSpecified to True sends no facade attribute at
            ' all.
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
            ' XmlIgnore keeps the flag itself out of the XML; it still raises PropertyChanged
            ' under its own name, separately from facade.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAeCApiERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCApiE As templateAeCApiE
    
    '''<remarks/>
    Public Sub New()
        ' Same unwrapped layout as the other requests: the templateAeCApiE element is the message
        ' body itself.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal templateAeCApiE As templateAeCApiE)
        MyBase.New
        Me.templateAeCApiE = templateAeCApiE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class templateAeCApiEResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCApiE As AeCApiEType
    
    '''<remarks/>
    Public Sub New()
        ' Holds a single AeCApiEType rather than an array, and stays Nothing until deserialization
        ' assigns an aeCApiE element.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeCApiE As AeCApiEType)
        MyBase.New
        Me.aeCApiE = aeCApiE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class templateAeCApiEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.templateAeCApiEPortType)
    Implements OnlineForms.MiviRa.templateAeCApiEPortType
    
    '''<remarks/>
    Public Sub New()
        ' Each client instance owns its own channel, so a faulted instance must be aborted and
        ' replaced without affecting other instances.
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
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeCApiEPortType_templateAeCApiE(ByVal request As OnlineForms.MiviRa.templateAeCApiERequest) As OnlineForms.MiviRa.templateAeCApiEResponse Implements OnlineForms.MiviRa.templateAeCApiEPortType.templateAeCApiE
        ' Forwards to the channel with no conversion; the interface cast in templateAeCApiE below
        ' lands here.
        Return MyBase.Channel.templateAeCApiE(request)
    End Function
    
    '''<remarks/>
    Public Function templateAeCApiE(ByVal templateAeCApiE1 As OnlineForms.MiviRa.templateAeCApiE) As OnlineForms.MiviRa.AeCApiEType
        ' Example: a templateAeCApiE whose facadeSpecified is False is sent as an element with no
        ' facade attribute, and the caller gets back just the response's aeCApiE.
        Dim inValue As OnlineForms.MiviRa.templateAeCApiERequest = New OnlineForms.MiviRa.templateAeCApiERequest()
        inValue.templateAeCApiE = templateAeCApiE1
        Dim retVal As OnlineForms.MiviRa.templateAeCApiEResponse = CType(Me, OnlineForms.MiviRa.templateAeCApiEPortType).templateAeCApiE(inValue)
        ' Only the AeCApiEType body member is returned; it is Nothing when the response contained
        ' no aeCApiE element.
        Return retVal.aeCApiE
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_templateAeCApiEPortType_templateAeCApiEAsync(ByVal request As OnlineForms.MiviRa.templateAeCApiERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCApiEResponse) Implements OnlineForms.MiviRa.templateAeCApiEPortType.templateAeCApiEAsync
        Return MyBase.Channel.templateAeCApiEAsync(request)
    End Function
    
    '''<remarks/>
    Public Function templateAeCApiEAsync(ByVal templateAeCApiE As OnlineForms.MiviRa.templateAeCApiE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeCApiEResponse)
        ' Returns the response wrapper rather than the AeCApiEType, unlike the synchronous form
        ' above.
        Dim inValue As OnlineForms.MiviRa.templateAeCApiERequest = New OnlineForms.MiviRa.templateAeCApiERequest()
        inValue.templateAeCApiE = templateAeCApiE
        Return CType(Me, OnlineForms.MiviRa.templateAeCApiEPortType).templateAeCApiEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeAAssetEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written as the first element (Order 0), ahead of the sort list. Because element members here
    ''' carry explicit Order values, XmlSerializer requires any element member added to this class
    ''' to carry one too, or serialization throws.
    ''' </summary>
    Private aeAAssetEField As AeAAssetEType
    
    ''' <summary>
    ''' Serialized as a list element containing one sortOrder element per entry, in array order.
    ''' Nothing omits the list element entirely, while an empty array writes it with no children.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Defaults to ASSETMGT and, as in templateAeCApiE, is written only once facadeSpecified is
    ''' True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.ASSETMGT
    
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeAAssetE() As AeAAssetEType
        Get
            Return Me.aeAAssetEField
        End Get
        Set
            Me.aeAAssetEField = value
            Me.RaisePropertyChanged("aeAAssetE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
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
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeAAssetEByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeAAssetEByDocument As findAeAAssetEByDocument
    
    '''<remarks/>
    Public Sub New()
        ' Unwrapped like the other requests, so the findAeAAssetEByDocument element forms the body
        ' directly.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeAAssetEByDocument As findAeAAssetEByDocument)
        MyBase.New
        Me.findAeAAssetEByDocument = findAeAAssetEByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
Public Class findAeAAssetEByDocumentResponse
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeAAssetE", IsNullable:=false),  _
     System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeAAssetEList() As AeAAssetEType
    
    '''<remarks/>
    Public Sub New()
        ' Unwrapped response: aeAAssetEList is filled from repeated aeAAssetE elements and stays
        ' Nothing when none were deserialized.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal aeAAssetEList() As AeAAssetEType)
        MyBase.New
        Me.aeAAssetEList = aeAAssetEList
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeAAssetEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeAAssetEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeAAssetEByDocumentPortType
    
    '''<remarks/>
    Public Sub New()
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
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeAAssetEByDocumentPortType_findAeAAssetEByDocument(ByVal request As OnlineForms.MiviRa.findAeAAssetEByDocumentRequest) As OnlineForms.MiviRa.findAeAAssetEByDocumentResponse Implements OnlineForms.MiviRa.findAeAAssetEByDocumentPortType.findAeAAssetEByDocument
        Return MyBase.Channel.findAeAAssetEByDocument(request)
    End Function
    
    '''<remarks/>
    Public Function findAeAAssetEByDocument(ByVal findAeAAssetEByDocument1 As OnlineForms.MiviRa.findAeAAssetEByDocument) As OnlineForms.MiviRa.AeAAssetEType()
        ' Mirrors the activity client: the payload is wrapped, sent through the interface cast,
        ' and only aeAAssetEList is returned.
        Dim inValue As OnlineForms.MiviRa.findAeAAssetEByDocumentRequest = New OnlineForms.MiviRa.findAeAAssetEByDocumentRequest()
        inValue.findAeAAssetEByDocument = findAeAAssetEByDocument1
        Dim retVal As OnlineForms.MiviRa.findAeAAssetEByDocumentResponse = CType(Me, OnlineForms.MiviRa.findAeAAssetEByDocumentPortType).findAeAAssetEByDocument(inValue)
        Return retVal.aeAAssetEList
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeAAssetEByDocumentPortType_findAeAAssetEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeAAssetEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeAAssetEByDocumentResponse) Implements OnlineForms.MiviRa.findAeAAssetEByDocumentPortType.findAeAAssetEByDocumentAsync
        Return MyBase.Channel.findAeAAssetEByDocumentAsync(request)
    End Function
    
    '''<remarks/>
    Public Function findAeAAssetEByDocumentAsync(ByVal findAeAAssetEByDocument As OnlineForms.MiviRa.findAeAAssetEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeAAssetEByDocumentResponse)
        ' Returns the full findAeAAssetEByDocumentResponse, so the caller reads aeAAssetEList from
        ' the awaited result.
        Dim inValue As OnlineForms.MiviRa.findAeAAssetEByDocumentRequest = New OnlineForms.MiviRa.findAeAAssetEByDocumentRequest()
        inValue.findAeAAssetEByDocument = findAeAAssetEByDocument
        Return CType(Me, OnlineForms.MiviRa.findAeAAssetEByDocumentPortType).findAeAAssetEByDocumentAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeXSubEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Written at Order 0 before the sort list; every element member of this class needs an
    ''' explicit Order for the same reason as in findAeAAssetEByDocument.
    ''' </summary>
    Private aeXSubEField As AeXSubEType
    
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Defaults to SYSADMIN, unlike the ASSETMGT default of findAeAAssetEByDocument, and is
    ''' likewise written only while facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.SYSADMIN
    
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeXSubE() As AeXSubEType
        Get
            Return Me.aeXSubEField
        End Get
        Set
            Me.aeXSubEField = value
            Me.RaisePropertyChanged("aeXSubE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            ' The XmlArray and XmlArrayItem attributes are listed in the reverse order from
            ' findAeAAssetEByDocument.list, which has no effect; the XML is the same list and
            ' sortOrder nesting.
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
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeXSubEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the anonymous payload types, this class maps to a named schema type. attributes is
    ''' written before details because of their Order values 0 and 1, and either one left as Nothing
    ''' has its element omitted.
    ''' </summary>
    Private attributesField As AeXSubETypeAttributes
    
    Private detailsField As AeXSubETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeXSubETypeAttributes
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
    Public Property details() As AeXSubETypeDetails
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
        ' Same notification helper as the other classes, raised from both setters with their exact
        ' property names.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
