' Holds XML-serializable data shapes for a SOAP service, plus a client that sends one update
' message. Data classes keep each value in a private field behind a property. Each setter stores
' the value and then raises PropertyChanged with the property's name, so bound views and other
' listeners see every assignment. To send an update, a caller fills an updateAeCPrjConE payload
' and passes it to updateAeCPrjConEPortTypeClient. The client wraps the payload in
' updateAeCPrjConERequest, sends it through its WCF channel and returns what comes back.
' findAeCConEByDocument is a separate payload that carries a criteria object, an optional sort
' list and a facade attribute set to CONTRACT at construction.
Option Strict On
Option Explicit On

Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml.Serialization



''' <summary>
''' Holds nine AttributeType values, each read and written as a child element named exactly after
''' its property, so renaming a property changes the XML the service receives. With
''' AnonymousType:=true, the schema type is declared inline inside its parent element rather than as
''' a reusable named type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConPnchTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Assigning a backing field directly skips the PropertyChanged notification, so code that
    ''' needs listeners to hear about a change has to go through the property instead.
    ''' </summary>
    Private contractNoField As AttributeType
    
    Private lineSeqField As AttributeType
    
    Private sequenceField As AttributeType
    
    Private proposalField As AttributeType
    
    Private sortCodeField As AttributeType
    
    Private dateCompletedField As AttributeType
    
    Private descriptionField As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property contractNo() As AttributeType
        Get
            ' Returns the stored reference unchanged; it stays Nothing until something assigns it,
            ' and XmlSerializer then leaves the contractNo element out of the XML entirely.
            Return Me.contractNoField
        End Get
        Set
            ' The field is updated before the event is raised, so a handler that reads contractNo
            ' inside PropertyChanged already sees the new value.
            Me.contractNoField = value
            ' No equality check is made, so assigning the same object again still raises
            ' PropertyChanged.
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property lineSeq() As AttributeType
        Get
            Return Me.lineSeqField
        End Get
        Set
            Me.lineSeqField = value
            ' The name string has to match the property name exactly; a misspelled string would
            ' notify listeners about a property that does not exist, and bindings on lineSeq would
            ' stop refreshing.
            Me.RaisePropertyChanged("lineSeq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property sequence() As AttributeType
        Get
            Return Me.sequenceField
        End Get
        Set
            Me.sequenceField = value
            Me.RaisePropertyChanged("sequence")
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
    Public Property dateCompleted() As AttributeType
        Get
            Return Me.dateCompletedField
        End Get
        Set
            Me.dateCompletedField = value
            ' Like the other values here, dateCompleted is an AttributeType object rather than a
            ' DateTime, so any parsing or formatting of the date happens outside this class.
            Me.RaisePropertyChanged("dateCompleted")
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
    
    ''' <summary>
    ''' VB's RaiseEvent does nothing when no handler is attached, so every setter behaves the same
    ''' with or without listeners.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every setter in the class funnels through this one method, which always passes Me as the
    ''' sender. It is Protected, so a derived class can raise notifications for its own properties
    ''' in the same form.
    ''' </summary>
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
Public Class AeCPrjConPnchTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing in this class calls RaisePropertyChanged, because it has no properties. A
    ''' non-Nothing instance therefore serializes as an element with no children, and the event
    ''' never fires from code inside the class.
    ''' </summary>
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
Public Class AeCPrjConEUdfType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Order:=0 here and Order:=1 on details make XmlSerializer write attributes before details and
    ''' expect that order when reading. Once any element member of a type has an Order, every
    ''' element member of that type needs one, so a new element property must get Order:=2 or
    ''' higher.
    ''' </summary>
    Private attributesField As AeCPrjConEUdfTypeAttributes
    
    Private detailsField As AeCPrjConEUdfTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeCPrjConEUdfTypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' The whole attributes object is replaced in one step. Listeners on this class are
            ' told only that attributes changed; they hear nothing about later edits inside that
            ' object, which raises its own separate PropertyChanged events.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeCPrjConEUdfTypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            ' As with attributes, Nothing here means the details element is left out of the XML
            ' rather than written empty.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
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
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConEUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class carries contractNo, sixty numbered custom fields (custom001 to custom060) and the
    ''' two edit fields, 63 AttributeType values in all. Without an Order on any of them, they are
    ''' written in declaration order, each as an element named after its property.
    ''' </summary>
    Private contractNoField As AttributeType
    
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
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property contractNo() As AttributeType
        Get
            Return Me.contractNoField
        End Get
        Set
            Me.contractNoField = value
            ' Every custom property below follows this pattern: store the value, then raise the
            ' event with the same three-digit name, such as custom001 or custom060. Copying a
            ' block without updating the string would report the wrong property.
            Me.RaisePropertyChanged("contractNo")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            Me.custom001Field = value
            ' The name keeps its leading zeros ("custom001", not "custom1"), and both the XML
            ' element and the notification use that exact spelling.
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
            ' custom060 is the last numbered slot; the two edit fields that follow come after it
            ' in the serialized XML.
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
            ' editDate and editClerk appear in both attribute classes in this file, but each class
            ' has its own fields, so setting one instance does not affect another.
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
    ''' Each class in this file declares its own event and raiser instead of sharing a base class,
    ''' so a change to the notification behaviour has to be made in every class separately.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is created on every call, including when no handler is
        ' attached.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeCPrjConEUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like AeCPrjConPnchTypeDetails, this class has no members besides the notification plumbing,
    ''' so an instance assigned to AeCPrjConEUdfType.details serializes as an empty details element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeCPrjConERequest
    
    ''' <summary>
    ''' With IsWrapped:=false on the message contract, this member becomes the direct child of the
    ''' SOAP body, with no wrapper element named after the request class. Namespace sets the
    ''' member's XML namespace, and Order:=0 fixes its position.
    ''' </summary>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCPrjConE As updateAeCPrjConE
    
    ''' <summary>
    ''' Leaves the payload field Nothing until it is assigned, as the client methods below do
    ''' straight after construction.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal updateAeCPrjConE As updateAeCPrjConE)
        MyBase.New
        ' The field and the parameter share a name, so Me. selects the field; without it the
        ' parameter would just be assigned to itself.
        Me.updateAeCPrjConE = updateAeCPrjConE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class updateAeCPrjConEPortTypeClient
    Inherits System.ServiceModel.ClientBase(Of OnlineForms.MiviRa.updateAeCPrjConEPortType)
    Implements OnlineForms.MiviRa.updateAeCPrjConEPortType
    
    ''' <summary>
    ''' The parameterless ClientBase constructor takes its binding and address from the
    ''' application's configuration entry for this contract, so the client needs that configuration
    ''' to be present.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String)
        ' Picks a named endpoint element from configuration, for when more than one endpoint
        ' exists for the contract.
        MyBase.New(endpointConfigurationName)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        ' Uses the named configuration's binding but sends to the given address string instead of
        ' the configured one.
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Needs no configuration at all: the caller supplies both the binding and the address in code.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub
    
    ''' <summary>
    ''' Explicit interface implementation that forwards the request message unchanged to the channel
    ''' ClientBase builds for the chosen endpoint. The convenience methods below reach it only
    ''' through a cast to the interface. EditorBrowsableState.Advanced keeps it out of normal member
    ''' lists in the editor.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCPrjConEPortType_updateAeCPrjConE(ByVal request As OnlineForms.MiviRa.updateAeCPrjConERequest) As OnlineForms.MiviRa.updateAePPhsPredResponse Implements OnlineForms.MiviRa.updateAeCPrjConEPortType.updateAeCPrjConE
        ' The channel serializes the request, sends it and blocks until a reply or fault arrives.
        ' A service fault or transport failure comes back to the caller as an exception from this
        ' call.
        Return MyBase.Channel.updateAeCPrjConE(request)
    End Function
    
    ''' <summary>
    ''' Synchronous convenience call. It builds the request message around the payload, sends it
    ''' through the interface implementation above, and returns only the success part of the
    ''' response.
    ''' </summary>
    Public Function updateAeCPrjConE(ByVal updateAeCPrjConE1 As OnlineForms.MiviRa.updateAeCPrjConE) As OnlineForms.MiviRa.success
        Dim inValue As OnlineForms.MiviRa.updateAeCPrjConERequest = New OnlineForms.MiviRa.updateAeCPrjConERequest()
        ' Only the payload is set, so the request always carries exactly the one body member
        ' declared in updateAeCPrjConERequest.
        inValue.updateAeCPrjConE = updateAeCPrjConE1
        ' The cast is needed because no public member of this class named updateAeCPrjConE
        ' takes the request type. The call has to go through the interface, which maps to
        ' MiviRa_updateAeCPrjConEPortType_updateAeCPrjConE.
        Dim retVal As OnlineForms.MiviRa.updateAePPhsPredResponse = CType(Me,OnlineForms.MiviRa.updateAeCPrjConEPortType).updateAeCPrjConE(inValue)
        ' Only success reaches the caller. If the channel ever handed back Nothing, reading
        ' success here would throw NullReferenceException.
        Return retVal.success
    End Function
    
    ''' <summary>
    ''' Task-based counterpart of the explicit implementation above. It returns the channel's task
    ''' directly, without awaiting it, so any failure surfaces when the caller awaits the task.
    ''' </summary>
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function MiviRa_updateAeCPrjConEPortType_updateAeCPrjConEAsync(ByVal request As OnlineForms.MiviRa.updateAeCPrjConERequest) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse) Implements OnlineForms.MiviRa.updateAeCPrjConEPortType.updateAeCPrjConEAsync
        Return MyBase.Channel.updateAeCPrjConEAsync(request)
    End Function
    
    ''' <summary>
    ''' Unlike the synchronous method, this returns a task of the whole response rather than just
    ''' success, so callers read success themselves after awaiting.
    ''' </summary>
    Public Function updateAeCPrjConEAsync(ByVal updateAeCPrjConE As OnlineForms.MiviRa.updateAeCPrjConE) As System.Threading.Tasks.Task(Of OnlineForms.MiviRa.updateAePPhsPredResponse)
        Dim inValue As OnlineForms.MiviRa.updateAeCPrjConERequest = New OnlineForms.MiviRa.updateAeCPrjConERequest()
        ' The parameter has the same name as its type and as this class's synchronous method. Here
        ' the name refers to the parameter, so the payload is copied into the request just as in
        ' the synchronous version.
        inValue.updateAeCPrjConE = updateAeCPrjConE
        Return CType(Me,OnlineForms.MiviRa.updateAeCPrjConEPortType).updateAeCPrjConEAsync(inValue)
    End Function
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeCConEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Criteria object that, with Order:=0 on its property, is written first, ahead of the sort
    ''' list.
    ''' </summary>
    Private aeCConEField As AeCConEType
    
    ''' <summary>
    ''' Sort list, written as an element named list with one sortOrder child per item.
    ''' IsNullable:=false means Nothing entries are skipped rather than written as nil, and a
    ''' Nothing array leaves the list element out altogether.
    ''' </summary>
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer treats a Boolean named after a member plus "Specified" as the switch for
    ''' writing that member. This flag decides whether the facade attribute appears on the element.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' Sets the default by writing the field directly, so no PropertyChanged is raised during
        ' construction. Because facadeSpecified starts False, a new instance still writes no
        ' facade attribute until facadeSpecified is set True.
        Me.facadeField = FacadeType.CONTRACT
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCConE() As AeCConEType
        Get
            Return Me.aeCConEField
        End Get
        Set
            Me.aeCConEField = value
            Me.RaisePropertyChanged("aeCConE")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1),  _
     System.Xml.Serialization.XmlArrayItemAttribute("sortOrder", IsNullable:=false)>  _
    Public Property list() As SortObjectType()
        Get
            Return Me.listField
        End Get
        Set
            Me.listField = value
            ' The event reports only that the array reference was replaced. Changing an element
            ' inside the existing array raises nothing, so listeners see it only if a new array is
            ' assigned.
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            ' Read from and written to an XML attribute on the element, not a child element. On
            ' deserialization, if the attribute is absent, the constructor default of CONTRACT
            ' remains.
            Return Me.facadeField
        End Get
        Set
            ' Setting facade does not set facadeSpecified. For example, assigning a new value
            ' while facadeSpecified is still False changes the property, but no facade attribute
            ' is sent.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            ' After deserialization this is True only when the incoming XML carried a facade
            ' attribute, which distinguishes an explicit value from the constructor default.
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' The flag raises its own notification under the name "facadeSpecified", separate from
            ' the one raised when facade changes.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    ''' <summary>
    ''' Same per-class notification event as the other data classes; nothing in this class
    ''' subscribes to it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Called by all four setters of this class, always with Me as the sender and the exact
        ' property name.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
