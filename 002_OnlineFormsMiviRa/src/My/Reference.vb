' Defines the XML data shapes and a service client for one remote operation that updates an
' AePPhsPred record, plus shared access to the application settings. A caller fills an
' AePPhsPredType with AttributeType values, places it in an updateAePPhsPred, and passes that to
' updateAePPhsPredPortTypeClient.updateAePPhsPred. The client wraps it in an
' updateAePPhsPredRequest message, sends it through the channel, and returns the success element
' from the updateAePPhsPredResponse. Each data class stores its values in private fields and
' raises PropertyChanged from every setter, so bound views see each change. The exception and
' nestedException classes carry a code and description, and each nested entry also names a table,
' column and value.
Option Strict On
Option Explicit On


Namespace My

    Partial Friend Class MyApplication
    End Class
End Namespace

Namespace My
    
    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        ''' <summary>
        ''' Synchronized wraps the single new MySettings so that threads reading and writing
        ''' settings through this instance are serialized; all access through Default shares this
        ''' one object.
        ''' </summary>
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
        ''' <summary>
        ''' Returns the same synchronized instance on every call, so values changed through it are
        ''' visible to every caller in the process.
        ''' </summary>
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        ''' <summary>
        ''' HideModuleName lets code write My.Settings without the module name; the property just
        ''' forwards to MySettings.Default, so there is still only one settings instance.
        ''' </summary>
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.OnlineForms.MiviRa.My.MySettings
            Get
                Return Global.OnlineForms.MiviRa.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace


''' <summary>
''' AnonymousType means the schema defines this type inline inside its element rather than as a
''' named type. The Order values 0 to 2 fix the element sequence as code, description, then the
''' nestedException list, which must match the schema order on both write and read.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class exception
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' Null when no nested entries were present. Because the XmlElement attribute on the property
    ''' is given a name and no wrapper, each entry is written as a repeated sibling element and not
    ''' inside a container element.
    ''' </summary>
    Private nestedExceptionField() As nestedException
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
    ''' An empty array and Nothing both produce no nestedException elements on output; on input the
    ''' serializer fills the array with one item per repeated element found.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlElementAttribute("nestedException", Order:=2)>  _
    Public Property nestedException() As nestedException()
        Get
            Return Me.nestedExceptionField
        End Get
        Set
            Me.nestedExceptionField = value
            Me.RaisePropertyChanged("nestedException")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters can call this without
    ''' checking. Being Protected lets a derived class raise the same event for its own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Every value here is an XML attribute and not a child element, so an entry is written as a single
''' element whose attributes are code, description, tableName, columnName and columnValue; a
''' property left as Nothing writes no attribute.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class nestedException
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private codeField As String
    
    Private descriptionField As String
    
    Private tableNameField As String
    
    Private columnNameField As String
    
    Private columnValueField As String
    
    ''' <summary>
    ''' Attribute order in XML carries no meaning, so unlike the element properties of exception
    ''' these need no Order value.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property code() As String
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
            Me.RaisePropertyChanged("code")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property tableName() As String
        Get
            Return Me.tableNameField
        End Get
        Set
            Me.tableNameField = value
            Me.RaisePropertyChanged("tableName")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property columnName() As String
        Get
            Return Me.columnNameField
        End Get
        Set
            Me.columnNameField = value
            Me.RaisePropertyChanged("columnName")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property columnValue() As String
        Get
            Return Me.columnValueField
        End Get
        Set
            Me.columnValueField = value
            Me.RaisePropertyChanged("columnValue")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Describes one field value in a request: the value itself, plus optional operator, end date, end
''' value, time unit and sort order, all written as attributes of one element. Value-type members
''' use a paired Specified flag to say whether they are sent at all.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AttributeType
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private valueField As String
    
    Private sqlOperatorField As SQLOperatorType
    
    ''' <summary>
    ''' The serializer only writes sqlOperator when this is True; it stays False until set, so
    ''' assigning sqlOperator alone sends nothing. On reading, the serializer sets it True when the
    ''' attribute is present.
    ''' </summary>
    Private sqlOperatorFieldSpecified As Boolean
    
    Private endDateField As String
    
    ''' <summary>
    ''' Decimal cannot be Nothing, so without its Specified flag a zero would be indistinguishable
    ''' from absent. For example, endValue = 5 with endValueSpecified left False writes no endValue
    ''' attribute.
    ''' </summary>
    Private endValueField As Decimal
    
    Private endValueFieldSpecified As Boolean
    
    Private unitOfMeasureField As TimeUnitOfMeasureType
    
    Private unitOfMeasureFieldSpecified As Boolean
    
    Private sortOrderField As String
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property value() As String
        Get
            Return Me.valueField
        End Get
        Set
            Me.valueField = value
            Me.RaisePropertyChanged("value")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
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
    ''' XmlIgnore keeps the flag itself out of the XML; it only controls whether sqlOperator is
    ''' emitted. Setting it also raises PropertyChanged like any data property.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sqlOperatorSpecified() As Boolean
        Get
            Return Me.sqlOperatorFieldSpecified
        End Get
        Set
            Me.sqlOperatorFieldSpecified = value
            Me.RaisePropertyChanged("sqlOperatorSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property endDate() As String
        Get
            Return Me.endDateField
        End Get
        Set
            Me.endDateField = value
            Me.RaisePropertyChanged("endDate")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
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
    ''' Must be set True together with endValue for the value to reach the service.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property endValueSpecified() As Boolean
        Get
            Return Me.endValueFieldSpecified
        End Get
        Set
            Me.endValueFieldSpecified = value
            Me.RaisePropertyChanged("endValueSpecified")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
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
    ''' Same pairing as the other flags: unitOfMeasure is written only when this is True.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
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
    ''' Held as a String but declared as the schema integer type, so the text is expected to be an
    ''' integer literal such as "3". Nothing omits the attribute, so no Specified flag is needed.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>  _
    Public Property sortOrder() As String
        Get
            Return Me.sortOrderField
        End Get
        Set
            Me.sortOrderField = value
            Me.RaisePropertyChanged("sortOrder")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The record sent for update, made of an attributes element followed by a details element, in that
''' order because of the Order values.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsPredType
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AePPhsPredTypeAttributes
    
    Private detailsField As AePPhsPredTypeDetails
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AePPhsPredTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AePPhsPredTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Groups the AttributeType entries of the record, one child element per property named after that
''' property. A property left as Nothing writes no element, so a caller sends only the entries it
''' fills in.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsPredTypeAttributes
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private predProposalField As AttributeType
    
    Private predSortCodeField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Without an XmlElement attribute these properties take their element names from the property
    ''' names and follow declaration order.
    ''' </summary>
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
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, so it is always written as an empty details element when assigned and
''' omitted when left Nothing.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AePPhsPredTypeDetails
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The operation payload: the record plus a facade attribute. It is the value the client places in
''' the request message body.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAePPhsPred
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Private aePPhsPredField As AePPhsPredType
    
    ''' <summary>
    ''' Starts as WORKMGT, but facadeFieldSpecified starts False, so this default is not sent unless
    ''' the caller sets facadeSpecified True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    Private facadeFieldSpecified As Boolean
    
    <Global.System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePPhsPred() As AePPhsPredType
        Get
            Return Me.aePPhsPredField
        End Get
        Set
            Me.aePPhsPredField = value
            Me.RaisePropertyChanged("aePPhsPred")
        End Set
    End Property
    
    <Global.System.Xml.Serialization.XmlAttributeAttribute()>  _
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
    ''' Assigning facade does not set this flag; a caller must set both for the facade attribute to
    ''' be written.
    ''' </summary>
    <Global.System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no members; an incoming empty success element deserializes into an instance of this class,
''' which is what the client returns to callers.
''' </summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 Global.System.SerializableAttribute(),  _
 Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class success
    Inherits Object
    Implements Global.System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As Global.System.ComponentModel.PropertyChangedEventHandler Implements Global.System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New Global.System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped False makes the body member the message body directly, so the updateAePPhsPred element
''' sits in the body with no extra operation wrapper element around it.
''' </summary>
<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
 Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAePPhsPredRequest
    
    ''' <summary>
    ''' The only body part; its namespace and Order 0 must match the service contract for the
    ''' element to be recognised.
    ''' </summary>
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAePPhsPred As OnlineForms.MiviRa.updateAePPhsPred
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build the message in one step from a payload; the parameterless constructor
    ''' leaves the body member Nothing.
    ''' </summary>
    Public Sub New(ByVal updateAePPhsPred As OnlineForms.MiviRa.updateAePPhsPred)
        MyBase.New
        Me.updateAePPhsPred = updateAePPhsPred
    End Sub
End Class

''' <summary>
''' Also unwrapped: the success element is the whole response body, and the serializer places it in
''' this field.
''' </summary>
<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced),  _
 Global.System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAePPhsPredResponse
    
    <Global.System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public success As OnlineForms.MiviRa.success
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal success As OnlineForms.MiviRa.success)
        MyBase.New
        Me.success = success
    End Sub
End Class

''' <summary>
''' Service proxy built on ClientBase, which creates and owns the channel. The base class manages
''' the channel's life, so an instance is opened on first call and should be closed or disposed by
''' its user.
''' </summary>
<Global.System.Diagnostics.DebuggerStepThroughAttribute(),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Class updateAePPhsPredPortTypeClient
    Inherits Global.System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAePPhsPredPortType)
    Implements OnlineForms.MiviRa.updateAePPhsPredPortType
    
    ''' <summary>
    ''' Uses the single client endpoint for this contract from the application configuration;
    ''' ClientBase fails if none or more than one matches.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Chooses a named endpoint from configuration, for when several endpoints serve this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' The address string overrides the one in the named configuration entry, while binding
    ''' settings still come from configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As Global.System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Configures binding and address in code with no configuration entry needed.
    ''' </summary>
    Public Sub New(ByVal binding As Global.System.ServiceModel.Channels.Binding, ByVal remoteAddress As Global.System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation at message level: the request passes unchanged to the
    ''' underlying channel and the raw response message comes back.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAePPhsPredPortType_updateAePPhsPred(ByVal request As OnlineForms.MiviRa.updateAePPhsPredRequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAePPhsPredPortType.updateAePPhsPred
        Return MyBase.Channel.updateAePPhsPred(request)
    End Function
    
    ''' <summary>
    ''' Convenience call taking just the payload: it wraps the payload in a new request, calls the
    ''' message-level method, and unwraps the result.
    ''' </summary>
    Public Function updateAePPhsPred(ByVal updateAePPhsPred1 As OnlineForms.MiviRa.updateAePPhsPred) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAePPhsPredRequest = New OnlineForms.MiviRa.updateAePPhsPredRequest()
        inValue.updateAePPhsPred = updateAePPhsPred1
        ' Casting Me to the contract reaches the explicitly implemented method above, which is not
        ' callable by name on the class as updateAePPhsPred.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAePPhsPredPortType).updateAePPhsPred(inValue)
        ' Returns only the success body; if the service reply lacks that element, the result is
        ' Nothing rather than an error.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous form of the message-level call; the channel returns a task that finishes when
    ''' the reply arrives.
    ''' </summary>
    <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAePPhsPredPortType_updateAePPhsPredAsync(ByVal request As OnlineForms.MiviRa.updateAePPhsPredRequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAePPhsPredPortType.updateAePPhsPredAsync
        Return MyBase.Channel.updateAePPhsPredAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous helper, this returns the whole response message in the task, so
    ''' callers read success from the awaited result themselves.
    ''' </summary>
    Public Function updateAePPhsPredAsync(ByVal updateAePPhsPred As OnlineForms.MiviRa.updateAePPhsPred) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAePPhsPredRequest = New OnlineForms.MiviRa.updateAePPhsPredRequest()
        inValue.updateAePPhsPred = updateAePPhsPred
        ' Routes through the explicit interface method like the synchronous helper, so both paths
        ' use the same channel call.
        Return CType(Me,OnlineForms.MiviRa.updateAePPhsPredPortType).updateAePPhsPredAsync(inValue)
    End Function
End Class
