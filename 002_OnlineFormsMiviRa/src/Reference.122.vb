'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AePlanProETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' None of these members carries an XML attribute, so each is written as a child element
    ''' named exactly after its property. Renaming a property renames the element the service
    ''' receives. Members left null are omitted, so only the fields that were set are sent.
    ''' </summary>
    Private proposalField As AttributeType
    
    ''' <summary>
    ''' No constructor is declared, so this field and every other field in the class start as
    ''' Nothing. An instance nobody has filled in is still written, but as an attributes element
    ''' with no children.
    ''' </summary>
    Private titleField As AttributeType
    
    ''' <summary>
    ''' regionCode, facId and bldg are the source half of the location pairs mirrored by the to
    ''' members further down. Each is stored and sent on its own.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private totEqpField As AttributeType
    
    Private totMatField As AttributeType
    
    Private totLabField As AttributeType
    
    Private totExtField As AttributeType
    
    Private totHrsField As AttributeType
    
    Private entDateField As AttributeType
    
    ''' <summary>
    ''' ref, docNo and referenceNo are three separate elements. Setting one never copies its value
    ''' into the others.
    ''' </summary>
    Private refField As AttributeType
    
    Private programFyField As AttributeType
    
    Private categoryField As AttributeType
    
    ''' <summary>
    ''' requestor, requestorName, requestorPh and requestorMc are four independent fields. Filling
    ''' one leaves the rest as they were, Nothing included.
    ''' </summary>
    Private requestorField As AttributeType
    
    ''' <summary>
    ''' contact, contactPh and contactMc behave the same way. No setter fills or clears a sibling
    ''' field.
    ''' </summary>
    Private contactField As AttributeType
    
    Private contactPhField As AttributeType
    
    Private budgetField As AttributeType
    
    Private reqDateField As AttributeType
    
    Private desiredDateField As AttributeType
    
    Private aprCodeField As AttributeType
    
    Private printFlagField As AttributeType
    
    Private contactMcField As AttributeType
    
    Private requestorPhField As AttributeType
    
    Private requestorMcField As AttributeType
    
    Private orderTypeField As AttributeType
    
    Private docNoField As AttributeType
    
    Private referenceNoField As AttributeType
    
    Private entClerkField As AttributeType
    
    Private shopField As AttributeType
    
    Private shopPersonField As AttributeType
    
    Private authorizationNoField As AttributeType
    
    Private authorizationDateField As AttributeType
    
    Private requestorNameField As AttributeType
    
    Private totOthField As AttributeType
    
    Private templateIdField As AttributeType
    
    ''' <summary>
    ''' processedYn also exists in AeJPrjHTypeAttributes. The two are unrelated fields, so a caller
    ''' who wants them to agree must set both.
    ''' </summary>
    Private processedYnField As AttributeType
    
    ''' <summary>
    ''' version is an ordinary data element here. No setter in this class reads it, increments it or
    ''' compares it.
    ''' </summary>
    Private versionField As AttributeType
    
    Private toRegionCodeField As AttributeType
    
    Private toFacIdField As AttributeType
    
    Private toBldgField As AttributeType
    
    Private toLocationField As AttributeType
    
    Private toLocIdField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are not stamped when another property changes. A setter touches only
    ''' its own field and raises only its own name.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private cashFlow1Field As AttributeType
    
    Private cashFlow2Field As AttributeType
    
    Private cashFlow3Field As AttributeType
    
    Private cashFlow4Field As AttributeType
    
    Private cashFlow5Field As AttributeType
    
    Private fcaExtentField As AttributeType
    
    Private fcaPriorityField As AttributeType
    
    ''' <summary>
    ''' linkTranxNum is declared again in AeHEmpETypeAttributes. Nothing links the two values.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    Private problemCodeField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private ocCodeField As AttributeType
    
    Private promotedDateField As AttributeType
    
    Private statusCodeField As AttributeType
    
    ''' <summary>
    ''' longDesc and description are kept apart, and no setter trims them, limits their length or
    ''' copies one into the other.
    ''' </summary>
    Private longDescField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private promoteStatusField As AttributeType
    
    Private estimateFyField As AttributeType
    
    Private woPriCodeField As AttributeType
    
    ''' <summary>
    ''' deficiencyId is the last field declared, so without Order values its element is the last
    ''' child written in this attributes element.
    ''' </summary>
    Private deficiencyIdField As AttributeType
    
    Public Property proposal() As AttributeType
        Get
            ' The getter hands back the stored reference unchanged. It does no lazy creation, so
            ' an unset member reads as Nothing.
            Return Me.proposalField
        End Get
        Set
            ' The setter never compares the old and new values. Assigning the same object again
            ' still raises PropertyChanged.
            Me.proposalField = value
            ' The literal must match the property name exactly. Listeners that filter on the name
            ' will miss the change if a rename leaves this string behind.
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    Public Property title() As AttributeType
        Get
            Return Me.titleField
        End Get
        Set
            Me.titleField = value
            ' Assigning Nothing is accepted and also raises the notification. The title element
            ' then drops out of the next serialized output.
            Me.RaisePropertyChanged("title")
        End Set
    End Property
    
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            ' Changing regionCode does not clear or check facId or bldg. Moving a record means
            ' setting each location member in turn.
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
            ' Each location setter raises its own name. A listener watching the whole location
            ' must react to regionCode, facId and bldg separately.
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
    ''' <summary>
    ''' Totals are held as AttributeType, the same as the text fields. These classes do no
    ''' arithmetic. Nothing here keeps totEqp, totMat, totLab, totExt, totOth and totHrs
    ''' consistent with each other or with budget.
    ''' </summary>
    Public Property totEqp() As AttributeType
        Get
            Return Me.totEqpField
        End Get
        Set
            ' No range or sign check happens here. Whatever value is assigned is stored and later
            ' sent as given.
            Me.totEqpField = value
            Me.RaisePropertyChanged("totEqp")
        End Set
    End Property
    
    Public Property totMat() As AttributeType
        Get
            Return Me.totMatField
        End Get
        Set
            Me.totMatField = value
            Me.RaisePropertyChanged("totMat")
        End Set
    End Property
    
    Public Property totLab() As AttributeType
        Get
            Return Me.totLabField
        End Get
        Set
            Me.totLabField = value
            Me.RaisePropertyChanged("totLab")
        End Set
    End Property
    
    Public Property totExt() As AttributeType
        Get
            Return Me.totExtField
        End Get
        Set
            Me.totExtField = value
            Me.RaisePropertyChanged("totExt")
        End Set
    End Property
    
    Public Property totHrs() As AttributeType
        Get
            Return Me.totHrsField
        End Get
        Set
            Me.totHrsField = value
            ' totHrs sits beside the cost totals, but it is set directly rather than derived from
            ' them.
            Me.RaisePropertyChanged("totHrs")
        End Set
    End Property
    
    ''' <summary>
    ''' Dates use AttributeType as well. No parsing, format check or ordering check between
    ''' entDate, reqDate, desiredDate, authorizationDate, editDate and promotedDate happens in
    ''' these classes.
    ''' </summary>
    Public Property entDate() As AttributeType
        Get
            Return Me.entDateField
        End Get
        Set
            Me.entDateField = value
            ' Nothing assigns entDate when an instance is created. It stays Nothing, and is left
            ' out of the XML, until a caller sets it.
            Me.RaisePropertyChanged("entDate")
        End Set
    End Property
    
    Public Property ref() As AttributeType
        Get
            Return Me.refField
        End Get
        Set
            Me.refField = value
            Me.RaisePropertyChanged("ref")
        End Set
    End Property
    
    Public Property programFy() As AttributeType
        Get
            Return Me.programFyField
        End Get
        Set
            Me.programFyField = value
            ' programFy and the later estimateFy are separate members. Setting one never fills the
            ' other.
            Me.RaisePropertyChanged("programFy")
        End Set
    End Property
    
    Public Property category() As AttributeType
        Get
            Return Me.categoryField
        End Get
        Set
            Me.categoryField = value
            Me.RaisePropertyChanged("category")
        End Set
    End Property
    
    Public Property requestor() As AttributeType
        Get
            Return Me.requestorField
        End Get
        Set
            Me.requestorField = value
            Me.RaisePropertyChanged("requestor")
        End Set
    End Property
    
    Public Property contact() As AttributeType
        Get
            Return Me.contactField
        End Get
        Set
            Me.contactField = value
            Me.RaisePropertyChanged("contact")
        End Set
    End Property
    
    Public Property contactPh() As AttributeType
        Get
            Return Me.contactPhField
        End Get
        Set
            Me.contactPhField = value
            Me.RaisePropertyChanged("contactPh")
        End Set
    End Property
    
    Public Property budget() As AttributeType
        Get
            Return Me.budgetField
        End Get
        Set
            Me.budgetField = value
            ' budget is not compared with the tot members or the cash flows when it is assigned.
            Me.RaisePropertyChanged("budget")
        End Set
    End Property
    
    Public Property reqDate() As AttributeType
        Get
            Return Me.reqDateField
        End Get
        Set
            Me.reqDateField = value
            Me.RaisePropertyChanged("reqDate")
        End Set
    End Property
    
    Public Property desiredDate() As AttributeType
        Get
            Return Me.desiredDateField
        End Get
        Set
            Me.desiredDateField = value
            Me.RaisePropertyChanged("desiredDate")
        End Set
    End Property
    
    Public Property aprCode() As AttributeType
        Get
            Return Me.aprCodeField
        End Get
        Set
            Me.aprCodeField = value
            Me.RaisePropertyChanged("aprCode")
        End Set
    End Property
    
    Public Property printFlag() As AttributeType
        Get
            Return Me.printFlagField
        End Get
        Set
            Me.printFlagField = value
            ' printFlag is held as AttributeType, not Boolean, so no true or false conversion
            ' happens in this class.
            Me.RaisePropertyChanged("printFlag")
        End Set
    End Property
    
    Public Property contactMc() As AttributeType
        Get
            Return Me.contactMcField
        End Get
        Set
            Me.contactMcField = value
            Me.RaisePropertyChanged("contactMc")
        End Set
    End Property
    
    Public Property requestorPh() As AttributeType
        Get
            Return Me.requestorPhField
        End Get
        Set
            Me.requestorPhField = value
            Me.RaisePropertyChanged("requestorPh")
        End Set
    End Property
    
    Public Property requestorMc() As AttributeType
        Get
            Return Me.requestorMcField
        End Get
        Set
            Me.requestorMcField = value
            Me.RaisePropertyChanged("requestorMc")
        End Set
    End Property
    
    Public Property orderType() As AttributeType
        Get
            Return Me.orderTypeField
        End Get
        Set
            Me.orderTypeField = value
            ' orderType is stored as passed. The setter does not restrict it to any set of codes.
            Me.RaisePropertyChanged("orderType")
        End Set
    End Property
    
    Public Property docNo() As AttributeType
        Get
            Return Me.docNoField
        End Get
        Set
            Me.docNoField = value
            Me.RaisePropertyChanged("docNo")
        End Set
    End Property
    
    Public Property referenceNo() As AttributeType
        Get
            Return Me.referenceNoField
        End Get
        Set
            Me.referenceNoField = value
            Me.RaisePropertyChanged("referenceNo")
        End Set
    End Property
    
    Public Property entClerk() As AttributeType
        Get
            Return Me.entClerkField
        End Get
        Set
            Me.entClerkField = value
            Me.RaisePropertyChanged("entClerk")
        End Set
    End Property
    
    Public Property shop() As AttributeType
        Get
            Return Me.shopField
        End Get
        Set
            Me.shopField = value
            Me.RaisePropertyChanged("shop")
        End Set
    End Property
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            ' shopPerson here and shopPerson in AeHEmpETypeAttributes are independent. Assigning
            ' one performs no lookup of the other.
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property authorizationNo() As AttributeType
        Get
            Return Me.authorizationNoField
        End Get
        Set
            Me.authorizationNoField = value
            Me.RaisePropertyChanged("authorizationNo")
        End Set
    End Property
    
    Public Property authorizationDate() As AttributeType
        Get
            Return Me.authorizationDateField
        End Get
        Set
            Me.authorizationDateField = value
            Me.RaisePropertyChanged("authorizationDate")
        End Set
    End Property
    
    Public Property requestorName() As AttributeType
        Get
            Return Me.requestorNameField
        End Get
        Set
            Me.requestorNameField = value
            Me.RaisePropertyChanged("requestorName")
        End Set
    End Property
    
    Public Property totOth() As AttributeType
        Get
            Return Me.totOthField
        End Get
        Set
            Me.totOthField = value
            ' totOth is declared after requestorName, so its element is written at that point in
            ' the sequence, not next to totEqp through totHrs.
            Me.RaisePropertyChanged("totOth")
        End Set
    End Property
    
    Public Property templateId() As AttributeType
        Get
            Return Me.templateIdField
        End Get
        Set
            Me.templateIdField = value
            Me.RaisePropertyChanged("templateId")
        End Set
    End Property
    
    Public Property processedYn() As AttributeType
        Get
            Return Me.processedYnField
        End Get
        Set
            Me.processedYnField = value
            ' The setter only stores the value. Marking a record processed here has no effect on
            ' any other member or on the details lists.
            Me.RaisePropertyChanged("processedYn")
        End Set
    End Property
    
    Public Property version() As AttributeType
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
            Me.RaisePropertyChanged("version")
        End Set
    End Property
    
    ''' <summary>
    ''' The to members form a second location set beside regionCode, facId, bldg and the others.
    ''' Nothing here requires the two sets to differ, or requires both to be filled.
    ''' </summary>
    Public Property toRegionCode() As AttributeType
        Get
            Return Me.toRegionCodeField
        End Get
        Set
            Me.toRegionCodeField = value
            ' Each to setter raises only its own name. A listener tracking the whole destination
            ' must handle toRegionCode, toFacId, toBldg, toLocation and toLocId.
            Me.RaisePropertyChanged("toRegionCode")
        End Set
    End Property
    
    Public Property toFacId() As AttributeType
        Get
            Return Me.toFacIdField
        End Get
        Set
            Me.toFacIdField = value
            Me.RaisePropertyChanged("toFacId")
        End Set
    End Property
    
    Public Property toBldg() As AttributeType
        Get
            Return Me.toBldgField
        End Get
        Set
            Me.toBldgField = value
            Me.RaisePropertyChanged("toBldg")
        End Set
    End Property
    
    Public Property toLocation() As AttributeType
        Get
            Return Me.toLocationField
        End Get
        Set
            Me.toLocationField = value
            ' toLocation and toLocId have no same-named source members in this class. They are
            ' filled only by callers.
            Me.RaisePropertyChanged("toLocation")
        End Set
    End Property
    
    Public Property toLocId() As AttributeType
        Get
            Return Me.toLocIdField
        End Get
        Set
            Me.toLocIdField = value
            Me.RaisePropertyChanged("toLocId")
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
    ''' The five cash flow values are separate members, not an array. Each is written as its own
    ''' element, cashFlow1 to cashFlow5, and each raises its own notification.
    ''' </summary>
    Public Property cashFlow1() As AttributeType
        Get
            Return Me.cashFlow1Field
        End Get
        Set
            Me.cashFlow1Field = value
            ' No check ties the five cash flows to budget or to any tot member. For example,
            ' cashFlow1 to cashFlow5 can be set while budget stays Nothing.
            Me.RaisePropertyChanged("cashFlow1")
        End Set
    End Property
    
    Public Property cashFlow2() As AttributeType
        Get
            Return Me.cashFlow2Field
        End Get
        Set
            Me.cashFlow2Field = value
            Me.RaisePropertyChanged("cashFlow2")
        End Set
    End Property
    
    Public Property cashFlow3() As AttributeType
        Get
            Return Me.cashFlow3Field
        End Get
        Set
            Me.cashFlow3Field = value
            Me.RaisePropertyChanged("cashFlow3")
        End Set
    End Property
    
    Public Property cashFlow4() As AttributeType
        Get
            Return Me.cashFlow4Field
        End Get
        Set
            Me.cashFlow4Field = value
            Me.RaisePropertyChanged("cashFlow4")
        End Set
    End Property
    
    Public Property cashFlow5() As AttributeType
        Get
            Return Me.cashFlow5Field
        End Get
        Set
            Me.cashFlow5Field = value
            ' cashFlow5 is declared last of the five, so it is written after cashFlow4 and before
            ' fcaExtent.
            Me.RaisePropertyChanged("cashFlow5")
        End Set
    End Property
    
    Public Property fcaExtent() As AttributeType
        Get
            Return Me.fcaExtentField
        End Get
        Set
            Me.fcaExtentField = value
            Me.RaisePropertyChanged("fcaExtent")
        End Set
    End Property
    
    Public Property fcaPriority() As AttributeType
        Get
            Return Me.fcaPriorityField
        End Get
        Set
            Me.fcaPriorityField = value
            Me.RaisePropertyChanged("fcaPriority")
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
    
    Public Property problemCode() As AttributeType
        Get
            Return Me.problemCodeField
        End Get
        Set
            Me.problemCodeField = value
            Me.RaisePropertyChanged("problemCode")
        End Set
    End Property
    
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            Me.companyIdField = value
            ' companyId, deptId and ocCode are independent elements. No setter checks that a
            ' department belongs to a company.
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
    
    Public Property ocCode() As AttributeType
        Get
            Return Me.ocCodeField
        End Get
        Set
            Me.ocCodeField = value
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    Public Property promotedDate() As AttributeType
        Get
            Return Me.promotedDateField
        End Get
        Set
            Me.promotedDateField = value
            ' promotedDate and promoteStatus are set separately. Changing promoteStatus does not
            ' stamp promotedDate.
            Me.RaisePropertyChanged("promotedDate")
        End Set
    End Property
    
    Public Property statusCode() As AttributeType
        Get
            Return Me.statusCodeField
        End Get
        Set
            Me.statusCodeField = value
            Me.RaisePropertyChanged("statusCode")
        End Set
    End Property
    
    Public Property longDesc() As AttributeType
        Get
            Return Me.longDescField
        End Get
        Set
            Me.longDescField = value
            Me.RaisePropertyChanged("longDesc")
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
    
    Public Property promoteStatus() As AttributeType
        Get
            Return Me.promoteStatusField
        End Get
        Set
            Me.promoteStatusField = value
            Me.RaisePropertyChanged("promoteStatus")
        End Set
    End Property
    
    Public Property estimateFy() As AttributeType
        Get
            Return Me.estimateFyField
        End Get
        Set
            Me.estimateFyField = value
            Me.RaisePropertyChanged("estimateFy")
        End Set
    End Property
    
    Public Property woPriCode() As AttributeType
        Get
            Return Me.woPriCodeField
        End Get
        Set
            Me.woPriCodeField = value
            ' woPriCode is stored unchanged. No mapping to fcaPriority or any other code happens
            ' here.
            Me.RaisePropertyChanged("woPriCode")
        End Set
    End Property
    
    Public Property deficiencyId() As AttributeType
        Get
            Return Me.deficiencyIdField
        End Get
        Set
            Me.deficiencyIdField = value
            ' Like the other setters, this raises PropertyChanged after the field is written, so a
            ' handler reading deficiencyId already sees the new value.
            Me.RaisePropertyChanged("deficiencyId")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes only public fields and properties, so this event never appears in the
    ''' XML. During deserialization the setters run on a fresh object that has no handlers attached
    ''' yet, so nothing is notified.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The method is Protected, so a derived class can raise notifications with this instance as
    ''' the sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the hidden delegate field that Visual Basic creates for the
        ' PropertyChanged event. Copying it to a local means a handler removed on another thread
        ' between the check and the call cannot leave a Nothing delegate to invoke.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Not applies to the whole Is comparison, so this branch runs only when at least one
        ' handler is attached. With none, the call is skipped silently.
        If (Not (changedHandler) Is Nothing) Then
            ' The delegate calls every attached handler in subscription order, on the setter's
            ' thread. If a handler throws, the exception leaves the setter after the field has
            ' already changed.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AePlanProETypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A null list writes no list element at all, while an empty array writes an empty list
    ''' element. Each entry is written under the item name given in XmlArrayItem, such as
    ''' aeJPrjH, not under its class name.
    ''' </summary>
    Private aeJPrjHListField() As AeJPrjHType
    
    ''' <summary>
    ''' IsNullable:=false on the item attribute makes Nothing entries inside the array get skipped
    ''' when written. For example, an array of 3 with one Nothing entry writes 2 item elements.
    ''' </summary>
    Private aePlanPhsEListField() As AePlanPhsEType
    
    ''' <summary>
    ''' With no Order values, the four lists are written in declaration order: aeJPrjHList,
    ''' aePlanPhsEList, aePlanProEFyHistList, then aePlanProEUdfList.
    ''' </summary>
    Private aePlanProEFyHistListField() As AePlanProEFyHistType
    
    ''' <summary>
    ''' On read, an empty wrapper element gives a zero-length array, while a missing one leaves the
    ''' field Nothing. Callers should test for both.
    ''' </summary>
    Private aePlanProEUdfListField() As AePlanProEUdfType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeJPrjH", IsNullable:=false)>  _
    Public Property aeJPrjHList() As AeJPrjHType()
        Get
            ' The getter returns the stored array itself, not a copy. Callers can edit its
            ' entries in place, and such edits bypass the notification in the setter.
            Return Me.aeJPrjHListField
        End Get
        Set
            ' Only replacing the whole array raises a notification. Changing or swapping an
            ' entry inside the current array raises none, so assign a new array when listeners
            ' must react.
            Me.aeJPrjHListField = value
            ' Only the reference is assigned. Passing an array with the same entries, or the same
            ' array again, still raises the event.
            Me.RaisePropertyChanged("aeJPrjHList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePlanPhsE", IsNullable:=false)>  _
    Public Property aePlanPhsEList() As AePlanPhsEType()
        Get
            ' Arrays have fixed length. To add or remove an entry, build a new array and assign it
            ' through the setter, which also fires the notification.
            Return Me.aePlanPhsEListField
        End Get
        Set
            Me.aePlanPhsEListField = value
            ' The name passed here is the property name, not the aePlanPhsE item name the XML uses
            ' for the entries.
            Me.RaisePropertyChanged("aePlanPhsEList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProEFyHist", IsNullable:=false)>  _
    Public Property aePlanProEFyHistList() As AePlanProEFyHistType()
        Get
            ' The live array is returned, so two callers holding it see each other's in-place
            ' edits.
            Return Me.aePlanProEFyHistListField
        End Get
        Set
            Me.aePlanProEFyHistListField = value
            ' Assigning Nothing here removes the aePlanProEFyHistList wrapper from the output and
            ' notifies listeners, the same as any other assignment.
            Me.RaisePropertyChanged("aePlanProEFyHistList")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aePlanProEUdf", IsNullable:=false)>  _
    Public Property aePlanProEUdfList() As AePlanProEUdfType()
        Get
            ' Entries are AePlanProEUdfType objects written under the aePlanProEUdf item name. The
            ' getter gives direct access to them.
            Return Me.aePlanProEUdfListField
        End Get
        Set
            Me.aePlanProEUdfListField = value
            ' This is the last list declared, so its element closes the details content when
            ' written.
            Me.RaisePropertyChanged("aePlanProEUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here hear only whole-array replacements, never entry-level edits, for the
    ''' reason the aeJPrjHList setter notes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Reading the event's backing field into a local gives one stable snapshot of the handler
        ' list for the check and the call below.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            ' A new PropertyChangedEventArgs is allocated for each raise. The sender is always
            ' this details instance, not the object that owns it.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeJPrjHType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same two-part layout as AePlanProEType: attributes first, then details, with the order
    ''' fixed by the Order values.
    ''' </summary>
    Private attributesField As AeJPrjHTypeAttributes
    
    ''' <summary>
    ''' A null details is omitted, the same as a null attributes. An empty details element is
    ''' sent only when a non-null instance is assigned.
    ''' </summary>
    Private detailsField As AeJPrjHTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeJPrjHTypeAttributes
        Get
            ' Returns the stored object or Nothing. Nothing is created on demand, so callers must
            ' assign an AeJPrjHTypeAttributes before setting its members.
            Return Me.attributesField
        End Get
        Set
            ' Assigning a new attributes object replaces the old one. Handlers attached to the old
            ' object stay on it and keep watching data that is no longer sent.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeJPrjHTypeDetails
        Get
            ' details reads as Nothing until assigned, so code that walks into it must check
            ' first.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Only a whole replacement of details raises this name. Changes inside the details
            ' object do not bubble up to this instance.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Each AeJPrjHType instance has its own handler list. Listeners on a parent list do not hear
    ''' about changes to the entries' attributes or details.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEvent is the implicit delegate field behind the PropertyChanged event.
        ' The local copy keeps the null check and the call consistent.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            ' Handlers run synchronously inside the setter that triggered them, so a slow handler
            ' delays the assignment's return.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeJPrjHTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each member is written as a child element named after its property. The proposal value
    ''' here is separate from the one in AePlanProETypeAttributes. Nothing in these classes
    ''' keeps the two equal, so the caller must set both to the same value if they should match.
    ''' </summary>
    Private projectField As AttributeType
    
    Private proposalField As AttributeType
    
    ''' <summary>
    ''' processedYn here is held as AttributeType, like its namesake in AePlanProETypeAttributes. No
    ''' Boolean conversion is made.
    ''' </summary>
    Private processedYnField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk here are independent of the same-named members in the other
    ''' attributes classes. Editing this record does not stamp them.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property project() As AttributeType
        Get
            ' project reads as Nothing until set, and its element is then left out of the output.
            Return Me.projectField
        End Get
        Set
            Me.projectField = value
            ' Raised after the store, so a handler that reads project sees the value just
            ' assigned.
            Me.RaisePropertyChanged("project")
        End Set
    End Property
    
    '''<remarks/>
    Public Property proposal() As AttributeType
        Get
            Return Me.proposalField
        End Get
        Set
            Me.proposalField = value
            ' Changing this proposal raises a notification only on this instance. A listener on
            ' the AePlanProETypeAttributes proposal hears nothing.
            Me.RaisePropertyChanged("proposal")
        End Set
    End Property
    
    '''<remarks/>
    Public Property processedYn() As AttributeType
        Get
            Return Me.processedYnField
        End Get
        Set
            Me.processedYnField = value
            ' There is no equality check, so reassigning the current value still notifies
            ' listeners.
            Me.RaisePropertyChanged("processedYn")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' Like every setter here, this accepts Nothing and reports the change the same way.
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
            ' editClerk is the last member declared, so its element is written last within these
            ' attributes.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' The event carries only the property name. Handlers must read the property again to get the
    ''' new value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' This helper is a separate copy of the one in every other class. A change to how
    ''' notifications are raised has to be made in each class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied into a local before the check, so the check and the call both use
        ' the same handler list even if handlers change meanwhile.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Not negates the whole Is test, so the body runs only when at least one handler is
        ' attached.
        If (Not (changedHandler) Is Nothing) Then
            ' Every attached handler runs in subscription order. A throwing handler stops the rest
            ' and propagates out through the setter.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
Public Class AeJPrjHTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' This class has no data members. A non-null instance writes an empty details element, and
    ''' a null one writes nothing.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' No member of this class calls this method, but a derived class can use it to raise
    ''' PropertyChanged with this instance as sender.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy of the event's backing delegate follows the same pattern as in the other
        ' classes, guarding against handlers being removed mid-call.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            ' The property name passed in is sent unchanged in the event arguments, and nothing
            ' checks it against an existing property.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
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
    ''' attributes and details have explicit Order values 0 and 1, so attributes is always
    ''' written before details. Once Order is used on one element member, XmlSerializer requires
    ''' it on every element member of the class. Any new element property here needs its own
    ''' Order, or serialization fails with InvalidOperationException.
    ''' </summary>
    Private attributesField As AeMoETypeAttributes
    
    ''' <summary>
    ''' details reads as Nothing until a caller assigns an AeMoETypeDetails instance.
    ''' </summary>
    Private detailsField As AeMoETypeDetails
    
    ''' <summary>
    ''' Declaring the event ahead of the properties has no effect on the XML, since events are never
    ''' serialized by XmlSerializer.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeMoETypeAttributes
        Get
            ' Returns the stored reference or Nothing. No instance is created on first read.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' The name passed matches the property, so data-binding listeners can tell which of
            ' the two parts was replaced.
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
            ' Assigning a new details object does not copy anything from the old one. The previous
            ' instance is simply dropped from this parent.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    '''<remarks/>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent checks for attached handlers itself, so no explicit Nothing test is needed.
        ' With no handlers the statement does nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Both parts may be Nothing. A part left Nothing is not written.
    ''' </summary>
    Private attributesField As AeHEmpETypeAttributes
    
    ''' <summary>
    ''' details is declared after attributes, but the Order values, not the declaration order, fix
    ''' the element sequence.
    ''' </summary>
    Private detailsField As AeHEmpETypeDetails
    
    ''' <summary>
    ''' attributes must precede details in the XML, as Order 0 and 1 state. Swapping the numbers
    ''' changes the element sequence the service expects.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeHEmpETypeAttributes
        Get
            ' Returns the live AeHEmpETypeAttributes object. Edits made through it change what is
            ' sent without raising this class's event.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    ''' <summary>
    ''' details takes part in the same Order sequence as attributes. A new element property added
    ''' here would also need an Order value.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeHEmpETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' The setter accepts Nothing, which drops the details element from the output.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Handlers attached here hear only replacements of attributes or details, not changes to their
    ''' members.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does the handler check internally. The sender passed is this AeHEmpEType
        ' instance.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeHEmpETypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Element order follows declaration order and names follow property names. Reordering
    ''' these fields or properties can change the XML sent.
    ''' </summary>
    Private shopPersonField As AttributeType
    
    Private lnameField As AttributeType
    
    ''' <summary>
    ''' lname and fname are separate elements. Nothing here joins them or checks them against
    ''' userId.
    ''' </summary>
    Private fnameField As AttributeType
    
    Private miField As AttributeType
    
    ''' <summary>
    ''' userId is stored as given. Nothing in this class looks it up or requires it to be unique.
    ''' </summary>
    Private userIdField As AttributeType
    
    Private empTypeField As AttributeType
    
    ''' <summary>
    ''' editDate and editClerk are not set automatically when other members change. A caller must
    ''' assign them.
    ''' </summary>
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    Private laborClassField As AttributeType
    
    ''' <summary>
    ''' laborClass and timeType are independent elements. No setter checks one against the other.
    ''' </summary>
    Private timeTypeField As AttributeType
    
    ''' <summary>
    ''' active is AttributeType rather than Boolean, so no true or false conversion is made here.
    ''' </summary>
    Private activeField As AttributeType
    
    ''' <summary>
    ''' This linkTranxNum is unrelated to the member of the same name in AePlanProETypeAttributes.
    ''' </summary>
    Private linkTranxNumField As AttributeType
    
    ''' <summary>
    ''' docId is declared last, so its element is written last among these attributes.
    ''' </summary>
    Private docIdField As AttributeType
    
    Public Property shopPerson() As AttributeType
        Get
            Return Me.shopPersonField
        End Get
        Set
            Me.shopPersonField = value
            ' The setter stores the value and then notifies. No lookup of the person happens here.
            Me.RaisePropertyChanged("shopPerson")
        End Set
    End Property
    
    Public Property lname() As AttributeType
        Get
            Return Me.lnameField
        End Get
        Set
            Me.lnameField = value
            Me.RaisePropertyChanged("lname")
        End Set
    End Property
    
    Public Property fname() As AttributeType
        Get
            Return Me.fnameField
        End Get
        Set
            Me.fnameField = value
            ' Raised even when the value does not change, since there is no comparison with the
            ' old value.
            Me.RaisePropertyChanged("fname")
        End Set
    End Property
    
    Public Property mi() As AttributeType
        Get
            Return Me.miField
        End Get
        Set
            Me.miField = value
            Me.RaisePropertyChanged("mi")
        End Set
    End Property
    
    Public Property userId() As AttributeType
        Get
            Return Me.userIdField
        End Get
        Set
            Me.userIdField = value
            ' The literal must stay in step with the property name, or listeners filtering on
            ' userId will miss the change.
            Me.RaisePropertyChanged("userId")
        End Set
    End Property
    
    Public Property empType() As AttributeType
        Get
            Return Me.empTypeField
        End Get
        Set
            Me.empTypeField = value
            ' empType is stored unchanged, with no restriction to a fixed set of values.
            Me.RaisePropertyChanged("empType")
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
    
    Public Property laborClass() As AttributeType
        Get
            Return Me.laborClassField
        End Get
        Set
            Me.laborClassField = value
            Me.RaisePropertyChanged("laborClass")
        End Set
    End Property
    
    Public Property timeType() As AttributeType
        Get
            Return Me.timeTypeField
        End Get
        Set
            Me.timeTypeField = value
            Me.RaisePropertyChanged("timeType")
        End Set
    End Property
    
    Public Property active() As AttributeType
        Get
            Return Me.activeField
        End Get
        Set
            Me.activeField = value
            ' Assigning Nothing clears active, removes its element from the output and still
            ' raises the notification.
            Me.RaisePropertyChanged("active")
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
    
    Public Property docId() As AttributeType
        Get
            Return Me.docIdField
        End Get
        Set
            Me.docIdField = value
            ' docId is the last setter. Like the others, it raises its name after the field has
            ' been written.
            Me.RaisePropertyChanged("docId")
        End Set
    End Property
    
    ''' <summary>
    ''' Only property setters raise this event, so deserializing into a new instance, which has no
    ''' handlers yet, notifies no one.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent skips the call when no handler is attached. A handler that throws propagates
        ' through the setter that called this.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
