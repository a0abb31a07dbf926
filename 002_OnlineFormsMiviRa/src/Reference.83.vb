' Defines the XML message shapes and two service client proxies for the MiviRa operations that
' find AeSDepE records by document and find an AeAAssetE by key. The data classes hold values in
' private fields, and every property setter stores the value and then raises PropertyChanged with
' the property's own name, so bound views stay current. Each request class wraps one payload
' object as the bare message body, and each response class exposes the returned data. Each client
' takes a caller's payload, wraps it in its request class, sends it through the WCF channel via
' its port-type interface, and hands back either the unwrapped result (sync) or the whole response
' (async). With Option Strict Off, implicit narrowing conversions and late binding compile in this
' file.
Option Strict Off
Option Explicit On

Imports System.ServiceModel
Imports System.Xml.Serialization


''' <summary>
''' Holds sixty-four AttributeType slots for one record: company and department ids, sixty numbered
''' custom slots, and edit date and clerk. AnonymousType:=true means the XML serializer treats this
''' as an inline type under its parent element rather than as a schema type referenced by name. None
''' of the members carry an XmlElement attribute, so each element is named exactly after its
''' property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSDepEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stays Nothing until a caller assigns it; the serializer writes no element for a Nothing
    ''' reference here, because no IsNullable setting asks for an xsi:nil element.
    ''' </summary>
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    ''' <summary>
    ''' The custom slots run from 001 to 060 with three-digit zero padding. Because the element name
    ''' comes from the property name, renaming or renumbering a property changes what appears on the
    ''' wire and breaks matching with the service.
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
    ''' Typed as AttributeType like every other slot, not as a date, so any parsing or formatting of
    ''' its contents happens wherever AttributeType is handled.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Getter returns the backing field unchanged. The setter has no equality check, so assigning
    ''' the same instance again still raises PropertyChanged.
    ''' </summary>
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            ' The string must match the property name exactly; a typo would notify listeners of a
            ' name no property has, and a data-bound view would not refresh this value.
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    ''' <summary>
    ''' Follows the same store-then-notify pattern as every slot. Example: assigning custom001
    ''' stores the value in custom001Field, and handlers then receive PropertyName "custom001" with
    ''' this instance as sender.
    ''' </summary>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            ' The field is written before the event is raised, so a handler that reads custom001
            ' during the event already sees the new value.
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
    
    ''' <summary>
    ''' The thirtieth numbered slot; it behaves exactly like custom001, with the name "custom030"
    ''' passed to the event.
    ''' </summary>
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
    ''' Last numbered slot. Extending the range would need a new field, a new property with the
    ''' matching name string, and the service accepting the new element.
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
    ''' Raises "editDate" after the store; nothing here fills this slot automatically when other
    ''' slots change, so callers set it themselves.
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
    ''' Raises "editClerk"; like editDate it is set only by explicit assignment.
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
    ''' Satisfies INotifyPropertyChanged. Handlers attached here run synchronously inside each
    ''' property setter, on the caller's thread.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can notify for its own members. VB's RaiseEvent does nothing
    ''' when no handler is attached, so setters work with or without subscribers. A new
    ''' PropertyChangedEventArgs is built on each call.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declares no data members, so an instance serializes as an empty element and deserialization
''' fills nothing in it. It keeps the same notification plumbing as the other data classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSDepEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' MessageContract with IsWrapped:=false puts the findAeSDepEByDocument element directly in the
''' SOAP body, with no extra wrapper element named after the operation.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSDepEByDocumentRequest
    
    ''' <summary>
    ''' The sole body member, written in the given XML namespace; Order:=0 places it first in the
    ''' body.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSDepEByDocument As findAeSDepEByDocument
    
    ''' <summary>
    ''' Needed by the message formatter to build an instance; the payload stays Nothing until set.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the caller's payload object itself, so later changes to that object before sending
    ''' show up in the message.
    ''' </summary>
    Public Sub New(ByVal findAeSDepEByDocument As findAeSDepEByDocument)
        MyBase.New
        Me.findAeSDepEByDocument = findAeSDepEByDocument
    End Sub
End Class

''' <summary>
''' Unwrapped like the request: the body's content maps straight onto aeSDepEList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSDepEByDocumentResponse
    
    ''' <summary>
    ''' Each array entry is read and written as an aeSDepE element inside the list element.
    ''' IsNullable:=false means Nothing entries are left out rather than sent as nil elements.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSDepE", IsNullable:=false)>  _
    Public aeSDepEList() As AeSDepEType
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the array passed in; the sync client reads this field and returns it to its caller.
    ''' </summary>
    Public Sub New(ByVal aeSDepEList() As AeSDepEType)
        MyBase.New
        Me.aeSDepEList = aeSDepEList
    End Sub
End Class

''' <summary>
''' Client proxy for the find-by-document operation. ClientBase supplies channel creation, Open,
''' Close and Abort. It implements the port-type interface through prefixed methods that forward raw
''' request and response objects, while the public unprefixed methods build the request for the
''' caller and, in the sync case, unwrap the result.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeSDepEByDocumentPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSDepEByDocumentPortType)
    Implements OnlineForms.MiviRa.findAeSDepEByDocumentPortType
    
    ''' <summary>
    ''' Reads the endpoint for this contract from the application configuration.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks the named endpoint element from configuration, for when more than one endpoint is
    ''' configured for the contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Uses the named configuration but overrides its address with the given string, such as a
    ''' different server for the same binding settings.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client from code alone, with no configuration file entry needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface implementation hidden from IntelliSense by EditorBrowsable Advanced. It passes the
    ''' request straight to the channel, which ClientBase creates and opens on first use if the
    ''' caller has not opened it.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSDepEByDocumentPortType_findAeSDepEByDocument(ByVal request As OnlineForms.MiviRa.findAeSDepEByDocumentRequest) As OnlineForms.MiviRa.findAeSDepEByDocumentResponse Implements OnlineForms.MiviRa.findAeSDepEByDocumentPortType.findAeSDepEByDocument
        Return MyBase.Channel.findAeSDepEByDocument(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience call: wraps the payload in a request, sends it, and returns only the list.
    ''' Example: a response holding two aeSDepE elements returns an array of length 2; a response
    ''' with no list element leaves aeSDepEList as Nothing, and that Nothing is returned.
    ''' </summary>
    Public Function findAeSDepEByDocument(ByVal findAeSDepEByDocument1 As OnlineForms.MiviRa.findAeSDepEByDocument) As OnlineForms.MiviRa.AeSDepEType()
        Dim inValue As OnlineForms.MiviRa.findAeSDepEByDocumentRequest = New OnlineForms.MiviRa.findAeSDepEByDocumentRequest()
        inValue.findAeSDepEByDocument = findAeSDepEByDocument1
        ' The cast to the interface is needed because the implementing method has a prefixed name;
        ' calling through the interface dispatches to that method and so to the channel.
        Dim retVal As OnlineForms.MiviRa.findAeSDepEByDocumentResponse = CType(Me,OnlineForms.MiviRa.findAeSDepEByDocumentPortType).findAeSDepEByDocument(inValue)
        Return retVal.aeSDepEList
    End Function
    
    ''' <summary>
    ''' Async interface implementation; the returned Task completes, or faults, when the channel's
    ''' reply arrives.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeSDepEByDocumentPortType_findAeSDepEByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeSDepEByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSDepEByDocumentResponse) Implements OnlineForms.MiviRa.findAeSDepEByDocumentPortType.findAeSDepEByDocumentAsync
        Return MyBase.Channel.findAeSDepEByDocumentAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the sync version, this returns the whole response, so after awaiting the caller reads
    ''' aeSDepEList from it.
    ''' </summary>
    Public Function findAeSDepEByDocumentAsync(ByVal findAeSDepEByDocument As OnlineForms.MiviRa.findAeSDepEByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSDepEByDocumentResponse)
        Dim inValue As OnlineForms.MiviRa.findAeSDepEByDocumentRequest = New OnlineForms.MiviRa.findAeSDepEByDocumentRequest()
        inValue.findAeSDepEByDocument = findAeSDepEByDocument
        Return CType(Me,OnlineForms.MiviRa.findAeSDepEByDocumentPortType).findAeSDepEByDocumentAsync(inValue)
    End Function
End Class

''' <summary>
''' Payload for the asset lookup: one key element plus an optional facade attribute on this element.
''' Like the other data classes, setters store and then raise PropertyChanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeAAssetEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeAAssetEKeyField As AeAAssetEKeyType
    
    ''' <summary>
    ''' Starts at FacadeType.ASSETMGT from the constructor but is sent only when facadeSpecified is
    ''' True.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' Follows the XML serializer's Specified convention: a Boolean named after a member plus
    ''' "Specified" decides whether that member is written. It defaults to False.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Sets the default facade without raising PropertyChanged. Because facadeSpecified stays
    ''' False, a freshly built instance sends no facade attribute at all, and the service applies
    ''' its own default.
    ''' </summary>
    Public Sub New()
        Me.facadeField = FacadeType.ASSETMGT
    End Sub
    
    ''' <summary>
    ''' The key is the first and only child element; when it is Nothing, no key element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeAAssetEKey() As AeAAssetEKeyType
        Get
            Return Me.aeAAssetEKeyField
        End Get
        Set
            Me.aeAAssetEKeyField = value
            Me.RaisePropertyChanged("aeAAssetEKey")
        End Set
    End Property
    
    ''' <summary>
    ''' Written as an XML attribute on this element, not as a child. Example: with facadeSpecified
    ''' True and facade ASSETMGT, the element carries facade="ASSETMGT"; with facadeSpecified False,
    ''' the attribute is omitted whatever facade holds.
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
    ''' XmlIgnore keeps the flag out of the XML; when reading, the serializer sets it True only if
    ''' the facade attribute was present.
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
''' A named XML type, not anonymous, holding a single attribute that identifies one asset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeAAssetEKeyType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private assetTagField As String
    
    ''' <summary>
    ''' Serialized as an attribute of the key element; when assetTag is Nothing, the attribute is
    ''' left out and the key element is empty.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property assetTag() As String
        Get
            Return Me.assetTagField
        End Get
        Set
            Me.assetTagField = value
            Me.RaisePropertyChanged("assetTag")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Unwrapped message contract: the findAeAAssetEByKey element sits directly in the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeAAssetEByKeyRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeAAssetEByKey As findAeAAssetEByKey
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Keeps the caller's payload object itself, not a copy.
    ''' </summary>
    Public Sub New(ByVal findAeAAssetEByKey As findAeAAssetEByKey)
        MyBase.New
        Me.findAeAAssetEByKey = findAeAAssetEByKey
    End Sub
End Class

''' <summary>
''' Client proxy for the asset lookup, with the same constructor set, channel use and sync/async
''' split as the find-by-document client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class findAeAAssetEByKeyPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeAAssetEByKeyPortType)
    Implements OnlineForms.MiviRa.findAeAAssetEByKeyPortType
    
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
    ''' Forwards the raw request through the channel and returns templateAeAAssetEResponse, which is
    ''' the response type for this operation.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeAAssetEByKeyPortType_findAeAAssetEByKey(ByVal request As OnlineForms.MiviRa.findAeAAssetEByKeyRequest) As OnlineForms.MiviRa.templateAeAAssetEResponse Implements OnlineForms.MiviRa.findAeAAssetEByKeyPortType.findAeAAssetEByKey
        Return MyBase.Channel.findAeAAssetEByKey(request)
    End Function
    
    ''' <summary>
    ''' Sync convenience call that returns a single AeAAssetEType, not an array. It is whatever the
    ''' response's aeAAssetE member holds after the reply is read.
    ''' </summary>
    Public Function findAeAAssetEByKey(ByVal findAeAAssetEByKey1 As OnlineForms.MiviRa.findAeAAssetEByKey) As OnlineForms.MiviRa.AeAAssetEType
        Dim inValue As OnlineForms.MiviRa.findAeAAssetEByKeyRequest = New OnlineForms.MiviRa.findAeAAssetEByKeyRequest()
        inValue.findAeAAssetEByKey = findAeAAssetEByKey1
        ' Calls through the interface cast so the prefixed implementation, and through it the
        ' channel, handles the request.
        Dim retVal As OnlineForms.MiviRa.templateAeAAssetEResponse = CType(Me,OnlineForms.MiviRa.findAeAAssetEByKeyPortType).findAeAAssetEByKey(inValue)
        Return retVal.aeAAssetE
    End Function
    
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_findAeAAssetEByKeyPortType_findAeAAssetEByKeyAsync(ByVal request As OnlineForms.MiviRa.findAeAAssetEByKeyRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeAAssetEResponse) Implements OnlineForms.MiviRa.findAeAAssetEByKeyPortType.findAeAAssetEByKeyAsync
        Return MyBase.Channel.findAeAAssetEByKeyAsync(request)
    End Function
    
    ''' <summary>
    ''' Returns the full templateAeAAssetEResponse task; callers read aeAAssetE themselves after
    ''' awaiting, unlike the sync form.
    ''' </summary>
    Public Function findAeAAssetEByKeyAsync(ByVal findAeAAssetEByKey As OnlineForms.MiviRa.findAeAAssetEByKey) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.templateAeAAssetEResponse)
        Dim inValue As OnlineForms.MiviRa.findAeAAssetEByKeyRequest = New OnlineForms.MiviRa.findAeAAssetEByKeyRequest()
        inValue.findAeAAssetEByKey = findAeAAssetEByKey
        Return CType(Me,OnlineForms.MiviRa.findAeAAssetEByKeyPortType).findAeAAssetEByKeyAsync(inValue)
    End Function
End Class
