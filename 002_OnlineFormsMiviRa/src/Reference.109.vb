''' <summary>
''' Defines data holders that XmlSerializer writes to and reads from SOAP message XML, plus two
''' message-contract wrappers that put one such holder straight into a request body. Each holder
''' keeps its values in private fields behind properties whose setters store the value and then
''' raise PropertyChanged with the property's name, so listeners hear about every assignment, even
''' one that repeats the current value. The outer types pair an attributes object with a details
''' object in a fixed element order. The insert and find wrappers add a facade XML attribute that is
''' written only when its matching Specified flag is True. No member checks its input; any value,
''' including Nothing, is stored and passed on unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeKacRequestDTypeAttributes
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' These AttributeType fields are reached only through the properties below; a field still
    ''' Nothing at serialization has its element left out of the XML rather than written empty.
    ''' </summary>
    Private transNoField As AttributeType
    
    Private seqField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    Private locIdField As AttributeType
    
    Private apIdField As AttributeType
    
    Private lockIdField As AttributeType
    
    Private qtyField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Every setter in this class follows the same order: store first, then notify, so a handler
    ''' that reads transNo inside the event already sees the new value; with no equality check,
    ''' assigning the same value twice raises two events.
    ''' </summary>
    Public Property transNo() As AttributeType
        Get
            Return Me.transNoField
        End Get
        Set
            Me.transNoField = value
            ' The string passed must match the property name exactly, since listeners match on it;
            ' renaming the property without changing this literal makes listeners refresh the
            ' wrong thing or nothing.
            Me.RaisePropertyChanged("transNo")
        End Set
    End Property
    
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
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
    
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other members, this property adds no rule of its own; the AttributeType it carries
    ''' is stored by reference as given.
    ''' </summary>
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    Public Property apId() As AttributeType
        Get
            Return Me.apIdField
        End Get
        Set
            Me.apIdField = value
            Me.RaisePropertyChanged("apId")
        End Set
    End Property
    
    Public Property lockId() As AttributeType
        Get
            Return Me.lockIdField
        End Get
        Set
            Me.lockIdField = value
            Me.RaisePropertyChanged("lockId")
        End Set
    End Property
    
    Public Property qty() As AttributeType
        Get
            Return Me.qtyField
        End Get
        Set
            Me.qtyField = value
            Me.RaisePropertyChanged("qty")
        End Set
    End Property
    
    ''' <summary>
    ''' Held as an AttributeType like every other field, so no date parsing, formatting or range
    ''' check happens in this class.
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
    ''' Listeners attach here; the hidden backing delegate is what RaisePropertyChanged invokes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' In VB, RaiseEvent does nothing when no handler is attached, so no Nothing check is
        ' needed here, unlike the copy-then-check form used in other classes in this file.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' This type has no data members, so it serializes as an empty element and no setter ever raises
''' its change event.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeKacRequestDTypeDetails
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Not marked as an anonymous type, so unlike its part types it maps to a named schema type; it
''' bundles one attributes object and one details object.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndApiType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private attributesField As AeSFndApiTypeAttributes
    
    Private detailsField As AeSFndApiTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Order 0 and Order 1 force attributes to be written before details; once Order is used, any
    ''' element member added to this class must also be given its own Order value or the serializer
    ''' rejects the type.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSFndApiTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSFndApiTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The event's backing field is copied to a local first, so a handler removed on another
        ' thread between the check and the call cannot turn the call into an invocation on
        ' Nothing.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Carries a find request: the object to match on, an optional sort list and the facade attribute,
''' each serialized in the order the Order values and attribute rules give.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAePReqEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aePReqEField As AePReqEType
    
    ''' <summary>
    ''' When Nothing, the list element is left out entirely; an empty array instead produces an
    ''' empty list element with no sortOrder children.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Starts as WORKMGT, but the serializer writes it only when facadeSpecified is True, so a new
    ''' instance sends no facade attribute at all; after reading XML that lacks the attribute, the
    ''' value stays WORKMGT.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.WORKMGT
    
    ''' <summary>
    ''' Defaults to False; setting facade does not change this flag, so callers that want the
    ''' attribute sent must set both.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aePReqE() As AePReqEType
        Get
            Return Me.aePReqEField
        End Get
        Set
            Me.aePReqEField = value
            Me.RaisePropertyChanged("aePReqE")
        End Set
    End Property
    
    ''' <summary>
    ''' Each array entry becomes a sortOrder child of a list element; with IsNullable False, entries
    ''' that are Nothing are left out instead of being written with a nil marker.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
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
    ''' Written as an XML attribute on this object's own element rather than as a child element, so
    ''' it takes no Order value.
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
    ''' XmlSerializer pairs a Boolean named after a member plus Specified with that member: True
    ''' writes facade, False leaves it out, and on reading, the serializer sets it True when the
    ''' attribute is present; XmlIgnore keeps the flag itself out of the XML.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' Insert request holding one AeSFndApiType plus the facade attribute, following the same Specified
''' rule as the find request.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeSFndApi
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSFndApiField As AeSFndApiType
    
    ''' <summary>
    ''' Defaults to FINANCE. For example, new insertAeSFndApi() with only aeSFndApi set sends no
    ''' facade attribute, because facadeSpecified is still False.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.FINANCE
    
    Private facadeFieldSpecified As Boolean
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSFndApi() As AeSFndApiType
        Get
            Return Me.aeSFndApiField
        End Get
        Set
            Me.aeSFndApiField = value
            Me.RaisePropertyChanged("aeSFndApi")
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' With IsWrapped False, no wrapper element is added around the body member, so the insertAeSFndApi
''' element sits directly under the SOAP body.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeSFndApiRequest
    
    ''' <summary>
    ''' A public field rather than a property; the contract serializes it as the single body part in
    ''' the given namespace.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeSFndApi As insertAeSFndApi
    
    ''' <summary>
    ''' The parameterless constructor lets the messaging layer create the object and fill the field
    ''' later.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference as given; passing Nothing yields a request whose body part is Nothing.
    ''' </summary>
    Public Sub New(ByVal insertAeSFndApi As insertAeSFndApi)
        MyBase.New
        Me.insertAeSFndApi = insertAeSFndApi
    End Sub
End Class

''' <summary>
''' Same shape as the insert request but carries an updateAeCInvD object as its only unwrapped body
''' part.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeCInvDRequest
    
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCInvD As updateAeCInvD
    
    Public Sub New()
        MyBase.New
    End Sub
    
    ''' <summary>
    ''' Stores the reference as given, with no copy or check.
    ''' </summary>
    Public Sub New(ByVal updateAeCInvD As updateAeCInvD)
        MyBase.New
        Me.updateAeCInvD = updateAeCInvD
    End Sub
End Class

''' <summary>
''' With no data members, this type always serializes as an empty details element inside
''' AeSFndApiType.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSFndApiTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpXTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Four AttributeType fields; one still Nothing leaves its element out of the XML.
    ''' </summary>
    Private shopField As AttributeType
    
    Private roleIdField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set(ByVal value As AttributeType)
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    '''<remarks/>
    Public Property roleId() As AttributeType
        Get
            Return Me.roleIdField
        End Get
        Set(ByVal value As AttributeType)
            Me.roleIdField = value
            Me.RaisePropertyChanged("roleId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set(ByVal value As AttributeType)
            Me.editDateField = value
            Me.RaisePropertyChanged("editDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editClerk() As AttributeType
        Get
            Return Me.editClerkField
        End Get
        Set(ByVal value As AttributeType)
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' The hidden backing field for this event is what RaisePropertyChanged reads below.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local shares the event's name, which VB allows because a local hides the member
        ' inside the method; the backing delegate is reached through PropertyChangedEvent and
        ' copied so the check and the call see the same value.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeLShpXTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' With no properties, nothing in this class raises the event, and the type serializes as an
    ''' empty element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' A named schema type pairing an attributes object and a details object; Order 0 and Order 1 below
''' fix their element order.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class AeCpConsultInvType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A value of Nothing causes the attributes element to be left out of the XML.
    ''' </summary>
    Private attributesField As AeCpConsultInvTypeAttributes
    
    Private detailsField As AeCpConsultInvTypeDetails
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCpConsultInvTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCpConsultInvTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' The backing delegate is reached through RaiseEvent here, which does nothing when no handler
    ''' is attached.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Insert request for an AeCpConsultInvType, with the same facade and facadeSpecified rules as the
''' other insert and find wrappers.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeCpConsultInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeCpConsultInvField As AeCpConsultInvType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Sets the facade default in the constructor rather than in the field declaration; the effect
    ''' is the same, and because XmlSerializer calls this constructor when reading, facade stays
    ''' PURCHASING if the XML has no facade attribute.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.facadeField = FacadeType.PURCHASING
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCpConsultInv() As AeCpConsultInvType
        Get
            Return Me.aeCpConsultInvField
        End Get
        Set
            Me.aeCpConsultInvField = value
            Me.RaisePropertyChanged("aeCpConsultInv")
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
    ''' Still False after construction, so PURCHASING is not sent unless a caller sets this flag to
    ''' True.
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
    ''' Called by each setter after storing the value, so handlers always read the updated property.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
