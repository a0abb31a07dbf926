' Map location grant and location program records to and from XML in the service namespace named
' on each class, with XmlSerializer reading the type, element and array-item attributes to choose
' element names and order. AeSLocProgramType pairs an attributes object of flat AttributeType
' values with a details object whose array holds AeSLocProgramUdfType entries, and
' AeSLocProgramUdfType repeats that attributes-then-details shape one level down. Values sit in
' private backing fields that the public properties read and write. Setters store the new value
' first and then call RaisePropertyChanged, which passes the property name to whatever handlers
' are subscribed to PropertyChanged, so listeners see edits as they happen.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing fields start as Nothing; if the incoming XML lacks the matching element,
    ''' XmlSerializer does not call the setter, so the property reads back as Nothing and callers
    ''' must allow for that.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    ''' <summary>
    ''' AnonymousType true on this class means XmlSerializer treats it as an unnamed type nested
    ''' inside its parent's element rather than a type referenced by name, in the namespace given on
    ''' the class attribute.
    ''' </summary>
    Private facIdField As AttributeType
    
    ''' <summary>
    ''' With no XmlElementAttribute on the properties of this class, a public property maps to a
    ''' child element named exactly like the property, so bldg is read from and written to an
    ''' element called bldg.
    ''' </summary>
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    ''' <summary>
    ''' locIdField and locationCodeField are held side by side as independent values; nothing in
    ''' this class derives one from the other or keeps them in step.
    ''' </summary>
    Private locIdField As AttributeType
    
    ''' <summary>
    ''' grantNoField sits in the slot where AeSLocProgramTypeAttributes holds programCd; the five
    ''' fields before it match that class by name and type.
    ''' </summary>
    Private grantNoField As AttributeType
    
    ''' <summary>
    ''' Here seq follows grantNo, while AeSLocProgramTypeAttributes declares seq last, so code
    ''' copying between the two classes has to pair fields by name, because pairing by position
    ''' would match the wrong ones.
    ''' </summary>
    Private seqField As AttributeType
    
    ''' <summary>
    ''' custom001Field opens a run of sixty numbered fields, custom001 through custom060, so the
    ''' class holds 7 + 60 + 2 = 69 AttributeType values in all, counting the seven leading fields
    ''' and editDate and editClerk at the end.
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
    ''' editDateField holds an AttributeType like its neighbours, so this class does no date parsing
    ''' or conversion of its own.
    ''' </summary>
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' Nothing in this class fills editDate or editClerk when other properties change; they move
    ''' only when their own setters are called.
    ''' </summary>
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            ' The getter has no side effects and raises nothing, so a handler may read any
            ' property of the sender while handling PropertyChanged without setting off further
            ' events.
            Return Me.regionCodeField
        End Get
        Set
            ' The field is written before the notification so that a handler reading regionCode
            ' from the sender sees the new value rather than the old one.
            Me.regionCodeField = value
            ' The string must equal the property name; for example, assigning regionCode sends
            ' PropertyChangedEventArgs whose PropertyName is "regionCode", and a binding to
            ' regionCode refreshes only because the two spellings match.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            ' There is no comparison with the old value, so assigning the same facId twice in a
            ' row still raises two notifications.
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            ' Assigning Nothing is accepted and raises the event like any other value; the
            ' property then reads back as Nothing.
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            ' If a handler throws, the exception leaves this setter after locationCodeField has
            ' already changed, so the new value stays in place even though the caller sees a
            ' failure.
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            ' Handlers run synchronously on the thread that assigns locId, and the setter returns
            ' only after the last subscribed handler finishes.
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property grantNo() As AttributeType
        Get
            Return Me.grantNoField
        End Get
        Set
            Me.grantNoField = value
            ' XmlSerializer creates the instance itself and assigns through setters such as this
            ' one, so during deserialization no handler has been attached yet and
            ' RaisePropertyChanged finds no subscriber.
            Me.RaisePropertyChanged("grantNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' A change to seq raises one event naming only seq; no other property name is
            ' announced by this setter.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' The zero-padded name "custom001" is what listeners receive, so a listener comparing
            ' PropertyName against custom1 would not match.
            Me.RaisePropertyChanged("custom001")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom002() As AttributeType
        Get
            Return Me.custom002Field
        End Get
        Set
            Me.custom002Field = value
            ' Handlers receive the object as the sender, so one handler attached to several
            ' records tells them apart by the sender argument rather than by the property name.
            Me.RaisePropertyChanged("custom002")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom003() As AttributeType
        Get
            Return Me.custom003Field
        End Get
        Set
            Me.custom003Field = value
            Me.RaisePropertyChanged("custom003")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom004() As AttributeType
        Get
            Return Me.custom004Field
        End Get
        Set
            Me.custom004Field = value
            Me.RaisePropertyChanged("custom004")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom005() As AttributeType
        Get
            Return Me.custom005Field
        End Get
        Set
            Me.custom005Field = value
            Me.RaisePropertyChanged("custom005")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom006() As AttributeType
        Get
            Return Me.custom006Field
        End Get
        Set
            Me.custom006Field = value
            Me.RaisePropertyChanged("custom006")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom007() As AttributeType
        Get
            Return Me.custom007Field
        End Get
        Set
            Me.custom007Field = value
            Me.RaisePropertyChanged("custom007")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom008() As AttributeType
        Get
            Return Me.custom008Field
        End Get
        Set
            Me.custom008Field = value
            Me.RaisePropertyChanged("custom008")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom009() As AttributeType
        Get
            Return Me.custom009Field
        End Get
        Set
            Me.custom009Field = value
            Me.RaisePropertyChanged("custom009")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom010() As AttributeType
        Get
            Return Me.custom010Field
        End Get
        Set
            Me.custom010Field = value
            ' Changing custom010 announces only "custom010"; the numbered setters do not notify
            ' their neighbours.
            Me.RaisePropertyChanged("custom010")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom011() As AttributeType
        Get
            Return Me.custom011Field
        End Get
        Set
            Me.custom011Field = value
            Me.RaisePropertyChanged("custom011")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom012() As AttributeType
        Get
            Return Me.custom012Field
        End Get
        Set
            Me.custom012Field = value
            Me.RaisePropertyChanged("custom012")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom013() As AttributeType
        Get
            Return Me.custom013Field
        End Get
        Set
            Me.custom013Field = value
            Me.RaisePropertyChanged("custom013")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom014() As AttributeType
        Get
            Return Me.custom014Field
        End Get
        Set
            Me.custom014Field = value
            Me.RaisePropertyChanged("custom014")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom015() As AttributeType
        Get
            Return Me.custom015Field
        End Get
        Set
            Me.custom015Field = value
            Me.RaisePropertyChanged("custom015")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom016() As AttributeType
        Get
            Return Me.custom016Field
        End Get
        Set
            Me.custom016Field = value
            Me.RaisePropertyChanged("custom016")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom017() As AttributeType
        Get
            Return Me.custom017Field
        End Get
        Set
            Me.custom017Field = value
            Me.RaisePropertyChanged("custom017")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom018() As AttributeType
        Get
            Return Me.custom018Field
        End Get
        Set
            Me.custom018Field = value
            Me.RaisePropertyChanged("custom018")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom019() As AttributeType
        Get
            Return Me.custom019Field
        End Get
        Set
            Me.custom019Field = value
            Me.RaisePropertyChanged("custom019")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom020() As AttributeType
        Get
            Return Me.custom020Field
        End Get
        Set
            Me.custom020Field = value
            Me.RaisePropertyChanged("custom020")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom021() As AttributeType
        Get
            Return Me.custom021Field
        End Get
        Set
            Me.custom021Field = value
            Me.RaisePropertyChanged("custom021")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom022() As AttributeType
        Get
            Return Me.custom022Field
        End Get
        Set
            Me.custom022Field = value
            Me.RaisePropertyChanged("custom022")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom023() As AttributeType
        Get
            Return Me.custom023Field
        End Get
        Set
            Me.custom023Field = value
            Me.RaisePropertyChanged("custom023")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom024() As AttributeType
        Get
            Return Me.custom024Field
        End Get
        Set
            Me.custom024Field = value
            Me.RaisePropertyChanged("custom024")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom025() As AttributeType
        Get
            Return Me.custom025Field
        End Get
        Set
            Me.custom025Field = value
            Me.RaisePropertyChanged("custom025")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom026() As AttributeType
        Get
            Return Me.custom026Field
        End Get
        Set
            Me.custom026Field = value
            Me.RaisePropertyChanged("custom026")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom027() As AttributeType
        Get
            Return Me.custom027Field
        End Get
        Set
            Me.custom027Field = value
            Me.RaisePropertyChanged("custom027")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom028() As AttributeType
        Get
            Return Me.custom028Field
        End Get
        Set
            Me.custom028Field = value
            Me.RaisePropertyChanged("custom028")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom029() As AttributeType
        Get
            Return Me.custom029Field
        End Get
        Set
            Me.custom029Field = value
            Me.RaisePropertyChanged("custom029")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom030() As AttributeType
        Get
            Return Me.custom030Field
        End Get
        Set
            Me.custom030Field = value
            Me.RaisePropertyChanged("custom030")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom031() As AttributeType
        Get
            Return Me.custom031Field
        End Get
        Set
            Me.custom031Field = value
            Me.RaisePropertyChanged("custom031")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom032() As AttributeType
        Get
            Return Me.custom032Field
        End Get
        Set
            Me.custom032Field = value
            Me.RaisePropertyChanged("custom032")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom033() As AttributeType
        Get
            Return Me.custom033Field
        End Get
        Set
            Me.custom033Field = value
            Me.RaisePropertyChanged("custom033")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom034() As AttributeType
        Get
            Return Me.custom034Field
        End Get
        Set
            Me.custom034Field = value
            Me.RaisePropertyChanged("custom034")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom035() As AttributeType
        Get
            Return Me.custom035Field
        End Get
        Set
            Me.custom035Field = value
            Me.RaisePropertyChanged("custom035")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom036() As AttributeType
        Get
            Return Me.custom036Field
        End Get
        Set
            Me.custom036Field = value
            Me.RaisePropertyChanged("custom036")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom037() As AttributeType
        Get
            Return Me.custom037Field
        End Get
        Set
            Me.custom037Field = value
            Me.RaisePropertyChanged("custom037")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom038() As AttributeType
        Get
            Return Me.custom038Field
        End Get
        Set
            Me.custom038Field = value
            Me.RaisePropertyChanged("custom038")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom039() As AttributeType
        Get
            Return Me.custom039Field
        End Get
        Set
            Me.custom039Field = value
            Me.RaisePropertyChanged("custom039")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom040() As AttributeType
        Get
            Return Me.custom040Field
        End Get
        Set
            Me.custom040Field = value
            Me.RaisePropertyChanged("custom040")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom041() As AttributeType
        Get
            Return Me.custom041Field
        End Get
        Set
            Me.custom041Field = value
            Me.RaisePropertyChanged("custom041")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom042() As AttributeType
        Get
            Return Me.custom042Field
        End Get
        Set
            Me.custom042Field = value
            Me.RaisePropertyChanged("custom042")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom043() As AttributeType
        Get
            Return Me.custom043Field
        End Get
        Set
            Me.custom043Field = value
            Me.RaisePropertyChanged("custom043")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom044() As AttributeType
        Get
            Return Me.custom044Field
        End Get
        Set
            Me.custom044Field = value
            Me.RaisePropertyChanged("custom044")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom045() As AttributeType
        Get
            Return Me.custom045Field
        End Get
        Set
            Me.custom045Field = value
            Me.RaisePropertyChanged("custom045")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom046() As AttributeType
        Get
            Return Me.custom046Field
        End Get
        Set
            Me.custom046Field = value
            Me.RaisePropertyChanged("custom046")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom047() As AttributeType
        Get
            Return Me.custom047Field
        End Get
        Set
            Me.custom047Field = value
            Me.RaisePropertyChanged("custom047")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom048() As AttributeType
        Get
            Return Me.custom048Field
        End Get
        Set
            Me.custom048Field = value
            Me.RaisePropertyChanged("custom048")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom049() As AttributeType
        Get
            Return Me.custom049Field
        End Get
        Set
            Me.custom049Field = value
            Me.RaisePropertyChanged("custom049")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom050() As AttributeType
        Get
            Return Me.custom050Field
        End Get
        Set
            Me.custom050Field = value
            Me.RaisePropertyChanged("custom050")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom051() As AttributeType
        Get
            Return Me.custom051Field
        End Get
        Set
            Me.custom051Field = value
            Me.RaisePropertyChanged("custom051")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom052() As AttributeType
        Get
            Return Me.custom052Field
        End Get
        Set
            Me.custom052Field = value
            Me.RaisePropertyChanged("custom052")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom053() As AttributeType
        Get
            Return Me.custom053Field
        End Get
        Set
            Me.custom053Field = value
            Me.RaisePropertyChanged("custom053")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom054() As AttributeType
        Get
            Return Me.custom054Field
        End Get
        Set
            Me.custom054Field = value
            Me.RaisePropertyChanged("custom054")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom055() As AttributeType
        Get
            Return Me.custom055Field
        End Get
        Set
            Me.custom055Field = value
            Me.RaisePropertyChanged("custom055")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom056() As AttributeType
        Get
            Return Me.custom056Field
        End Get
        Set
            Me.custom056Field = value
            Me.RaisePropertyChanged("custom056")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom057() As AttributeType
        Get
            Return Me.custom057Field
        End Get
        Set
            Me.custom057Field = value
            Me.RaisePropertyChanged("custom057")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom058() As AttributeType
        Get
            Return Me.custom058Field
        End Get
        Set
            Me.custom058Field = value
            Me.RaisePropertyChanged("custom058")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom059() As AttributeType
        Get
            Return Me.custom059Field
        End Get
        Set
            Me.custom059Field = value
            Me.RaisePropertyChanged("custom059")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom060() As AttributeType
        Get
            Return Me.custom060Field
        End Get
        Set
            Me.custom060Field = value
            ' custom060 closes the numbered run; adding another numbered property needs a new
            ' field, a property and a matching literal here, or listeners are told about the wrong
            ' name.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' editDate raises under its own name, and since no other setter touches it, keeping it
            ' current is up to the code that assigns the record.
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
    
    ''' <summary>
    ''' Declaring the event makes VB create a hidden backing delegate field named
    ''' PropertyChangedEvent, which RaisePropertyChanged reads; the Implements clause lets code
    ''' holding the object as INotifyPropertyChanged subscribe to this same event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected, so a derived class can announce its own property changes through the same event
    ''' by passing the exact property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Copying the delegate to a local first means a handler removed on another thread after
        ' this line cannot turn the value into Nothing between the check and the call; the
        ' invocation list captured here is the one that runs.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' Because Is binds tighter than Not in VB, this reads as Not (changedHandler Is Nothing),
        ' so the call below runs only when at least one handler is subscribed.
        If (Not (changedHandler) Is Nothing) Then
            ' The sender is Me and a new PropertyChangedEventArgs is built for this call, so all
            ' handlers in the captured list receive the same args object for this one change.
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocGrantUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocGrantUdfTypeDetails declares no properties in this class body, so nothing here calls
    ''' RaisePropertyChanged; the event and raiser give it the same INotifyPropertyChanged members
    ''' as the other classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same copy-check-invoke sequence as in AeSLocGrantUdfTypeAttributes, with the same reason
        ' for taking the local copy before testing it.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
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
Partial Public Class AeSLocProgramType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocProgramType is a named XML type, since its XmlTypeAttribute sets no AnonymousType, and
    ''' it composes one attributes object and one details object instead of holding values directly.
    ''' </summary>
    Private attributesField As AeSLocProgramTypeAttributes
    
    Private detailsField As AeSLocProgramTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocProgramTypeAttributes
        Get
            ' Returns the held child object itself, so edits made through it change this record's
            ' content without passing through this setter or raising "attributes".
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole child raises "attributes", but changes inside the child are
            ' reported only on the child's own PropertyChanged; this class does not subscribe to
            ' the child and forwards nothing.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocProgramTypeDetails
        Get
            ' Order 1 here against Order 0 on attributes makes XmlSerializer write the attributes
            ' element first and expect it first on read; once any member uses Order, XmlSerializer
            ' requires Order on all serialized members of the class, so a new property here needs
            ' one too.
            Return Me.detailsField
        End Get
        Set
            ' Setting details to Nothing is allowed, and XmlSerializer then leaves the details
            ' element out of the output.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Event for this class's two properties, backed by the same kind of hidden
    ''' PropertyChangedEvent field as the other classes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The local copy makes the delegate that is tested and the delegate that is invoked the
        ' same reference.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocProgramTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocProgramTypeAttributes holds thirteen AttributeType fields, with regionCode, facId,
    ''' bldg, locationCode and locId matching the first five of AeSLocGrantUdfTypeAttributes by name
    ''' and type.
    ''' </summary>
    Private regionCodeField As AttributeType
    
    Private facIdField As AttributeType
    
    Private bldgField As AttributeType
    
    Private locationCodeField As AttributeType
    
    Private locIdField As AttributeType
    
    Private programCdField As AttributeType
    
    ''' <summary>
    ''' fromDate and toDate are both AttributeType values and no setter compares them, so a toDate
    ''' earlier than fromDate is stored and notified without objection.
    ''' </summary>
    Private fromDateField As AttributeType
    
    Private toDateField As AttributeType
    
    ''' <summary>
    ''' percUtilized and sqft are stored as given; no range check is applied in this class, so any
    ''' value an AttributeType can carry is accepted.
    ''' </summary>
    Private percUtilizedField As AttributeType
    
    Private sqftField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    ''' <summary>
    ''' seqField is declared last here, after editDate and editClerk, unlike the grant attribute
    ''' class where it follows grantNo.
    ''' </summary>
    Private seqField As AttributeType
    
    '''<remarks/>
    Public Property regionCode() As AttributeType
        Get
            Return Me.regionCodeField
        End Get
        Set
            Me.regionCodeField = value
            ' This regionCode is a separate member from regionCode on
            ' AeSLocGrantUdfTypeAttributes; a listener on one object hears nothing from the other
            ' even though the names match.
            Me.RaisePropertyChanged("regionCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property facId() As AttributeType
        Get
            Return Me.facIdField
        End Get
        Set
            Me.facIdField = value
            Me.RaisePropertyChanged("facId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property bldg() As AttributeType
        Get
            Return Me.bldgField
        End Get
        Set
            Me.bldgField = value
            Me.RaisePropertyChanged("bldg")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locationCode() As AttributeType
        Get
            Return Me.locationCodeField
        End Get
        Set
            Me.locationCodeField = value
            Me.RaisePropertyChanged("locationCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property locId() As AttributeType
        Get
            Return Me.locIdField
        End Get
        Set
            Me.locIdField = value
            Me.RaisePropertyChanged("locId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property programCd() As AttributeType
        Get
            Return Me.programCdField
        End Get
        Set
            Me.programCdField = value
            Me.RaisePropertyChanged("programCd")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fromDate() As AttributeType
        Get
            Return Me.fromDateField
        End Get
        Set
            Me.fromDateField = value
            ' fromDate announces only "fromDate"; a listener showing a span built from fromDate
            ' and toDate must react to both names to refresh correctly.
            Me.RaisePropertyChanged("fromDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property toDate() As AttributeType
        Get
            Return Me.toDateField
        End Get
        Set
            Me.toDateField = value
            Me.RaisePropertyChanged("toDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property percUtilized() As AttributeType
        Get
            Return Me.percUtilizedField
        End Get
        Set
            Me.percUtilizedField = value
            Me.RaisePropertyChanged("percUtilized")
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
    Public Property seq() As AttributeType
        Get
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' The string "seq" is also used by the grant attribute class, so a listener watching
            ' several record types cannot tell them apart from PropertyName alone and needs the
            ' sender.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same local-copy guard as the other raisers: once captured, the delegate cannot become
        ' Nothing before it is invoked.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Partial Public Class AeSLocProgramTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The field holds the array reference exactly as assigned; Nothing and a zero-length array are
    ''' distinct states, and XmlSerializer leaves out the aeSLocProgramUdfList wrapper for Nothing
    ''' while writing an empty wrapper for a zero-length array.
    ''' </summary>
    Private aeSLocProgramUdfListField() As AeSLocProgramUdfType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("aeSLocProgramUdf", IsNullable:=false)>  _
    Public Property aeSLocProgramUdfList() As AeSLocProgramUdfType()
        Get
            ' Returning the array itself means replacing an entry, as in list(0) = item, changes
            ' this object without going through the setter, so element-level edits raise no
            ' "aeSLocProgramUdfList" notification.
            Return Me.aeSLocProgramUdfListField
        End Get
        Set
            ' To announce a change in the contents, assign an array through this setter; assigning
            ' the same reference again still raises the event, since no comparison is made.
            Me.aeSLocProgramUdfListField = value
            Me.RaisePropertyChanged("aeSLocProgramUdfList")
        End Set
    End Property
    
    ''' <summary>
    ''' Event declaration that supplies the hidden PropertyChangedEvent field read by the raiser
    ''' below.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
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
Partial Public Class AeSLocProgramUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' AeSLocProgramUdfType is a named XML type, as its XmlTypeAttribute sets no AnonymousType, and
    ''' it is the item type of the aeSLocProgramUdf entries inside AeSLocProgramTypeDetails.
    ''' </summary>
    Private attributesField As AeSLocProgramUdfTypeAttributes
    
    Private detailsField As AeSLocProgramUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeSLocProgramUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing attributes raises "attributes" here; edits made inside the held object are
            ' reported by that object, not by this one.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeSLocProgramUdfTypeDetails
        Get
            ' details is serialized after attributes because of Order 1 against Order 0; swapping
            ' the Order values changes the element sequence written and expected on read.
            Return Me.detailsField
        End Get
        Set
            ' Assigning details raises "details" only, and like the other setters it makes no
            ' comparison with the previous object.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same copy-before-check pattern as the other raisers, so a handler removed concurrently
        ' after this line still runs for this one change, but the call cannot hit Nothing.
        Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (changedHandler) Is Nothing) Then
            changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class
