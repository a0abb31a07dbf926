' Declares the XML-serializable message types and a WCF client proxy used to exchange SOAP
' messages with a web service. To update a record, a caller builds an updateAeMoE tree and
' XmlSerializer turns it into elements in one shared XML namespace. The tree's AeMoEType pairs an
' AeMoETypeAttributes record of AttributeType values with an AeMoETypeDetails of child arrays, and
' each AeMoEmployeeDType entry in those arrays again pairs attributes with details. Separately,
' insertAePlanProEPortTypeClient wraps an insertAePlanProE payload in an insertAePlanProERequest
' message and sends it through the ClientBase channel. It returns either the response's success
' member or, on the asynchronous path, the whole response. Every data class implements
' INotifyPropertyChanged, and each property setter stores its value before raising PropertyChanged
' with its own name, so bound views follow changes without extra wiring.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AePlanProEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' When no listener has attached, the event has no handlers, and VB's RaiseEvent then does
    ''' nothing, so the raise helper below needs no null check.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built on each call, so listeners receive exactly the
        ' string passed in. A name that matches no property notifies nobody useful and raises no
        ' error.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Partial Public Class insertAePlanProERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAePlanProE As OnlineForms.QUADALIN.insertAePlanProE
    
    '''<remarks/>
    Public Sub New()
        ' This leaves the single body member as Nothing, so the caller must assign
        ' insertAePlanProE before sending, because the message body is built from that member.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAePlanProE As OnlineForms.QUADALIN.insertAePlanProE)
        MyBase.New
        ' The contract is unwrapped (IsWrapped false), so this member's element, in the service
        ' namespace at Order 0, becomes a direct child of the SOAP body instead of sitting inside
        ' a wrapper element.
        Me.insertAePlanProE = insertAePlanProE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Partial Public Class insertAePlanProEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.QUADALIN.insertAePlanProEPortType)
    Implements OnlineForms.QUADALIN.insertAePlanProEPortType
    
    '''<remarks/>
    Public Sub New()
        ' Binding and address are read from the application configuration entry for this contract.
        ' ClientBase fails here when the configuration holds no matching endpoint or more than
        ' one.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Selects a named endpoint element from configuration, which is needed when several
        ' endpoints exist for the same contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Keeps the binding and behaviours of the named configuration entry but replaces its
        ' address. ClientBase parses this string into an EndpointAddress, so it must be a
        ' well-formed absolute URI.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Works like the string overload, but takes a ready EndpointAddress, which can carry
        ' identity and headers as well as the URI.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        ' Bypasses configuration entirely. The caller supplies both binding and address in code,
        ' so no config file entry is read.
        MyBase.New(binding, remoteAddress)
    End Sub
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAePlanProEPortType_insertAePlanProE(ByVal request As OnlineForms.QUADALIN.insertAePlanProERequest) As OnlineForms.QUADALIN.updateAePPhsPredResponse Implements OnlineForms.QUADALIN.insertAePlanProEPortType.insertAePlanProE
        ' This explicit contract implementation passes the request message unchanged to the
        ' channel proxy that ClientBase creates. ClientBase opens the channel on first use, and
        ' communication failures or SOAP faults surface here as exceptions.
        Return MyBase.Channel.insertAePlanProE(request)
    End Function
    
    '''<remarks/>
    Public Function insertAePlanProE(ByVal insertAePlanProE1 As OnlineForms.QUADALIN.insertAePlanProE) As OnlineForms.QUADALIN.success
        ' Lets callers pass only the payload, while this method builds the request message around
        ' it so the message-contract wrapper stays hidden.
        Dim inValue As OnlineForms.QUADALIN.insertAePlanProERequest = New OnlineForms.QUADALIN.insertAePlanProERequest()
        inValue.insertAePlanProE = insertAePlanProE1
        ' Casting Me to the contract interface dispatches to the explicit implementation above.
        ' That implementation is the single place that touches the channel, so the payload
        ' overloads and the request-level methods send through the same code.
        Dim retVal As OnlineForms.QUADALIN.updateAePPhsPredResponse = CType(Me,OnlineForms.QUADALIN.insertAePlanProEPortType).insertAePlanProE(inValue)
        ' Only the success member of the reply goes back to the caller. Code that needs the full
        ' response has to call the request-level method or the async overload instead.
        Return retVal.success
    End Function
    
    '''<remarks/>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function QUADALIN_insertAePlanProEPortType_insertAePlanProEAsync(ByVal request As OnlineForms.QUADALIN.insertAePlanProERequest) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse) Implements OnlineForms.QUADALIN.insertAePlanProEPortType.insertAePlanProEAsync
        ' Task-based counterpart of the forwarding method. The task completes when the reply
        ' arrives, and it faults where the synchronous call would throw.
        Return MyBase.Channel.insertAePlanProEAsync(request)
    End Function
    
    '''<remarks/>
    Public Function insertAePlanProEAsync(ByVal insertAePlanProE As OnlineForms.QUADALIN.insertAePlanProE) As System.Threading.Tasks.Task(Of OnlineForms.QUADALIN.updateAePPhsPredResponse)
        ' Wraps the payload the same way the synchronous overload does, so both overloads send
        ' identical messages for the same input.
        Dim inValue As OnlineForms.QUADALIN.insertAePlanProERequest = New OnlineForms.QUADALIN.insertAePlanProERequest()
        inValue.insertAePlanProE = insertAePlanProE
        ' Unlike the synchronous overload, the task yields the whole response object rather than
        ' its success member, so callers await it and read success themselves.
        Return CType(Me,OnlineForms.QUADALIN.insertAePlanProEPortType).insertAePlanProEAsync(inValue)
    End Function
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class updateAeMoE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the root payload of the update, serialized first (Order 0) as the aeMoE child element;
    ''' while it is Nothing that element is left out.
    ''' </summary>
    Private aeMoEField As AeMoEType
    
    ''' <summary>
    ''' Backing value for the facade XML attribute. Because it is an enum it always holds some
    ''' value, even when the attribute is meant to be absent, which is why the separate flag below
    ''' exists.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer consults this flag by its naming convention. The facade attribute is written
    ''' only while the flag is True, and deserialization sets it to True when the attribute was
    ''' present in the input.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Raised after every assignment to any of the three properties, including an assignment that
    ''' repeats the current value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' This pre-selects SPACEMGT, but facadeFieldSpecified keeps its Boolean default of False.
        ' Example: New updateAeMoE() serializes with no facade attribute at all, and only after
        ' facadeSpecified = True does the output carry facade with the SPACEMGT value.
        Me.facadeField = FacadeType.SPACEMGT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeMoE() As AeMoEType
        Get
            Return Me.aeMoEField
        End Get
        Set
            ' The field is stored before the event fires, so a handler that reads aeMoE back
            ' already sees the new reference. No equality check comes first, so reassigning the
            ' same object still notifies.
            Me.aeMoEField = value
            Me.RaisePropertyChanged("aeMoE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Returns the enum value even while facadeSpecified is False, so reading facade alone
            ' cannot tell whether the attribute was present in the XML.
            Return Me.facadeField
        End Get
        Set
            ' Setting facade leaves facadeSpecified untouched, so changing the value on a new
            ' object still keeps the attribute out of the XML until the flag is set.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML; its only effect on the output is
            ' whether facade is emitted.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Clearing this after a deserialize drops facade from the next serialize, even though
            ' facadeField still holds the value that was read.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Setters pass literal strings here. Renaming a property without also changing its string
        ' would break any binding that listens for the new name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeMoEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Holds the scalar values of the record, written first as the attributes element because of
    ''' Order 0.
    ''' </summary>
    Private attributesField As AeMoETypeAttributes
    
    ''' <summary>
    ''' Holds the child collections, written second as the details element. XmlSerializer rejects a
    ''' type where only some element members carry Order, so any element property added to this
    ''' class needs its own distinct Order value too.
    ''' </summary>
    Private detailsField As AeMoETypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeMoETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' A listener receives the name "attributes" here and "details" in the next setter.
            ' Replacing a nested object raises this event, but changes made inside that object
            ' raise only the nested object's own event.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeMoETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Listeners attached to this object hear only about replacements of its two members, never
        ' about edits inside the attributes or details objects.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AeMoETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field in this class is an AttributeType. Without an XmlElement attribute to rename
    ''' them, each one is written as its own element named after its property, and a field left as
    ''' Nothing is omitted from the XML.
    ''' </summary>
    Private moveIdField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private statusCodeField As AttributeType
    
    Private moTypeField As AttributeType
    
    ''' <summary>
    ''' Like the other date-named fields here, this is an AttributeType rather than a DateTime, so
    ''' this class applies no date parsing or formatting.
    ''' </summary>
    Private reviewDateField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private ocCodeField As AttributeType
    
    Private requestorField As AttributeType
    
    Private contactField As AttributeType
    
    Private contactPhField As AttributeType
    
    Private contactMcField As AttributeType
    
    ''' <summary>
    ''' The three manager-prefixed fields sit beside companyId, deptId and ocCode with the same base
    ''' names, but they are stored independently, and this class does not keep the two sets
    ''' consistent.
    ''' </summary>
    Private managerCompanyIdField As AttributeType
    
    Private managerDeptIdField As AttributeType
    
    Private managerOcCodeField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    ''' <summary>
    ''' The four est-prefixed fields are AttributeType values too, so this class enforces no numeric
    ''' type, range or sum across them.
    ''' </summary>
    Private estLaborField As AttributeType
    
    Private estMaterialField As AttributeType
    
    Private estEquipmentField As AttributeType
    
    Private estContractField As AttributeType
    
    Private entDateField As AttributeType
    
    Private entClerkField As AttributeType
    
    Private linkTranxNumField As AttributeType
    
    Private longDescField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' Raised once per property assignment with that property's name. This class has twenty-eight
    ''' such properties and no batch update, so filling a whole record fires twenty-eight events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Public Property moveId() As AttributeType
        Get
            Return Me.moveIdField
        End Get
        Set
            ' As in every setter of this class, the new value is stored before the event is
            ' raised, and no comparison with the old value takes place.
            Me.moveIdField = value
            Me.RaisePropertyChanged("moveId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            ' The getter hands back the stored AttributeType reference itself, so editing that
            ' object's contents does not raise PropertyChanged on this class.
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property moType() As AttributeType
        Get
            Return Me.moTypeField
        End Get
        Set
            Me.moTypeField = value
            Me.RaisePropertyChanged("moType")
        End Set
    End Property
    
    '''<remarks/>
    Public Property reviewDate() As AttributeType
        Get
            Return Me.reviewDateField
        End Get
        Set
            Me.reviewDateField = value
            Me.RaisePropertyChanged("reviewDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            Me.deptIdField = value
            Me.RaisePropertyChanged("deptId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property requestor() As AttributeType
        Get
            Return Me.requestorField
        End Get
        Set
            Me.requestorField = value
            Me.RaisePropertyChanged("requestor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contact() As AttributeType
        Get
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
            Me.RaisePropertyChanged("contact")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contactPh() As AttributeType
        Get
            Return Me.contactPhField
        End Get
        Set
            Me.contactPhField = value
            Me.RaisePropertyChanged("contactPh")
        End Set
    End Property
    
    '''<remarks/>
    Public Property contactMc() As AttributeType
        Get
            Return Me.contactMcField
        End Get
        Set
            Me.contactMcField = value
            Me.RaisePropertyChanged("contactMc")
        End Set
    End Property
    
    '''<remarks/>
    Public Property managerCompanyId() As AttributeType
        Get
            Return Me.managerCompanyIdField
        End Get
        Set
            Me.managerCompanyIdField = value
            Me.RaisePropertyChanged("managerCompanyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property managerDeptId() As AttributeType
        Get
            Return Me.managerDeptIdField
        End Get
        Set
            Me.managerDeptIdField = value
            Me.RaisePropertyChanged("managerDeptId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property managerOcCode() As AttributeType
        Get
            Return Me.managerOcCodeField
        End Get
        Set
            Me.managerOcCodeField = value
            Me.RaisePropertyChanged("managerOcCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sortCode() As AttributeType
        Get
            Return Me.sortCodeField
        End Get
        Set
            Me.sortCodeField = value
            Me.RaisePropertyChanged("sortCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estLabor() As AttributeType
        Get
            Return Me.estLaborField
        End Get
        Set
            Me.estLaborField = value
            Me.RaisePropertyChanged("estLabor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estMaterial() As AttributeType
        Get
            Return Me.estMaterialField
        End Get
        Set
            Me.estMaterialField = value
            Me.RaisePropertyChanged("estMaterial")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estEquipment() As AttributeType
        Get
            Return Me.estEquipmentField
        End Get
        Set
            Me.estEquipmentField = value
            Me.RaisePropertyChanged("estEquipment")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estContract() As AttributeType
        Get
            Return Me.estContractField
        End Get
        Set
            Me.estContractField = value
            Me.RaisePropertyChanged("estContract")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entDate() As AttributeType
        Get
            Return Me.entDateField
        End Get
        Set
            Me.entDateField = value
            ' entDate and entClerk, like editDate and editClerk below, are plain settable values
            ' here, and nothing in this class fills them in automatically.
            Me.RaisePropertyChanged("entDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property entClerk() As AttributeType
        Get
            Return Me.entClerkField
        End Get
        Set
            Me.entClerkField = value
            Me.RaisePropertyChanged("entClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property linkTranxNum() As AttributeType
        Get
            Return Me.linkTranxNumField
        End Get
        Set
            Me.linkTranxNumField = value
            Me.RaisePropertyChanged("linkTranxNum")
        End Set
    End Property
    
    '''<remarks/>
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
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
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Every setter in this class passes a string that matches its property name exactly. A new
        ' property must follow the same pattern for bindings to see it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AeMoETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Stored as arrays rather than lists. The XmlArrayItem attribute on the property writes a
    ''' wrapper element named after the property, holding one aeMoEmployeeD child element per array
    ''' entry.
    ''' </summary>
    Private aeMoEmployeeDListField() As AeMoEmployeeDType
    
    ''' <summary>
    ''' Serialized the same way as the list above, with each entry written as an aeMoAssetD element
    ''' inside an aeMoAssetDList wrapper.
    ''' </summary>
    Private aeMoAssetDListField() As AeMoAssetDType
    
    ''' <summary>
    ''' Each entry becomes an aeMoEUdf element inside an aeMoEUdfList wrapper.
    ''' </summary>
    Private aeMoEUdfListField() As AeMoEUdfType
    
    ''' <summary>
    ''' Signals only when one of the three arrays is replaced as a whole.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEmployeeD", IsNullable:=false)>  _
    Public Property aeMoEmployeeDList() As AeMoEmployeeDType()
        Get
            ' Returns the array reference itself. Changing one entry in place, or resizing a copy,
            ' raises no PropertyChanged, so only assigning a whole array notifies listeners.
            Return Me.aeMoEmployeeDListField
        End Get
        Set
            ' Because IsNullable is False on the item attribute, Nothing entries in the array are
            ' skipped rather than written as nil elements. A Nothing array leaves the whole
            ' wrapper element out, whereas an empty array writes an empty wrapper.
            Me.aeMoEmployeeDListField = value
            Me.RaisePropertyChanged("aeMoEmployeeDList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeMoAssetD", IsNullable:=false)>  _
    Public Property aeMoAssetDList() As AeMoAssetDType()
        Get
            Return Me.aeMoAssetDListField
        End Get
        Set
            ' Rebuilding an array to add an asset entry and assigning it here is what raises the
            ' event; changing entries in place does not.
            Me.aeMoAssetDListField = value
            Me.RaisePropertyChanged("aeMoAssetDList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeMoEUdf", IsNullable:=false)>  _
    Public Property aeMoEUdfList() As AeMoEUdfType()
        Get
            Return Me.aeMoEUdfListField
        End Get
        Set
            ' The same whole-array notification rule applies to the aeMoEUdf entries.
            Me.aeMoEUdfListField = value
            Me.RaisePropertyChanged("aeMoEUdfList")
        End Set
    End Property
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Receives one of the three list names from the setters above and passes it on unchanged.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeMoEmployeeDType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This per-employee-entry scalar record is written first in each aeMoEmployeeD element because
    ''' of Order 0.
    ''' </summary>
    Private attributesField As AeMoEmployeeDTypeAttributes
    
    ''' <summary>
    ''' Written second because of Order 1, after the attributes element of the same entry.
    ''' </summary>
    Private detailsField As AeMoEmployeeDTypeDetails
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeMoEmployeeDTypeAttributes
        Get
            ' Returns the stored object itself, so edits made through it notify that object's own
            ' listeners and not this entry's.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeMoEmployeeDTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' Replacing details raises the event here, but a listener attached to the old details
            ' object stays attached to that old object.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AeMoEmployeeDTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As in the parent record, every field here is an AttributeType written as an element named
    ''' after its property. Any field left as Nothing is omitted from the entry's XML.
    ''' </summary>
    Private moveIdField As AttributeType
    
    ''' <summary>
    ''' seq sits alongside moveId in each entry, but this class neither assigns nor checks either
    ''' value, so keeping them unique across entries is up to the caller.
    ''' </summary>
    Private seqField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private descriptionField As AttributeType
    
    ''' <summary>
    ''' fromRegionCode through fromLocId mirror toRegionCode through toLocId name for name.
    ''' fromStartDate and fromTranxNo further down have no to-prefixed counterpart.
    ''' </summary>
    Private fromRegionCodeField As AttributeType
    
    Private fromFacIdField As AttributeType
    
    Private fromBldgField As AttributeType
    
    Private fromLocationCodeField As AttributeType
    
    Private fromLocIdField As AttributeType
    
    ''' <summary>
    ''' These to-prefixed fields are set independently of their from-prefixed twins, and nothing
    ''' here requires the two sets to differ or to be filled together.
    ''' </summary>
    Private toRegionCodeField As AttributeType
    
    Private toFacIdField As AttributeType
    
    Private toBldgField As AttributeType
    
    Private toLocationCodeField As AttributeType
    
    Private toLocIdField As AttributeType
    
    ''' <summary>
    ''' requestedDate, estimatedDate and actualDate are AttributeType values, so this class enforces
    ''' no ordering between them and does no date handling.
    ''' </summary>
    Private requestedDateField As AttributeType
    
    Private estimatedDateField As AttributeType
    
    Private actualDateField As AttributeType
    
    Private fromStartDateField As AttributeType
    
    Private fromTranxNoField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' percentOccupancy and sqft are AttributeType values like every other field, so this class
    ''' enforces no numeric range; a percentage above 100, for example, would pass through
    ''' unchanged.
    ''' </summary>
    Private percentOccupancyField As AttributeType
    
    Private sqftField As AttributeType
    
    ''' <summary>
    ''' Raised once for each of the twenty-three properties whenever it is assigned, including
    ''' assignments of the same value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Public Property moveId() As AttributeType
        Get
            Return Me.moveIdField
        End Get
        Set
            ' Stores first and raises second, the same order as every other setter, so handlers
            ' always observe the updated field.
            Me.moveIdField = value
            Me.RaisePropertyChanged("moveId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    '''<remarks/>
    Public Property description() As AttributeType
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
            Me.RaisePropertyChanged("description")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromRegionCode() As AttributeType
        Get
            Return Me.fromRegionCodeField
        End Get
        Set
            Me.fromRegionCodeField = value
            Me.RaisePropertyChanged("fromRegionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromFacId() As AttributeType
        Get
            Return Me.fromFacIdField
        End Get
        Set
            Me.fromFacIdField = value
            Me.RaisePropertyChanged("fromFacId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromBldg() As AttributeType
        Get
            Return Me.fromBldgField
        End Get
        Set
            Me.fromBldgField = value
            Me.RaisePropertyChanged("fromBldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromLocationCode() As AttributeType
        Get
            Return Me.fromLocationCodeField
        End Get
        Set
            Me.fromLocationCodeField = value
            Me.RaisePropertyChanged("fromLocationCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromLocId() As AttributeType
        Get
            Return Me.fromLocIdField
        End Get
        Set
            Me.fromLocIdField = value
            Me.RaisePropertyChanged("fromLocId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property toRegionCode() As AttributeType
        Get
            Return Me.toRegionCodeField
        End Get
        Set
            Me.toRegionCodeField = value
            Me.RaisePropertyChanged("toRegionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property toFacId() As AttributeType
        Get
            Return Me.toFacIdField
        End Get
        Set
            Me.toFacIdField = value
            Me.RaisePropertyChanged("toFacId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property toBldg() As AttributeType
        Get
            Return Me.toBldgField
        End Get
        Set
            Me.toBldgField = value
            Me.RaisePropertyChanged("toBldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property toLocationCode() As AttributeType
        Get
            Return Me.toLocationCodeField
        End Get
        Set
            Me.toLocationCodeField = value
            Me.RaisePropertyChanged("toLocationCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property toLocId() As AttributeType
        Get
            Return Me.toLocIdField
        End Get
        Set
            Me.toLocIdField = value
            Me.RaisePropertyChanged("toLocId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property requestedDate() As AttributeType
        Get
            Return Me.requestedDateField
        End Get
        Set
            Me.requestedDateField = value
            Me.RaisePropertyChanged("requestedDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property estimatedDate() As AttributeType
        Get
            Return Me.estimatedDateField
        End Get
        Set
            Me.estimatedDateField = value
            Me.RaisePropertyChanged("estimatedDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property actualDate() As AttributeType
        Get
            Return Me.actualDateField
        End Get
        Set
            Me.actualDateField = value
            Me.RaisePropertyChanged("actualDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromStartDate() As AttributeType
        Get
            Return Me.fromStartDateField
        End Get
        Set
            Me.fromStartDateField = value
            Me.RaisePropertyChanged("fromStartDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromTranxNo() As AttributeType
        Get
            Return Me.fromTranxNoField
        End Get
        Set
            Me.fromTranxNoField = value
            Me.RaisePropertyChanged("fromTranxNo")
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
            Return Me.editClerkField
        End Get
        Set
            Me.editClerkField = value
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    '''<remarks/>
    Public Property percentOccupancy() As AttributeType
        Get
            Return Me.percentOccupancyField
        End Get
        Set
            Me.percentOccupancyField = value
            Me.RaisePropertyChanged("percentOccupancy")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sqft() As AttributeType
        Get
            Return Me.sqftField
        End Get
        Set
            Me.sqftField = value
            Me.RaisePropertyChanged("sqft")
        End Set
    End Property
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Carries the literal property names from the setters, which for this class range from
        ' moveId to sqft.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", AnonymousType:=true)>  _
Partial Public Class AeMoEmployeeDTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class declares no data fields of its own, so an instance serializes as a details
    ''' element with no child content; only its event and the raise helper are declared.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Follows the same raise pattern as the other data classes, so any property added to this
        ' class can call it with its own name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
