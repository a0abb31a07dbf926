'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeILocEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The query record whose element comes first in the serialized request; Nothing when unset,
    ''' since the constructor leaves it alone.
    ''' </summary>
    Private aeILocEField As AeILocEType
    
    ''' <summary>
    ''' Sort entries, serialized as an array element wrapping one sortOrder child per entry;
    ''' IsNullable false means Nothing entries are not written as nil elements.
    ''' </summary>
    Private listField() As SortObjectType
    
    ''' <summary>
    ''' Written as an XML attribute, not an element, so it stays outside the Order sequence that
    ''' fixes the element order.
    ''' </summary>
    Private facadeField As FacadeType
    
    ''' <summary>
    ''' XmlSerializer pairs a Boolean named facadeSpecified with facade: while this stays False, the
    ''' facade attribute is left out of the XML, whatever facade holds.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeILocE() As AeILocEType
        Get
            Return Me.aeILocEField
        End Get
        Set
            ' Each setter stores first and then notifies, so handlers read the new value; the
            ' event fires even when the new value equals the old one.
            Me.aeILocEField = value
            Me.RaisePropertyChanged("aeILocE")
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
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' Setting facade does not set facadeSpecified, so a caller that wants the attribute
            ' sent must also set facadeSpecified to True.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property facadeSpecified() As Boolean
        Get
            Return Me.facadeFieldSpecified
        End Get
        Set
            ' Setting this to True makes XmlSerializer write facade; setting it back to False
            ' drops the attribute again.
            Me.facadeFieldSpecified = value
            Me.RaisePropertyChanged("facadeSpecified")
        End Set
    End Property
    
    Public Sub New()
        MyBase.New
        ' The default is INVENTORY, but facadeSpecified starts False, so this default is not
        ' written to the XML until facadeSpecified is set.
        Me.facadeField = FacadeType.INVENTORY
    End Sub
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' RaiseEvent does nothing when no handler is attached, so setters work with no listeners; the
    ''' property name passed must match the property's own name for bound listeners to react.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The same request shape as findAeILocEByDocument (query record, sort list, facade attribute), but
''' carrying an AeSBldCType record and defaulting facade to PROPERTY.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSBldCByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSBldCField As AeSBldCType
    
    ''' <summary>
    ''' Serialized as a list wrapper with sortOrder items. The Order values on the query record (0)
    ''' and on this array (1) fix their element sequence.
    ''' </summary>
    Private listField As SortObjectType()
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    Public Sub New()
        MyBase.New
        ' PROPERTY is only written when facadeSpecified is True; the constructor leaves that flag
        ' False.
        Me.facadeField = FacadeType.PROPERTY
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSBldC() As AeSBldCType
        Get
            Return Me.aeSBldCField
        End Get
        Set
            Me.aeSBldCField = value
            Me.RaisePropertyChanged("aeSBldC")
        End Set
    End Property
    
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
    ''' Hidden from XmlSerializer as its own node; it only decides whether the facade attribute is
    ''' emitted.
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
        ' Copying the handler into a local before the check means a handler removed on another
        ' thread between the check and the call cannot leave a Nothing delegate to invoke. The
        ' effect is the same as RaiseEvent in the other classes.
        Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (propertyChanged) Is Nothing) Then
            propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

''' <summary>
''' The same request shape again, for an AeSOciEType record, with facade defaulting to SPACE.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSOciEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private aeSOciEField As AeSOciEType
    
    Private listField() As SortObjectType
    
    Private facadeField As FacadeType
    
    Private facadeFieldSpecified As Boolean
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' Same rule as the other request classes: SPACE is only serialized once facadeSpecified is
        ' set to True.
        Me.facadeField = OnlineForms.QUADALIN.FacadeType.SPACE
    End Sub
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeSOciE() As AeSOciEType
        Get
            Return Me.aeSOciEField
        End Get
        Set
            Me.aeSOciEField = value
            Me.RaisePropertyChanged("aeSOciE")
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
            Me.RaisePropertyChanged("list")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property facade() As FacadeType
        Get
            Return Me.facadeField
        End Get
        Set
            ' A facade value that XmlSerializer cannot map to an enum member fails only when the
            ' object is serialized, not here.
            Me.facadeField = value
            Me.RaisePropertyChanged("facade")
        End Set
    End Property
    
    '''<remarks/>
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
    ''' Notifies listeners after every setter; with no handler attached, RaiseEvent does nothing.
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeILocEType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Serialized first (Order 0); Nothing when unset, because the constructor assigns neither
    ''' member.
    ''' </summary>
    Private attributesField As AeILocETypeAttributes
    
    ''' <summary>
    ''' Serialized second (Order 1); XmlSerializer writes the two elements in this order, whatever
    ''' order the setters ran in.
    ''' </summary>
    Private detailsField As AeILocETypeDetails
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property attributes() As AeILocETypeAttributes
        Get
            Return Me.attributesField
        End Get
        Set
            ' Replacing the whole attributes object raises one notification for attributes;
            ' changes made inside the nested object raise nothing on this instance.
            Me.attributesField = value
            Me.RaisePropertyChanged("attributes")
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property details() As AeILocETypeDetails
        Get
            Return Me.detailsField
        End Get
        Set
            Me.detailsField = value
            Me.RaisePropertyChanged("details")
        End Set
    End Property
    
    ''' <summary>
    ''' Creates an empty record, with both attributes and details left Nothing; callers fill them
    ''' before sending.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Shares its notification pattern with the request classes, so any of these objects can be
    ''' bound the same way.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
