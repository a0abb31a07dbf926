' Defines the XML-serialized message classes and the service client for two SOAP operations:
' inserting an AeCpPayApp record and finding AeSDepE records. Each data class keeps its values in
' private backing fields, and every property setter raises PropertyChanged, so a bound UI or
' caller can track edits. An AeSDepEType pairs an attributes object with a details object, and
' those details hold an array of AeSDepEUdfType, which repeats the same attributes and details
' pattern. To insert, insertAeCpPayAppPortTypeClient wraps the caller's insertAeCpPayApp object in
' an insertAeCpPayAppRequest, sends it through the WCF channel and unwraps the response.
' findAeSDepEByDocument bundles the AeSDepEType to search with, a sort order list and an optional
' facade attribute.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization

''' <summary>
''' AnonymousType:=true makes XmlSerializer treat this class as the inline content of the element
''' that holds it, not as a named schema type. No property carries an XmlElement name, so each
''' AttributeType value is written as a child element named after its property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeCpPayAppDFundTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A field left as Nothing is left out of the XML on serialization, because the elements are
    ''' not marked nullable; a missing element likewise leaves the field as Nothing on read.
    ''' </summary>
    Private payAppNoField As AttributeType
    
    Private lineItemField As AttributeType
    
    Private fundingSourceField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private refSequenceField As AttributeType
    
    Private seqNoField As AttributeType
    
    Private expenseAmtField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Public Property payAppNo() As AttributeType
        Get
            Return Me.payAppNoField
        End Get
        Set
            ' The value is stored before the event is raised, so a handler that reads payAppNo
            ' sees the new value. The event fires on every assignment, even when the value is
            ' unchanged, and the same holds for every setter in this document.
            Me.payAppNoField = value
            Me.RaisePropertyChanged("payAppNo")
        End Set
    End Property
    
    Public Property lineItem() As AttributeType
        Get
            Return Me.lineItemField
        End Get
        Set
            Me.lineItemField = value
            Me.RaisePropertyChanged("lineItem")
        End Set
    End Property
    
    Public Property fundingSource() As AttributeType
        Get
            Return Me.fundingSourceField
        End Get
        Set
            Me.fundingSourceField = value
            Me.RaisePropertyChanged("fundingSource")
        End Set
    End Property
    
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
        End Set
    End Property
    
    Public Property refSequence() As AttributeType
        Get
            Return Me.refSequenceField
        End Get
        Set
            Me.refSequenceField = value
            Me.RaisePropertyChanged("refSequence")
        End Set
    End Property
    
    Public Property seqNo() As AttributeType
        Get
            Return Me.seqNoField
        End Get
        Set
            Me.seqNoField = value
            Me.RaisePropertyChanged("seqNo")
        End Set
    End Property
    
    Public Property expenseAmt() As AttributeType
        Get
            Return Me.expenseAmtField
        End Get
        Set
            Me.expenseAmtField = value
            Me.RaisePropertyChanged("expenseAmt")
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
    
    ''' <summary>
    ''' Declared once per class, so each message object has its own subscriber list; copying values
    ''' into another instance does not carry handlers over.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so no null check is needed before
    ''' raising. It is Protected, so a derived class can raise notifications for its own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Has no data members, so an instance serializes as an empty element and only carries the
''' change-notification plumbing shared by every class here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeCpPayAppDFundTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' IsWrapped:=false puts the body member directly into the SOAP body, with no extra wrapper element
''' named after the message.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeCpPayAppRequest
    
    ''' <summary>
    ''' Order:=0 makes this the first and only element of the body. If it is Nothing, the body has
    ''' no payload element.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeCpPayApp As insertAeCpPayApp
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Lets a caller build the request in one step. insertAeCpPayAppPortTypeClient uses the
    ''' parameterless form and then assigns the field.
    ''' </summary>
    Public Sub New(ByVal insertAeCpPayApp As insertAeCpPayApp)
        MyBase.New
        Me.insertAeCpPayApp = insertAeCpPayApp
    End Sub
End Class

''' <summary>
''' ClientBase builds and caches the channel to the service endpoint. Every call in this class ends
''' up in MyBase.Channel, which carries out the actual SOAP exchange.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class insertAeCpPayAppPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAeCpPayAppPortType)
    Implements OnlineForms.QUADALIN.insertAeCpPayAppPortType
    
    ''' <summary>
    ''' Uses the single client endpoint in the application configuration for this contract.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Picks a named endpoint from the application configuration when more than one is defined for
    ''' this contract.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub
    
    ''' <summary>
    ''' Takes the binding and settings from the named configuration entry but sends to remoteAddress
    ''' instead of the configured address.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Configures the client entirely in code, with no configuration file entry needed.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Implements the contract method explicitly under a different name. EditorBrowsable Advanced
    ''' hides it from ordinary IntelliSense, so callers normally use the unwrapped insertAeCpPayApp
    ''' overload below.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeCpPayAppPortType_insertAeCpPayApp(ByVal request As OnlineForms.QUADALIN.insertAeCpPayAppRequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAeCpPayAppPortType.insertAeCpPayApp
        Return MyBase.Channel.insertAeCpPayApp(request)
    End Function
    
    ''' <summary>
    ''' Convenience wrapper that takes the bare payload and returns only its success member. Any
    ''' exception raised by the channel, such as a communication error or a fault, reaches the
    ''' caller unchanged, because nothing here catches it.
    ''' </summary>
    Public Function insertAeCpPayApp(ByVal insertAeCpPayApp1 As OnlineForms.QUADALIN.insertAeCpPayApp) As OnlineForms.QUADALIN.success
        Dim inValue As OnlineForms.QUADALIN.insertAeCpPayAppRequest = New OnlineForms.QUADALIN.insertAeCpPayAppRequest()
        inValue.insertAeCpPayApp = insertAeCpPayApp1
        ' The cast to the interface is needed because the implementing method is public only under
        ' its prefixed name. Calling through the interface dispatches to the explicit
        ' implementation above, which forwards to the channel.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAeCpPayAppPortType).insertAeCpPayApp(inValue)
        ' Only the success member of the response object is returned; the rest of the response is
        ' discarded.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Asynchronous counterpart of the explicit implementation. It returns the channel's task
    ''' directly, so the call is already in flight when this method returns.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAeCpPayAppPortType_insertAeCpPayAppAsync(ByVal request As OnlineForms.QUADALIN.insertAeCpPayAppRequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAeCpPayAppPortType.insertAeCpPayAppAsync
        Return MyBase.Channel.insertAeCpPayAppAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous overload, this returns the whole response task rather than just
    ''' success, so the caller must await it and read success itself.
    ''' </summary>
    Public Function insertAeCpPayAppAsync(ByVal insertAeCpPayApp As OnlineForms.QUADALIN.insertAeCpPayApp) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.QUADALIN.insertAeCpPayAppRequest = New OnlineForms.QUADALIN.insertAeCpPayAppRequest()
        inValue.insertAeCpPayApp = insertAeCpPayApp
        Return CType(Me,OnlineForms.QUADALIN.insertAeCpPayAppPortType).insertAeCpPayAppAsync(inValue)
    End Function
End Class

''' <summary>
''' Request payload for the AeSDepE lookup. The two Order values fix the element sequence as aeSDepE
''' followed by list, while facade is written as an XML attribute on the enclosing element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class findAeSDepEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSDepEField As AeSDepEType
    
    ''' <summary>
    ''' Holds the sort criteria applied to the lookup. The array is exposed by reference, so
    ''' changing its items afterwards raises no PropertyChanged.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer pairs a Boolean named facadeSpecified with the facade member. The facade
    ''' attribute is written only when this flag is True, and on read the flag becomes True only if
    ''' the attribute was present.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' facade starts as SPACE, but because facadeSpecified starts False, that default is not
        ' sent until the caller also sets the flag. After reading XML with no facade attribute,
        ' the value stays SPACE and the flag stays False.
        Me.facadeField = FacadeType.SPACE
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSDepE() As AeSDepEType
        Get
            Return Me.aeSDepEField
        End Get
        Set
            Me.aeSDepEField = value
            Me.RaisePropertyChanged("aeSDepE")
        End Set
    End Property
    
    ''' <summary>
    ''' Serializes as a list wrapper element with one sortOrder child per array item.
    ''' IsNullable:=false means Nothing entries are not written as nil elements. If the array itself
    ''' is Nothing, no list element is written.
    ''' </summary>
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
    
    ''' <summary>
    ''' XmlAttribute puts facade on the element itself, outside the Order sequence used by the child
    ''' elements.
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
    ''' XmlIgnore keeps the flag out of the XML. Setting facade does not set this flag, so a caller
    ''' who wants facade sent must set both properties.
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
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A named type in the service namespace, unlike the anonymous attributes and details classes it
''' holds. Its content is written as attributes first and then details, following their Order
''' values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSDepEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Carries the record's scalar values. It is the part a lookup usually fills in as search
    ''' criteria.
    ''' </summary>
    Private attributesField As AeSDepETypeAttributes
    
    ''' <summary>
    ''' Carries the nested UDF records. Left as Nothing, no details element is written.
    ''' </summary>
    Private detailsField As AeSDepETypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSDepETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSDepETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Inline attributes of an AeSDepEType. Each value is an AttributeType written as a child element
''' named after its property, in the same way as the pay-app attributes class above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeSDepETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private activeField As AttributeType
    
    Private hatchColorField As AttributeType
    
    Private hatchPatternField As AttributeType
    
    Private densityField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    ''' <summary>
    ''' Like the other fields here, this stays Nothing unless set, and is then left out of the
    ''' serialized element.
    ''' </summary>
    Private assetActivityCodeField As AttributeType
    
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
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
    
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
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
    
    Public Property hatchColor() As AttributeType
        Get
            Return Me.hatchColorField
        End Get
        Set
            Me.hatchColorField = value
            Me.RaisePropertyChanged("hatchColor")
        End Set
    End Property
    
    Public Property hatchPattern() As AttributeType
        Get
            Return Me.hatchPatternField
        End Get
        Set
            Me.hatchPatternField = value
            Me.RaisePropertyChanged("hatchPattern")
        End Set
    End Property
    
    Public Property density() As AttributeType
        Get
            Return Me.densityField
        End Get
        Set
            Me.densityField = value
            Me.RaisePropertyChanged("density")
        End Set
    End Property
    
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    Public Property assetActivityCode() As AttributeType
        Get
            Return Me.assetActivityCodeField
        End Get
        Set
            Me.assetActivityCodeField = value
            Me.RaisePropertyChanged("assetActivityCode")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds only the UDF array of an AeSDepEType. With a single member, no Order value is needed to
''' fix element sequence.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Public Class AeSDepETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSDepEUdfListField() As AeSDepEUdfType
    
    ''' <summary>
    ''' Written as an aeSDepEUdfList wrapper containing one aeSDepEUdf element per item. Replacing
    ''' the array raises PropertyChanged, but editing its items in place does not.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSDepEUdf", IsNullable:=false)>  _
    Public Property aeSDepEUdfList() As AeSDepEUdfType()
        Get
            Return Me.aeSDepEUdfListField
        End Get
        Set
            Me.aeSDepEUdfListField = value
            Me.RaisePropertyChanged("aeSDepEUdfList")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same attributes-then-details shape as AeSDepEType, so one UDF record nests inside an
''' AeSDepEType's details. Order 0 and 1 keep attributes before details in the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSDepEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSDepEUdfTypeAttributes
    
    Private detailsField As AeSDepEUdfTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSDepEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSDepEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each UDF object raises its own PropertyChanged, so a listener on the parent AeSDepEType is
    ''' not notified when a UDF entry changes.
    ''' </summary>
    Public Event PropertyChanged As PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
