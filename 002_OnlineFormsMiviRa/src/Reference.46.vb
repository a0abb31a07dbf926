' Defines XML-serializable record types in one service namespace, whose property values travel to
' and from a service as XML elements. Wrapper types such as AeUtlOrgDistType hold an attributes
' object and a details object, written in that order. Each attributes class keeps one private
' AttributeType field per property, and each details class carries no data. Every setter stores
' its value and then calls the class's RaisePropertyChanged with the property's own name, so
' data-bound listeners hear about each change. Instances share no state, and the only order needed
' is to set properties before the object is serialized.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.ServiceModel
Imports System.Xml.Serialization


'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSUsrDUdfTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class is marked AnonymousType, so in the schema its shape appears only inline inside the
    ''' element that contains it, not as a named type. This field stays Nothing until the setter
    ''' runs, and XmlSerializer leaves a Nothing member out of the output instead of writing an
    ''' empty element.
    ''' </summary>
    Private requestorField As AttributeType
    
    ''' <summary>
    ''' XmlSerializer ignores private fields, so it reads and writes this value only through the
    ''' public companyId property, and every XML read goes through the setter.
    ''' </summary>
    Private companyIdField As AttributeType
    
    ''' <summary>
    ''' Same backing pattern as companyIdField; no cross-check between company and department values
    ''' exists in this class, so any pairing is stored as given.
    ''' </summary>
    Private deptIdField As AttributeType
    
    ''' <summary>
    ''' Backs ocCode; it maps to an XML element named exactly ocCode, because the property carries
    ''' no XmlElementAttribute to rename it.
    ''' </summary>
    Private ocCodeField As AttributeType
    
    ''' <summary>
    ''' First of sixty numbered slots, custom001 through custom060, that differ only in name. Each
    ''' serializes as an element named after its property, and each unset slot is omitted from the
    ''' XML.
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
    
    ''' <summary>
    ''' Like every custom slot, it has no default value; a freshly constructed instance has all
    ''' sixty set to Nothing, so it serializes with none of these elements present.
    ''' </summary>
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
    ''' Kept as AttributeType like every other slot, so this class does no date parsing or
    ''' formatting; editDate is stored and serialized exactly as the caller supplies it.
    ''' </summary>
    Private editDateField As AttributeType
    
    ''' <summary>
    ''' Backs editClerk; nothing here fills it in automatically when other properties change, so a
    ''' caller that needs it must set it explicitly.
    ''' </summary>
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property requestor() As AttributeType
        Get
            ' The getter only returns the field. Reading a property never raises PropertyChanged,
            ' and because the class is marked DebuggerStepThrough, the debugger steps over
            ' accessors like this one.
            Return Me.requestorField
        End Get
        Set
            ' Assigns before notifying, so a handler that reads requestor inside PropertyChanged
            ' sees the new value. Swapping these two lines would hand listeners the old one.
            Me.requestorField = value
            ' Fires even when the new value equals the old one, since there is no comparison.
            ' Setting requestor to the same value twice yields two events, each with PropertyName
            ' "requestor".
            Me.RaisePropertyChanged("requestor")
        End Set
    End Property
    
    '''<remarks/>
    Public Property companyId() As AttributeType
        Get
            Return Me.companyIdField
        End Get
        Set
            ' A setter call from XmlSerializer while reading XML goes through this same path, so
            ' deserializing an element also raises the event for any handler already attached.
            Me.companyIdField = value
            ' This literal is matched case-sensitively by binding listeners. If the property is
            ' renamed, the string must change with it, or bound controls stop refreshing for
            ' companyId.
            Me.RaisePropertyChanged("companyId")
        End Set
    End Property
    
    '''<remarks/>
    Public Property deptId() As AttributeType
        Get
            Return Me.deptIdField
        End Get
        Set
            ' Reading XML that contains companyId, deptId and ocCode elements calls three setters
            ' in turn, so three PropertyChanged events fire, one per element present.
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
            ' The name passed is the CLR property name, which here is also the XML element name,
            ' so a listener and the XML refer to the field by the same word.
            Me.RaisePropertyChanged("ocCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property custom001() As AttributeType
        Get
            Return Me.custom001Field
        End Get
        Set
            ' Setting custom001 to Nothing is accepted without complaint, still raises the event,
            ' and removes the custom001 element from the next serialized output.
            Me.custom001Field = value
            ' Every custom setter follows this pattern with its own name string; a copied setter
            ' with a stale string would announce the wrong property while storing into the right
            ' field.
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
            ' Notification happens synchronously, so a slow PropertyChanged handler delays the
            ' return of this setter and of any deserialization that calls it.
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
            ' No range or format rule is enforced on any custom slot; validation, if any, has to
            ' happen in the caller or in a PropertyChanged handler.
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
            ' A handler that throws propagates out of this setter after the field has already been
            ' assigned, so the new value stays stored even though the caller sees an exception.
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
            ' A handler may itself set another property on this object. That raises a nested event
            ' before this setter returns, so handlers must avoid setting the same property back
            ' and forth.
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
            ' Since the setter has no equality check, copying one record into another property by
            ' property raises one event per property, even for slots whose values already match.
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
            ' Last of the sixty numbered slots. Adding custom061 means adding a field, a property
            ' and a matching name string here, and the service's XML must accept the new element.
            Me.RaisePropertyChanged("custom060")
        End Set
    End Property
    
    '''<remarks/>
    Public Property editDate() As AttributeType
        Get
            ' editDate and editClerk are ordinary members with the same store-then-notify behavior
            ' as the rest. Nothing marks them read-only, so callers can overwrite them freely.
            Return Me.editDateField
        End Get
        Set
            Me.editDateField = value
            ' A listener watching only editDate gets no event when other properties change,
            ' because each setter names just its own property.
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
            ' Last setter in the class; the pattern is identical, so a listener that tracks every
            ' property can rely on one event per assignment.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared with Implements so it satisfies INotifyPropertyChanged. XmlSerializer ignores
    ''' events, so subscribers never appear in the XML.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so a derived class can raise notifications for its own properties. The string
    ''' passed becomes PropertyChangedEventArgs.PropertyName unchanged.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is attached, so no null check is needed.
        ' Attached handlers run in subscription order on the calling thread, with Me as sender.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeSUsrDUdfTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class declares no properties, so an instance serializes as an empty element. The event
    ''' is still declared so the type satisfies INotifyPropertyChanged like the other classes here.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Nothing inside this class calls RaisePropertyChanged; it is reachable only from a derived
    ''' class, since the method is Protected.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' If called, the event reports whatever name is passed, even one that matches no property,
        ' because the name is not checked against the class's members.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlOrgDistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike the attributes and details classes, this wrapper is not marked AnonymousType, so it
    ''' appears in the schema as a named type in the service namespace. This field is Nothing until
    ''' set or read, and then the attributes element is omitted.
    ''' </summary>
    Private attributesField As AeUtlOrgDistTypeAttributes
    
    ''' <summary>
    ''' Holds the details child; a details object with no data still serializes as an empty details
    ''' element, while Nothing omits the element entirely.
    ''' </summary>
    Private detailsField As AeUtlOrgDistTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUtlOrgDistTypeAttributes
        Get
            ' Paired with Order:=0, so on output the attributes element comes before details
            ' (Order:=1). XmlSerializer needs Order on all or none of a type's serialized members,
            ' so a new property here needs its own Order value, such as 2.
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole attributes object raises one event named "attributes". Changes
            ' made later inside the new object raise events on that object, not on this wrapper.
            Me.attributesField = value
            ' A listener on the wrapper that also needs inner changes must subscribe separately to
            ' the attributes object's own PropertyChanged, and move that subscription when this
            ' property is replaced.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUtlOrgDistTypeDetails
        Get
            ' Returns the stored details object as is. Reading never creates one, so a caller must
            ' check for Nothing before using a wrapper that was built empty.
            Return Me.detailsField
        End Get
        Set
            ' Order:=1 fixes details after attributes when reading as well as writing. XML with
            ' the two elements swapped may not bind as expected, so senders must keep this order.
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Same interface plumbing as in the other classes; each wrapper instance has its own
    ''' subscriber list, separate from those of its children.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Raised with Me as sender, so a handler shared by several wrappers can tell which
        ' instance changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlOrgDistTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The class is marked AnonymousType like the other attributes class, so it is described inline
    ''' in the schema. seq is held as AttributeType rather than a number, so no sequencing or
    ''' ordering is enforced here.
    ''' </summary>
    Private seqField As AttributeType
    
    ''' <summary>
    ''' Stored and serialized as given; this class does not restrict utilityType to any set of
    ''' values.
    ''' </summary>
    Private utilityTypeField As AttributeType
    
    Private companyIdField As AttributeType
    
    Private deptIdField As AttributeType
    
    Private ocCodeField As AttributeType
    
    ''' <summary>
    ''' Held like the other slots; nothing here reads lockedDist to block changes to the other
    ''' properties, so every setter works regardless of its value.
    ''' </summary>
    Private lockedDistField As AttributeType
    
    ''' <summary>
    ''' No check that startDate comes before expireDate; the two are set, notified and serialized
    ''' independently of each other.
    ''' </summary>
    Private startDateField As AttributeType
    
    Private expireDateField As AttributeType
    
    Private fundingCodeField As AttributeType
    
    Private subCodeField As AttributeType
    
    ''' <summary>
    ''' subPercent is stored without a range check, so the class accepts any AttributeType value and
    ''' passes it to the XML unchanged.
    ''' </summary>
    Private subPercentField As AttributeType
    
    ''' <summary>
    ''' First of sixteen numbered slots, af1 through af16, that differ only in name. Each serializes
    ''' as an element named after its property when set.
    ''' </summary>
    Private af1Field As AttributeType
    
    Private af2Field As AttributeType
    
    Private af3Field As AttributeType
    
    Private af4Field As AttributeType
    
    Private af5Field As AttributeType
    
    Private af6Field As AttributeType
    
    Private af7Field As AttributeType
    
    Private af8Field As AttributeType
    
    Private af9Field As AttributeType
    
    Private af10Field As AttributeType
    
    Private af11Field As AttributeType
    
    Private af12Field As AttributeType
    
    Private af13Field As AttributeType
    
    Private af14Field As AttributeType
    
    Private af15Field As AttributeType
    
    Private af16Field As AttributeType
    
    Private editDateField As AttributeType
    
    Private editClerkField As AttributeType
    
    '''<remarks/>
    Public Property seq() As AttributeType
        Get
            ' Reads have no side effects. A caller may poll seq, or any other property, as often
            ' as needed without raising events.
            Return Me.seqField
        End Get
        Set
            Me.seqField = value
            ' As elsewhere, the event fires after the store and without comparing values, so
            ' assigning the same seq twice produces two events.
            Me.RaisePropertyChanged("seq")
        End Set
    End Property
    
    '''<remarks/>
    Public Property utilityType() As AttributeType
        Get
            Return Me.utilityTypeField
        End Get
        Set
            Me.utilityTypeField = value
            Me.RaisePropertyChanged("utilityType")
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
    Public Property lockedDist() As AttributeType
        Get
            Return Me.lockedDistField
        End Get
        Set
            Me.lockedDistField = value
            Me.RaisePropertyChanged("lockedDist")
        End Set
    End Property
    
    '''<remarks/>
    Public Property startDate() As AttributeType
        Get
            Return Me.startDateField
        End Get
        Set
            ' Setting startDate raises only "startDate". A listener that checks a date range must
            ' also watch expireDate to catch a change from either side.
            Me.startDateField = value
            Me.RaisePropertyChanged("startDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property expireDate() As AttributeType
        Get
            Return Me.expireDateField
        End Get
        Set
            ' Assignment is unconditional, so an expireDate earlier than startDate is stored and
            ' later serialized as given.
            Me.expireDateField = value
            Me.RaisePropertyChanged("expireDate")
        End Set
    End Property
    
    '''<remarks/>
    Public Property fundingCode() As AttributeType
        Get
            Return Me.fundingCodeField
        End Get
        Set
            Me.fundingCodeField = value
            Me.RaisePropertyChanged("fundingCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subCode() As AttributeType
        Get
            Return Me.subCodeField
        End Get
        Set
            Me.subCodeField = value
            Me.RaisePropertyChanged("subCode")
        End Set
    End Property
    
    '''<remarks/>
    Public Property subPercent() As AttributeType
        Get
            Return Me.subPercentField
        End Get
        Set
            ' Stored even when the value is Nothing, which removes the subPercent element from the
            ' next output while still raising the event.
            Me.subPercentField = value
            Me.RaisePropertyChanged("subPercent")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af1() As AttributeType
        Get
            Return Me.af1Field
        End Get
        Set
            ' The name string "af1" must differ from "af10" through "af16". A listener that
            ' matches names by prefix rather than by equality would confuse them.
            Me.af1Field = value
            Me.RaisePropertyChanged("af1")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af2() As AttributeType
        Get
            Return Me.af2Field
        End Get
        Set
            Me.af2Field = value
            Me.RaisePropertyChanged("af2")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af3() As AttributeType
        Get
            Return Me.af3Field
        End Get
        Set
            Me.af3Field = value
            Me.RaisePropertyChanged("af3")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af4() As AttributeType
        Get
            Return Me.af4Field
        End Get
        Set
            Me.af4Field = value
            Me.RaisePropertyChanged("af4")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af5() As AttributeType
        Get
            Return Me.af5Field
        End Get
        Set
            Me.af5Field = value
            Me.RaisePropertyChanged("af5")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af6() As AttributeType
        Get
            Return Me.af6Field
        End Get
        Set
            Me.af6Field = value
            Me.RaisePropertyChanged("af6")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af7() As AttributeType
        Get
            Return Me.af7Field
        End Get
        Set
            Me.af7Field = value
            Me.RaisePropertyChanged("af7")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af8() As AttributeType
        Get
            Return Me.af8Field
        End Get
        Set
            Me.af8Field = value
            Me.RaisePropertyChanged("af8")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af9() As AttributeType
        Get
            Return Me.af9Field
        End Get
        Set
            Me.af9Field = value
            Me.RaisePropertyChanged("af9")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af10() As AttributeType
        Get
            Return Me.af10Field
        End Get
        Set
            Me.af10Field = value
            Me.RaisePropertyChanged("af10")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af11() As AttributeType
        Get
            Return Me.af11Field
        End Get
        Set
            Me.af11Field = value
            Me.RaisePropertyChanged("af11")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af12() As AttributeType
        Get
            Return Me.af12Field
        End Get
        Set
            Me.af12Field = value
            Me.RaisePropertyChanged("af12")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af13() As AttributeType
        Get
            Return Me.af13Field
        End Get
        Set
            Me.af13Field = value
            Me.RaisePropertyChanged("af13")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af14() As AttributeType
        Get
            Return Me.af14Field
        End Get
        Set
            Me.af14Field = value
            Me.RaisePropertyChanged("af14")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af15() As AttributeType
        Get
            Return Me.af15Field
        End Get
        Set
            Me.af15Field = value
            Me.RaisePropertyChanged("af15")
        End Set
    End Property
    
    '''<remarks/>
    Public Property af16() As AttributeType
        Get
            Return Me.af16Field
        End Get
        Set
            Me.af16Field = value
            ' Last numbered slot. Adding af17 needs a field, a property and a name string, and
            ' XmlSerializer then writes the new element with the rest.
            Me.RaisePropertyChanged("af16")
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
            ' Final setter of the class, with the same store-then-notify order, so listeners
            ' always see the already updated editClerk.
            Me.RaisePropertyChanged("editClerk")
        End Set
    End Property
    
    ''' <summary>
    ''' Declared through Implements; XmlSerializer skips the event, so only the property values
    ''' reach the XML.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Creates new event arguments on every call, so handlers receive a fresh
        ' PropertyChangedEventArgs for each change.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlOrgDistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A data-free element type; an instance serializes as an empty details element and never
    ''' raises its event from inside this class.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Reachable only from a derived class; the passed name is forwarded without checking it
        ' against any member.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmOrgDistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Same wrapper shape as AeUtlOrgDistType, but typed to the AeUm attributes and details
    ''' classes, so objects of the two wrappers cannot be swapped.
    ''' </summary>
    Private attributesField As AeUmOrgDistTypeAttributes
    
    ''' <summary>
    ''' Nothing until assigned or read from XML; when Nothing, the details element is left out of
    ''' the output.
    ''' </summary>
    Private detailsField As AeUmOrgDistTypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeUmOrgDistTypeAttributes
        Get
            ' Order:=0 places the attributes element first when this wrapper is written or read.
            ' The Order values on both properties must stay distinct.
            Return Me.attributesField
        End Get
        Set
            Me.attributesField = value
            ' Announces replacement of the whole attributes object only; edits inside it are
            ' reported by that object's own event.
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeUmOrgDistTypeDetails
        Get
            ' Returns whatever was last assigned or read, possibly Nothing, so callers must check
            ' before use.
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            ' Order:=1 keeps details after attributes; a third property here would need Order:=2
            ' or higher to keep the sequence valid.
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers run synchronously with this wrapper as sender, before the setter that called
        ' this method returns.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
