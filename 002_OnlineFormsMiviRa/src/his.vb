' Holds SOAP client proxies and XML message classes for four calls to one web service: a lookup by
' document, an insert, an update and an approval of external charges. Every call takes the same
' path. The caller fills a payload object, and the client's public method wraps it in a request
' message class. The client then calls itself through its service contract interface, whose
' explicit implementation hands the request to the channel owned by ClientBase. The synchronous
' methods return one member of the reply, while the Async methods return a Task of the whole
' reply. The payload classes share a property-change pattern and a facade attribute whose output
' is controlled by a paired Specified flag.
Imports System.ServiceModel
Imports System.CodeDom.Compiler

''' <summary>
''' Proxy for the lookup call. Each instance owns one channel, so the caller closes or aborts it
''' when done, as with any ClientBase, and an instance in the faulted state must be replaced rather
''' than reused.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class findAeSBldCUdfByDocumentPortTypeClient
	Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.findAeSBldCUdfByDocumentPortType)
	Implements OnlineForms.MiviRa.findAeSBldCUdfByDocumentPortType

	''' <summary>
	''' Reads the endpoint for this contract from the application configuration, so construction
	''' fails unless exactly one matching endpoint is configured.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' The name must match an endpoint element configured for this contract, or construction
	''' throws.
	''' </summary>
	Public Sub New(ByVal endpointConfigurationName As String)
		MyBase.New(endpointConfigurationName)
	End Sub

	''' <summary>
	''' Takes binding and behaviors from the named configuration endpoint but replaces its address
	''' with this string, which must parse as an absolute URI.
	''' </summary>
	Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
		MyBase.New(endpointConfigurationName, remoteAddress)
	End Sub

	''' <summary>
	''' Same as the string overload, except that an EndpointAddress can also carry identity and
	''' headers along with the URI.
	''' </summary>
	Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
		MyBase.New(endpointConfigurationName, remoteAddress)
	End Sub

	''' <summary>
	''' Builds the endpoint entirely in code, so no configuration entry is read and the binding must
	''' match what the service expects.
	''' </summary>
	Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
		MyBase.New(binding, remoteAddress)
	End Sub

	''' <summary>
	''' The one place the lookup request actually leaves the process: it is passed to the channel,
	''' which ClientBase creates on first use. Faults and communication errors come back as
	''' exceptions and nothing here catches them.
	''' </summary>
	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
	Function MiviRa_findAeSBldCUdfByDocumentPortType_findAeSBldCUdfByDocument(ByVal request As OnlineForms.MiviRa.findAeSBldCUdfByDocumentRequest) As OnlineForms.MiviRa.findAeSBldCUdfByDocumentResponse Implements OnlineForms.MiviRa.findAeSBldCUdfByDocumentPortType.findAeSBldCUdfByDocument
		Return MyBase.Channel.findAeSBldCUdfByDocument(request)
	End Function

	''' <summary>
	''' The parameter carries a 1 suffix because VB does not let a parameter share the name of its
	''' function, which acts as the return variable inside the body.
	''' </summary>
	Public Function findAeSBldCUdfByDocument(ByVal findAeSBldCUdfByDocument1 As OnlineForms.MiviRa.findAeSBldCUdfByDocument) As OnlineForms.MiviRa.AeSBldCUdfType()
		' A new request object is built on every call, so concurrent calls on one client never
		' share a message instance.
		Dim inValue As OnlineForms.MiviRa.findAeSBldCUdfByDocumentRequest = New OnlineForms.MiviRa.findAeSBldCUdfByDocumentRequest()
		inValue.findAeSBldCUdfByDocument = findAeSBldCUdfByDocument1
		' The cast is required because the contract method is implemented under the longer private
		' name, so a plain Me.findAeSBldCUdfByDocument call would bind back to this public
		' overload rather than the interface member.
		Dim retVal As OnlineForms.MiviRa.findAeSBldCUdfByDocumentResponse = CType(Me, OnlineForms.MiviRa.findAeSBldCUdfByDocumentPortType).findAeSBldCUdfByDocument(inValue)
		' Only the result list is handed back, and the rest of the reply is dropped. Whatever the
		' service put in that member, including Nothing, reaches the caller unchanged.
		Return retVal.aeSBldCUdfList
	End Function

	''' <summary>
	''' Returns the channel's Task directly, with no await. That Task completes with the reply or
	''' faults with the communication exception.
	''' </summary>
	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
	Function MiviRa_findAeSBldCUdfByDocumentPortType_findAeSBldCUdfByDocumentAsync(ByVal request As OnlineForms.MiviRa.findAeSBldCUdfByDocumentRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSBldCUdfByDocumentResponse) Implements OnlineForms.MiviRa.findAeSBldCUdfByDocumentPortType.findAeSBldCUdfByDocumentAsync
		Return MyBase.Channel.findAeSBldCUdfByDocumentAsync(request)
	End Function

	''' <summary>
	''' Unlike the synchronous wrapper, this hands back the whole reply, so callers read
	''' aeSBldCUdfList themselves after awaiting.
	''' </summary>
	Public Function findAeSBldCUdfByDocumentAsync(ByVal findAeSBldCUdfByDocument As OnlineForms.MiviRa.findAeSBldCUdfByDocument) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.findAeSBldCUdfByDocumentResponse)
		Dim inValue As OnlineForms.MiviRa.findAeSBldCUdfByDocumentRequest = New OnlineForms.MiviRa.findAeSBldCUdfByDocumentRequest()
		inValue.findAeSBldCUdfByDocument = findAeSBldCUdfByDocument
		Return CType(Me, OnlineForms.MiviRa.findAeSBldCUdfByDocumentPortType).findAeSBldCUdfByDocumentAsync(inValue)
	End Function
End Class


''' <summary>
''' Message payload for the insert call. AnonymousType means the schema defines this type inline
''' under its element, so it is matched by element name in the service namespace.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class insertAePReqE
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanged

	Private aePReqEField As AePReqEType

	''' <summary>
	''' Starts as WORKMGT, but this default alone never reaches the wire, because XmlSerializer
	''' writes the facade attribute only while facadeSpecified is True.
	''' </summary>
	Private facadeField As FacadeType = FacadeType.WORKMGT

	''' <summary>
	''' False on construction, so a new instance omits facade entirely. When reading XML,
	''' XmlSerializer sets it to True only if the attribute was present.
	''' </summary>
	Private facadeFieldSpecified As Boolean

	''' <summary>
	''' Order:=0 fixes this element's position in the sequence. Once one element uses Order, every
	''' serialized element of the class must carry one.
	''' </summary>
	<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
	Public Property aePReqE() As AePReqEType
		Get
			Return Me.aePReqEField
		End Get
		Set
			' Every setter raises PropertyChanged, even when the new value equals the old one.
			Me.aePReqEField = value
			Me.RaisePropertyChanged("aePReqE")
		End Set
	End Property

	<System.Xml.Serialization.XmlAttributeAttribute()> _
	Public Property facade() As FacadeType
		Get
			Return Me.facadeField
		End Get
		Set
			' Assigning facade does not touch facadeSpecified, so callers must set both for a
			' chosen facade to be sent.
			Me.facadeField = value
			Me.RaisePropertyChanged("facade")
		End Set
	End Property

	''' <summary>
	''' XmlIgnore keeps the flag itself out of the XML. Its only effect is deciding whether facade
	''' is written.
	''' </summary>
	<System.Xml.Serialization.XmlIgnoreAttribute()> _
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
	''' PropertyChangedEvent is the hidden delegate field VB creates for the event. Copying it to a
	''' local first means that a handler removed on another thread between the null test and the
	''' invoke cannot cause a NullReferenceException.
	''' </summary>
	Protected Sub RaisePropertyChanged(ByVal propertyName As String)
		Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
		If (Not (propertyChangedHandler) Is Nothing) Then
			propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' Unwrapped message contract: the single body member below becomes the direct child of the SOAP
''' body, with no operation wrapper element around it.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Public Class insertAePReqERequest

	''' <summary>
	''' The namespace here must match the one on the payload's XmlType, or the service will not
	''' recognise the body element.
	''' </summary>
	<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
	Public insertAePReqE As OnlineForms.MiviRa.insertAePReqE

	''' <summary>
	''' The serializer needs the parameterless form. The public client method also uses it and then
	''' assigns the field.
	''' </summary>
	Public Sub New()
		MyBase.New()
	End Sub

	Public Sub New(ByVal insertAePReqE As OnlineForms.MiviRa.insertAePReqE)
		MyBase.New()
		Me.insertAePReqE = insertAePReqE
	End Sub
End Class

''' <summary>
''' Proxy for the insert call. Construction, channel ownership and call routing are the same as in
''' the lookup client.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class insertAePReqEPortTypeClient
	Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.insertAePReqEPortType)
	Implements OnlineForms.MiviRa.insertAePReqEPortType

	Public Sub New()
		MyBase.New()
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
	''' The contract declares updateAePPhsPredResponse as the reply to this insert. The update and
	''' approval clients below reuse the same reply class, so they share its success member.
	''' </summary>
	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
	Function MiviRa_insertAePReqEPortType_insertAePReqE(ByVal request As OnlineForms.MiviRa.insertAePReqERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.insertAePReqEPortType.insertAePReqE
		Return MyBase.Channel.insertAePReqE(request)
	End Function

	''' <summary>
	''' Returns only the success member. A service fault arrives as an exception from the channel,
	''' not as a value here.
	''' </summary>
	Public Function insertAePReqE(ByVal insertAePReqE1 As OnlineForms.MiviRa.insertAePReqE) As OnlineForms.MiviRa.success
		Dim inValue As OnlineForms.MiviRa.insertAePReqERequest = New OnlineForms.MiviRa.insertAePReqERequest()
		inValue.insertAePReqE = insertAePReqE1
		' As in the lookup client, the cast routes the call through the explicit interface method
		' and not back into this overload.
		Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me, OnlineForms.MiviRa.insertAePReqEPortType).insertAePReqE(inValue)
		Return retVal.success
	End Function

	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
	Function MiviRa_insertAePReqEPortType_insertAePReqEAsync(ByVal request As OnlineForms.MiviRa.insertAePReqERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.insertAePReqEPortType.insertAePReqEAsync
		Return MyBase.Channel.insertAePReqEAsync(request)
	End Function

	''' <summary>
	''' Returns the whole reply Task, so success must be read from the awaited result.
	''' </summary>
	Public Function insertAePReqEAsync(ByVal insertAePReqE As OnlineForms.MiviRa.insertAePReqE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
		Dim inValue As OnlineForms.MiviRa.insertAePReqERequest = New OnlineForms.MiviRa.insertAePReqERequest()
		inValue.insertAePReqE = insertAePReqE
		Return CType(Me, OnlineForms.MiviRa.insertAePReqEPortType).insertAePReqEAsync(inValue)
	End Function
End Class


''' <summary>
''' Message payload for the update call. It has the same shape as insertAePReqE, with a different
''' record type and a different facade default.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class updateAeCApiE
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanged

	Private aeCApiEField As AeCApiEType

	''' <summary>
	''' Defaults to PURCHASING. As with the insert payload, the value is serialized only once
	''' facadeSpecified is set to True.
	''' </summary>
	Private facadeField As FacadeType = FacadeType.PURCHASING

	Private facadeFieldSpecified As Boolean

	<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
	Public Property aeCApiE() As AeCApiEType
		Get
			Return Me.aeCApiEField
		End Get
		Set
			Me.aeCApiEField = value
			Me.RaisePropertyChanged("aeCApiE")
		End Set
	End Property

	<System.Xml.Serialization.XmlAttributeAttribute()> _
	Public Property facade() As FacadeType
		Get
			Return Me.facadeField
		End Get
		Set
			' facadeSpecified is left unchanged here, so a caller that sets only facade still
			' sends no attribute.
			Me.facadeField = value
			Me.RaisePropertyChanged("facade")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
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
	''' Raises the event through a local copy of the delegate, for the same race reason described
	''' for the insert payload.
	''' </summary>
	Protected Sub RaisePropertyChanged(ByVal propertyName As String)
		Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
		If (Not (propertyChangedHandler) Is Nothing) Then
			propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' Unwrapped contract again: the update payload element sits directly inside the SOAP body.
''' </summary>
<System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Public Class updateAeCApiERequest

	<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
	Public updateAeCApiE As OnlineForms.MiviRa.updateAeCApiE

	Public Sub New()
		MyBase.New()
	End Sub

	''' <summary>
	''' Stores the caller's payload object itself, so later changes to it before the call is sent
	''' are included in the message.
	''' </summary>
	Public Sub New(ByVal updateAeCApiE As OnlineForms.MiviRa.updateAeCApiE)
		MyBase.New()
		Me.updateAeCApiE = updateAeCApiE
	End Sub
End Class

''' <summary>
''' Proxy for the update call, following the same pattern as the two clients above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class updateAeCApiEPortTypeClient
	Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeCApiEPortType)
	Implements OnlineForms.MiviRa.updateAeCApiEPortType

	Public Sub New()
		MyBase.New()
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

	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
	Function MiviRa_updateAeCApiEPortType_updateAeCApiE(ByVal request As OnlineForms.MiviRa.updateAeCApiERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeCApiEPortType.updateAeCApiE
		Return MyBase.Channel.updateAeCApiE(request)
	End Function

	''' <summary>
	''' The 1 suffix avoids the VB clash between a parameter and its function's name, while the
	''' Async overload below has no clash and keeps the plain name.
	''' </summary>
	Public Function updateAeCApiE(ByVal updateAeCApiE1 As OnlineForms.MiviRa.updateAeCApiE) As OnlineForms.MiviRa.success
		Dim inValue As OnlineForms.MiviRa.updateAeCApiERequest = New OnlineForms.MiviRa.updateAeCApiERequest()
		inValue.updateAeCApiE = updateAeCApiE1
		' Calls the explicit implementation through the interface, which in turn forwards to the
		' channel.
		Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me, OnlineForms.MiviRa.updateAeCApiEPortType).updateAeCApiE(inValue)
		Return retVal.success
	End Function

	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
	Function MiviRa_updateAeCApiEPortType_updateAeCApiEAsync(ByVal request As OnlineForms.MiviRa.updateAeCApiERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeCApiEPortType.updateAeCApiEAsync
		Return MyBase.Channel.updateAeCApiEAsync(request)
	End Function

	''' <summary>
	''' Gives back the full reply Task rather than unwrapping success.
	''' </summary>
	Public Function updateAeCApiEAsync(ByVal updateAeCApiE As OnlineForms.MiviRa.updateAeCApiE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
		Dim inValue As OnlineForms.MiviRa.updateAeCApiERequest = New OnlineForms.MiviRa.updateAeCApiERequest()
		inValue.updateAeCApiE = updateAeCApiE
		Return CType(Me, OnlineForms.MiviRa.updateAeCApiEPortType).updateAeCApiEAsync(inValue)
	End Function
End Class


''' <summary>
''' Message payload for the approval call. It carries only a key object rather than a full record,
''' plus the facade attribute.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class approveExternalCharges
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanged

	Private aeIExtEKeyField As AeIExtEKeyType

	''' <summary>
	''' Defaults to FINANCE, subject to the same facadeSpecified rule as the other payloads.
	''' </summary>
	Private facadeField As FacadeType = FacadeType.FINANCE

	Private facadeFieldSpecified As Boolean

	<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
	Public Property aeIExtEKey() As AeIExtEKeyType
		Get
			Return Me.aeIExtEKeyField
		End Get
		Set
			' Replacing the key raises a change event for aeIExtEKey only. A later change inside
			' the key object raises its own event on that object, not one here.
			Me.aeIExtEKeyField = value
			Me.RaisePropertyChanged("aeIExtEKey")
		End Set
	End Property

	<System.Xml.Serialization.XmlAttributeAttribute()> _
	Public Property facade() As FacadeType
		Get
			Return Me.facadeField
		End Get
		Set
			Me.facadeField = value
			Me.RaisePropertyChanged("facade")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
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
		Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
		If (Not (propertyChangedHandler) Is Nothing) Then
			propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class


''' <summary>
''' Key type used by the approval payload. Without AnonymousType it is a named schema type, which
''' other elements can reference.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class AeIExtEKeyType
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanged

	Private transNoField As String

	''' <summary>
	''' The schema type is xsd:integer, which has no size bound. Holding it as a String keeps values
	''' of any length without overflow, but the text must be a valid integer lexical form such as
	''' "42" or "-7" when serialized.
	''' </summary>
	<System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")> _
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

	''' <summary>
	''' Same local-copy pattern as the other classes. With no subscribers nothing is raised.
	''' </summary>
	Protected Sub RaisePropertyChanged(ByVal propertyName As String)
		Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
		If (Not (propertyChangedHandler) Is Nothing) Then
			propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class

''' <summary>
''' Request wrapper for the approval call. IsWrapped is False here too, so the approval payload is
''' the direct body child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=False), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
Public Class approveExternalChargesRequest

	<System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)> _
	Public approveExternalCharges As OnlineForms.MiviRa.approveExternalCharges

	Public Sub New()
		MyBase.New()
	End Sub

	Public Sub New(ByVal approveExternalCharges As OnlineForms.MiviRa.approveExternalCharges)
		MyBase.New()
		Me.approveExternalCharges = approveExternalCharges
	End Sub
End Class


''' <summary>
''' Proxy for the approval call. It is built and routed like the other clients and uses the shared
''' reply class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class approveExternalChargesPortTypeClient
	Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.approveExternalChargesPortType)
	Implements OnlineForms.MiviRa.approveExternalChargesPortType

	Public Sub New()
		MyBase.New()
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

	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
	Function MiviRa_approveExternalChargesPortType_approveExternalCharges(ByVal request As OnlineForms.MiviRa.approveExternalChargesRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.approveExternalChargesPortType.approveExternalCharges
		Return MyBase.Channel.approveExternalCharges(request)
	End Function

	''' <summary>
	''' Sends the key-bearing payload and returns only the reply's success member. Errors propagate
	''' as channel exceptions.
	''' </summary>
	Public Function approveExternalCharges(ByVal approveExternalCharges1 As OnlineForms.MiviRa.approveExternalCharges) As OnlineForms.MiviRa.success
		Dim inValue As OnlineForms.MiviRa.approveExternalChargesRequest = New OnlineForms.MiviRa.approveExternalChargesRequest()
		inValue.approveExternalCharges = approveExternalCharges1
		Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me, OnlineForms.MiviRa.approveExternalChargesPortType).approveExternalCharges(inValue)
		Return retVal.success
	End Function

	<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
	Function MiviRa_approveExternalChargesPortType_approveExternalChargesAsync(ByVal request As OnlineForms.MiviRa.approveExternalChargesRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.approveExternalChargesPortType.approveExternalChargesAsync
		Return MyBase.Channel.approveExternalChargesAsync(request)
	End Function

	''' <summary>
	''' Async form: the caller awaits the Task and reads success from the full reply.
	''' </summary>
	Public Function approveExternalChargesAsync(ByVal approveExternalCharges As OnlineForms.MiviRa.approveExternalCharges) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
		Dim inValue As OnlineForms.MiviRa.approveExternalChargesRequest = New OnlineForms.MiviRa.approveExternalChargesRequest()
		inValue.approveExternalCharges = approveExternalCharges
		Return CType(Me, OnlineForms.MiviRa.approveExternalChargesPortType).approveExternalChargesAsync(inValue)
	End Function
End Class


''' <summary>
''' Message payload for the lookup of AePPstC records. It carries one AePPstCType element, an
''' optional sort list and the facade attribute, with STATUS as its default.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")> _
Public Class findAePPstCByDocument
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanged

	Private aePPstCField As AePPstCType

	''' <summary>
	''' Stays Nothing until assigned, and in that case the serializer writes no list element at all.
	''' </summary>
	Private listField() As SortObjectType

	Private facadeField As FacadeType = FacadeType.STATUS

	Private facadeFieldSpecified As Boolean

	<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
	Public Property aePPstC() As AePPstCType
		Get
			Return Me.aePPstCField
		End Get
		Set
			Me.aePPstCField = value
			Me.RaisePropertyChanged("aePPstC")
		End Set
	End Property

	''' <summary>
	''' Serialized as a list wrapper element holding one sortOrder child per array entry, after the
	''' aePPstC element because of Order:=1. IsNullable False means Nothing entries are skipped
	''' rather than written as nil.
	''' </summary>
	<System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=False), _
	 System.Xml.Serialization.XmlArray(Order:=1)> _
	Public Property list() As SortObjectType()
		Get
			Return Me.listField
		End Get
		Set
			Me.listField = value
			Me.RaisePropertyChanged("list")
		End Set
	End Property

	<System.Xml.Serialization.XmlAttributeAttribute()> _
	Public Property facade() As FacadeType
		Get
			Return Me.facadeField
		End Get
		Set
			' Same facade and facadeSpecified coupling as the other payloads. Setting one does not
			' change the other.
			Me.facadeField = value
			Me.RaisePropertyChanged("facade")
		End Set
	End Property

	<System.Xml.Serialization.XmlIgnoreAttribute()> _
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
		Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
		If (Not (propertyChangedHandler) Is Nothing) Then
			propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class


''' <summary>
''' Named schema type with two ordered child elements, attributes followed by details. Either can be
''' Nothing, in which case that element is left out.
''' </summary>
<System.SerializableAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute()> _
Public Class AePPstCType
	Inherits Object
	Implements System.ComponentModel.INotifyPropertyChanged

	Private attributesField As AePPstCTypeAttributes

	Private detailsField As AePPstCTypeDetails

	<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
	Public Property attributes() As AePPstCTypeAttributes
		Get
			Return Me.attributesField
		End Get
		Set
			Me.attributesField = value
			Me.RaisePropertyChanged("attributes")
		End Set
	End Property

	<System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
	Public Property details() As AePPstCTypeDetails
		Get
			Return Me.detailsField
		End Get
		Set
			' Assigning details raises a change notification for this object only. Edits made
			' inside the details object are not reported here.
			Me.detailsField = value
			Me.RaisePropertyChanged("details")
		End Set
	End Property

	Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

	''' <summary>
	''' Uses the same local-copy guard as every other class in this file.
	''' </summary>
	Protected Sub RaisePropertyChanged(ByVal propertyName As String)
		Dim propertyChangedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
		If (Not (propertyChangedHandler) Is Nothing) Then
			propertyChangedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End If
	End Sub
End Class
