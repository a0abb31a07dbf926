' Builds and sends an update request whose payload is an AePPhsPredType, and models the XML
' replies the service can return: an empty success element, or an exception element with nested
' detail entries. A caller fills an AePPhsPredTypeAttributes with one AttributeType per field and
' places it in an AePPhsPredType. It wraps that in updateAePPhsPred and passes it to
' updateAePPhsPredPortTypeClient, which puts it in a message contract and sends it over the WCF
' channel. XmlSerializer shapes the XML from the attributes on each class, and each Specified flag
' decides whether its optional value is written. Every data class raises PropertyChanged from each
' setter, so bound views follow edits.
Option Strict On
Option Explicit On



''' <summary>
''' Exception payload carried as an anonymous inline element type: a code, a description and any
''' number of nested detail entries, written as child elements in that order.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class exception
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Nothing here means no nestedException elements are written. An empty array also writes none,
    ''' so the two cases look the same once serialized.
    ''' </summary>
    Private nestedExceptionField() As nestedException
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            ' The event fires on every assignment, even when the new value equals the old one, so
            ' handlers must tolerate repeats.
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    ''' <summary>
    ''' Without an XmlArray wrapper each item becomes a sibling nestedException element directly
    ''' inside exception. On reading, the repeated elements are gathered back into this array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("nestedException", Order:=2)>  _
    Public Property nestedException() As nestedException()
        Get
            Return Me.nestedExceptionField
        End Get
        Set
            Me.nestedExceptionField = value
            Me.RaisePropertyChanged("nestedException")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shared notification helper that every setter calls with its own property name, so listeners
    ''' can tell which member changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden backing delegate of the event. Copying it to a local
        ' before the Nothing check means a handler removed on another thread between the check and
        ' the call cannot cause a null reference.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' One detail line of a fault. All five values are XML attributes on a single element, for example
''' a code, a description and a table, column and value triple. Any string left as Nothing is simply
''' omitted from the element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class nestedException
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private descriptionField As String
    
    Private tableNameField As String
    
    Private columnNameField As String
    
    Private columnValueField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property tableName() As String
        Get
            Return Me.tableNameField
        End Get
        Set
            Me.tableNameField = value
            Me.RaisePropertyChanged("tableName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property columnName() As String
        Get
            Return Me.columnNameField
        End Get
        Set
            Me.columnNameField = value
            Me.RaisePropertyChanged("columnName")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property columnValue() As String
        Get
            Return Me.columnValueField
        End Get
        Set
            Me.columnValueField = value
            Me.RaisePropertyChanged("columnValue")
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
''' Carrier for one field value plus optional query qualifiers, all written as XML attributes on the
''' field's element. value is plain text, and the operator, end date, end value, unit and sort order
''' refine it when set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AttributeType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private valueField As String
    
    ''' <summary>
    ''' The enum member picked here is written only when sqlOperatorSpecified is True. Otherwise the
    ''' attribute is left out and the enum's default member is never sent by accident.
    ''' </summary>
    Private sqlOperatorField As SQLOperatorType
    
    ''' <summary>
    ''' XmlSerializer pairs a Boolean named after a member plus Specified with that member. On
    ''' write, False omits the attribute. On read, the flag becomes True only when the attribute is
    ''' present.
    ''' </summary>
    Private sqlOperatorFieldSpecified As Boolean
    
    Private endDateField As String
    
    ''' <summary>
    ''' Decimal cannot be Nothing, so an unset endValue reads as 0. Only endValueSpecified tells a
    ''' real zero (flag True) from an absent value (flag False).
    ''' </summary>
    Private endValueField As Decimal
    
    Private endValueFieldSpecified As Boolean
    
    Private unitOfMeasureField As TimeUnitOfMeasureType
    
    Private unitOfMeasureFieldSpecified As Boolean
    
    Private sortOrderField As String
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
            Me.RaisePropertyChanged("value")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property sqlOperator() As SQLOperatorType
        Get
            Return Me.sqlOperatorField
        End Get
        Set
            Me.sqlOperatorField = value
            Me.RaisePropertyChanged("sqlOperator")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. Callers must set it to True after assigning
    ''' sqlOperator, or the operator silently never reaches the service.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sqlOperatorSpecified() As Boolean
        Get
            Return Me.sqlOperatorFieldSpecified
        End Get
        Set
            Me.sqlOperatorFieldSpecified = value
            Me.RaisePropertyChanged("sqlOperatorSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' endDate is held as free text, not a DateTime, so whatever string is assigned is sent
    ''' unchanged with no format check on this side.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property endDate() As String
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property endValue() As Decimal
        Get
            Return Me.endValueField
        End Get
        Set
            Me.endValueField = value
            Me.RaisePropertyChanged("endValue")
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule as sqlOperatorSpecified: set endValue and also set this flag to True, or the end
    ''' value is dropped from the request.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property endValueSpecified() As Boolean
        Get
            Return Me.endValueFieldSpecified
        End Get
        Set
            Me.endValueFieldSpecified = value
            Me.RaisePropertyChanged("endValueSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property unitOfMeasure() As TimeUnitOfMeasureType
        Get
            Return Me.unitOfMeasureField
        End Get
        Set
            Me.unitOfMeasureField = value
            Me.RaisePropertyChanged("unitOfMeasure")
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether unitOfMeasure is written. Leaving it False omits the unit even when
    ''' unitOfMeasure was assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property unitOfMeasureSpecified() As Boolean
        Get
            Return Me.unitOfMeasureFieldSpecified
        End Get
        Set
            Me.unitOfMeasureFieldSpecified = value
            Me.RaisePropertyChanged("unitOfMeasureSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' The schema type is xs:integer, but the value is kept as a String, so it carries no Long or
    ''' Decimal range limit here. Callers should assign integer text such as "3" rather than a
    ''' formatted or decimal number.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property sortOrder() As String
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("sortOrder")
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
''' Record payload sent to the service: an attributes element first (Order 0), then a details
''' element (Order 1), each omitted when left as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsPredType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePPhsPredTypeAttributes
    
    Private detailsField As AePPhsPredTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsPredTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsPredTypeDetails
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Each field is an AttributeType child element. With no XmlElement attributes, the element names
''' come from the property names in declaration order, and any property left as Nothing produces no
''' element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsPredTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field reuses AttributeType, so the actual content sits in that element's value
    ''' attribute, plus any qualifiers whose Specified flags are set.
    ''' </summary>
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private predProposalField As AttributeType
    
    Private predSortCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    Public Property predProposal() As AttributeType
        Get
            Return Me.predProposalField
        End Get
        Set
            Me.predProposalField = value
            Me.RaisePropertyChanged("predProposal")
        End Set
    End Property
    
    Public Property predSortCode() As AttributeType
        Get
            Return Me.predSortCodeField
        End Get
        Set
            Me.predSortCodeField = value
            Me.RaisePropertyChanged("predSortCode")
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
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Declares no data members, so it serializes as an empty details element. The event plumbing is
''' kept only so it matches the other data classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsPredTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Top-level request body element. It holds the record payload and an optional facade attribute
''' that selects the service-side facade.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAePPhsPred
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePPhsPredField As AePPhsPredType
    
    ''' <summary>
    ''' The field starts at WORKMGT. Because facadeFieldSpecified starts False, that default is not
    ''' actually sent unless a caller sets facadeSpecified to True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' Starts False, so a new request omits the facade attribute entirely and leaves the choice to
    ''' the service's own default.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePPhsPred() As AePPhsPredType
        Get
            Return Me.aePPhsPredField
        End Get
        Set
            Me.aePPhsPredField = value
            Me.RaisePropertyChanged("aePPhsPred")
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
    ''' Ignored by XmlSerializer itself. It only governs whether facade is emitted, as described for
    ''' the Specified pattern above.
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
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Reply marker with no content. Receiving this element at all is the signal that the update was
''' accepted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class success
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Message contract for the outgoing call. IsWrapped False puts the updateAePPhsPred element
''' straight into the SOAP body with no extra operation wrapper element around it.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAePPhsPredRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePPhsPred As OnlineForms.QUADALIN.updateAePPhsPred
    
    ''' <summary>
    ''' Leaves the body member as Nothing. Assign updateAePPhsPred before sending, or the body
    ''' carries no payload.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAePPhsPred As OnlineForms.QUADALIN.updateAePPhsPred)
        MyBase.New
        Me.updateAePPhsPred = updateAePPhsPred
    End Sub
End Class

''' <summary>
''' Message contract for the reply. With IsWrapped False the body's success element maps straight
''' onto the success field.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAePPhsPredResponse
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public success As OnlineForms.QUADALIN.success
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a response be built around an existing success instance, for example when composing a
    ''' reply in tests.
    ''' </summary>
    Public Sub New(ByVal success As OnlineForms.QUADALIN.success)
        MyBase.New
        Me.success = success
    End Sub
End Class

''' <summary>
''' WCF client for the update operation. ClientBase owns the channel, and this class adds overloads
''' that hide the request and response message wrappers from callers.
''' </summary>
<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAePPhsPredPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.updateAePPhsPredPortType)
    Implements OnlineForms.QUADALIN.updateAePPhsPredPortType
    
    ''' <summary>
    ''' Uses the client endpoint configuration for this contract. ClientBase throws if the
    ''' configuration has no matching endpoint or more than one.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Selects a named endpoint from configuration, which is needed when several endpoints share
    ''' this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and behaviors from the named endpoint but sends to remoteAddress instead
    ''' of the configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Builds the client entirely from code with no configuration lookup. Both the binding and the
    ''' address must be supplied.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Interface implementation reached only through the port type interface. It passes the full
    ''' request message to the channel and returns the full response message.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAePPhsPredPortType_updateAePPhsPred(ByVal request As OnlineForms.QUADALIN.updateAePPhsPredRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.updateAePPhsPredPortType.updateAePPhsPred
        Return MyBase.Channel.updateAePPhsPred(request)
    End Function
    
    ''' <summary>
    ''' Convenience overload: accepts the bare payload, builds the request message and returns just
    ''' the success element.
    ''' </summary>
    Public Function updateAePPhsPred(ByVal updateAePPhsPred1 As OnlineForms.QUADALIN.updateAePPhsPred) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.updateAePPhsPredRequest = New OnlineForms.QUADALIN.updateAePPhsPredRequest()
        inValue.updateAePPhsPred = updateAePPhsPred1
        ' The cast to the interface is what routes this call to the implementation above, because
        ' that member is exposed under a different name. A SOAP fault raises an exception from the
        ' channel, so execution never reaches the return.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.updateAePPhsPredPortType).updateAePPhsPred(inValue)
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the interface method, again forwarding the whole request message
    ''' unchanged to the channel.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_updateAePPhsPredPortType_updateAePPhsPredAsync(ByVal request As OnlineForms.QUADALIN.updateAePPhsPredRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.updateAePPhsPredPortType.updateAePPhsPredAsync
        Return MyBase.Channel.updateAePPhsPredAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response message. Callers must read
    ''' success from the awaited result themselves.
    ''' </summary>
    Public Function updateAePPhsPredAsync(ByVal updateAePPhsPred As OnlineForms.QUADALIN.updateAePPhsPred) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.updateAePPhsPredRequest = New OnlineForms.QUADALIN.updateAePPhsPredRequest()
        inValue.updateAePPhsPred = updateAePPhsPred
        Return CType(Me,OnlineForms.QUADALIN.updateAePPhsPredPortType).updateAePPhsPredAsync(inValue)
    End Function
End Class
