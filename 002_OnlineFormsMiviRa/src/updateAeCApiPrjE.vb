' Defines the payload for the updateAeCApiPrjE operation. It holds an AeCApiPrjEType written as
' the single child element, plus an optional facade attribute that XmlSerializer writes only if
' facadeSpecified is True. Each setter stores its value and then raises PropertyChanged with the
' property's name, so listeners see every assignment, repeated values included.
Option Strict On
Option Explicit On



<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCApiPrjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Nothing is checked on assignment. When this is Nothing, XmlSerializer leaves the element
    ''' out.
    ''' </summary>
    Private aeCApiPrjEField As AeCApiPrjEType
    
    ''' <summary>
    ''' PURCHASING is only the local default. It is sent only when facadeSpecified is True.
    ''' </summary>
    Private facadeField As FacadeType = FacadeType.PURCHASING
    
    ''' <summary>
    ''' Starts False, so facade stays out of the XML until a caller sets facadeSpecified.
    ''' </summary>
    Private facadeFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property aeCApiPrjE() As AeCApiPrjEType
        Get
            Return Me.aeCApiPrjEField
        End Get
        Set
            Me.aeCApiPrjEField = value
            Me.RaisePropertyChanged("aeCApiPrjE")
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
    ''' XmlSerializer writes facade only when this is True. It starts False and is not set by
    ''' the facade setter.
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
        ' With no handlers attached, RaiseEvent does nothing, so the setters work without
        ' subscribers.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
