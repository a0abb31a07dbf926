'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmLocDistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Declaring the event with Implements binds it to INotifyPropertyChanged.PropertyChanged, so
    ''' binding code that only holds the interface can subscribe. Each instance keeps its own
    ''' handler list, which starts empty.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected means only this class or a subclass can fire the notification; outside code can
    ''' subscribe but never raise it. The name is not checked against any member of the class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' RaiseEvent does nothing when no handler is subscribed. Otherwise each handler runs
        ' synchronously on the calling thread, in the order it was added. An exception from one
        ' handler skips the remaining handlers and propagates to this caller.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmOrgDistRateType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike its anonymous neighbours, this class's XmlType sets no AnonymousType flag, so
    ''' XmlSerializer maps it to a named schema type. The event itself is never written to XML,
    ''' because the serializer emits only public fields and properties.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The sender is always Me, so one handler attached to several instances tells them apart
    ''' through the sender argument, not through the property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A Nothing or empty propertyName is passed on unchanged. Listeners that follow the
        ' interface's convention treat that as every property having changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmOrgDistTypeAttributes
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each attached handler's delegate keeps its subscriber reachable from this object. A
    ''' long-lived instance can therefore hold short-lived listeners in memory until RemoveHandler
    ''' runs.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' DebuggerStepThrough on the class makes a debugger step over this method rather than into it;
    ''' to watch a notification arrive, break inside the handler instead.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' No thread marshaling happens here. A call from a background thread delivers the
        ' notification on that thread, so handlers that touch UI state must switch threads
        ' themselves.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUmOrgDistTypeDetails
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Adding the same handler twice makes it run twice per notification. RemoveHandler drops one
    ''' copy at a time and ignores a handler that was never added.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' No old-versus-new comparison is made, so calling this for an unchanged value still notifies
    ''' every listener. A caller that wants to avoid redundant refreshes has to compare values
    ''' before calling.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The handler list is read once when RaiseEvent starts. A handler that subscribes or
        ' unsubscribes during the notification therefore affects only later raises, not this one.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlBldDistOffsetType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Like AeUmOrgDistRateType, this class is mapped as a named XML type rather than an anonymous
    ''' one; the event declaration has no effect on its schema shape.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' A handler whose work ends in another RaisePropertyChanged on this object triggers a nested
    ''' notification. That nested call finishes before the outer call's remaining handlers run, and
    ''' a handler that always re-raises recurses until the stack overflows.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' One PropertyChangedEventArgs is built per notification, and the same instance goes to
        ' every handler of that call, so all handlers see an identical PropertyName.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class AeUtlBldDistType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Explicit Inherits Object adds nothing beyond the default base; the only behaviour this class
    ''' contributes is this event and its raiser.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Callers pass the property's name as a string. Renaming that property later does not update
    ''' the string, and listeners matching on the old name would silently stop reacting.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Visual Basic lets only the declaring class execute RaiseEvent for this event, so a
        ' derived class cannot fire it directly and has to go through this method.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeAstLeaseInvByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' findAeAstLeaseInvByKeyRequest stores an instance of this class in its single body field, so
    ''' this is the object that request places in the SOAP body.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Until some code calls AddHandler on an instance, this method does nothing. Creating the
    ''' object and passing it into a request attaches no listener.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' If a handler throws, the exception leaves through this method to the code that asked for
        ' the notification; nothing here catches or logs it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeAstLeaseInvByKeyRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeAstLeaseInvByKey As OnlineForms.MiviRa.findAeAstLeaseInvByKey
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless constructor leaves the body field Nothing. Code using
        ' object-initializer syntax, or any code that fills the public field afterwards, can
        ' create the request this way.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeAstLeaseInvByKey As OnlineForms.MiviRa.findAeAstLeaseInvByKey)
        ' This overload runs Object's constructor first and has no other setup, so the only state
        ' it creates is the stored body reference.
        MyBase.New
        ' Me. is required because the parameter hides the public field of the same name; without
        ' it the parameter would be assigned to itself and the field would stay Nothing. The
        ' reference is stored as given, so later changes to that object show up in the request.
        Me.findAeAstLeaseInvByKey = findAeAstLeaseInvByKey
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeAstLeaseInvByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeAstLeaseInv As OnlineForms.MiviRa.AeAstLeaseInvType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIAqrRByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' findAeIAqrRByKeyRequest carries an instance of this class as its body, and the reply maps
    ''' into the single aeIAqrR field of findAeIAqrRByKeyResponse.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Only a name is taken, not a value, so listeners have to read the new value back from the
    ''' object themselves after being told the name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers finish before this call returns, so code after RaisePropertyChanged in a caller
        ' already sees any state those handlers changed.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIAqrRByKeyRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeIAqrRByKey As OnlineForms.MiviRa.findAeIAqrRByKey
    
    '''<remarks/>
    Public Sub New()
        ' Nothing is validated here, and with this constructor the body field stays Nothing until
        ' code sets it.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeIAqrRByKey As OnlineForms.MiviRa.findAeIAqrRByKey)
        ' The explicit MyBase.New has the same effect as omitting it: Object's constructor runs
        ' before the field assignment.
        MyBase.New
        ' A Nothing argument is stored as is, with no check. The reply to this request maps into
        ' findAeIAqrRByKeyResponse, whose single body member is aeIAqrR.
        Me.findAeIAqrRByKey = findAeIAqrRByKey
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeIAqrRByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeIAqrR As OnlineForms.MiviRa.AeIAqrRType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeIExtEByDocument
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' As with the other anonymous types here, XmlSerializer places this type inline under its
    ''' element rather than as a separately named schema type, and the event appears in neither
    ''' form.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Any string is accepted and reported, including one that names no member; the method has no
    ''' knowledge of which properties exist.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers removed before this line executes are not called, and the rest run in the order
        ' in which AddHandler added them.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeILocEByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeILocEByDocument As OnlineForms.MiviRa.findAeILocEByDocument
    
    '''<remarks/>
    Public Sub New()
        ' The default constructor lets an empty request be built and its public field set later.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeILocEByDocument As OnlineForms.MiviRa.findAeILocEByDocument)
        ' Only Object's constructor runs before the assignment; the class has no other
        ' initialization.
        MyBase.New
        ' Stores the given object as the sole body part. IsWrapped false on the class makes this
        ' member a direct child of the SOAP body, with no wrapper element named after the
        ' operation, and the paired findAeILocEByDocumentResponse declares no members.
        Me.findAeILocEByDocument = findAeILocEByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeILocEByDocumentResponse
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeJPrjEByKeyRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeJPrjEByKey As OnlineForms.MiviRa.findAeJPrjEByKey
    
    '''<remarks/>
    Public Sub New()
        ' Leaves findAeJPrjEByKey as Nothing; assigning the field afterwards gives the same result
        ' as the other constructor.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeJPrjEByKey As OnlineForms.MiviRa.findAeJPrjEByKey)
        MyBase.New
        ' Order 0 on the field makes this the first and only body part; the reply comes back in
        ' the aeJPrjE field of findAeJPrjEByKeyResponse.
        Me.findAeJPrjEByKey = findAeJPrjEByKey
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeJPrjEByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeJPrjE As OnlineForms.MiviRa.AeJPrjEType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeMoEByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Each instance starts with no listeners. Copying a reference to this object shares its
    ''' listener list, since the event belongs to the instance, not to the variable.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Calling this twice with the same name notifies twice; repeated names are neither batched nor
    ''' deduplicated.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The args built here carry only the name, with no old or new value. Handlers that need
        ' the previous value must have stored it earlier.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSBldCByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSBldCByDocument As OnlineForms.MiviRa.findAeSBldCByDocument
    
    '''<remarks/>
    Public Sub New()
        ' Creates a request whose body part is Nothing; until findAeSBldCByDocument is set, the
        ' request has no payload object.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeSBldCByDocument As OnlineForms.MiviRa.findAeSBldCByDocument)
        MyBase.New
        ' The reference is kept without copying or validation. The reply type
        ' findAeSBldCByDocumentResponse holds an array whose XML items are named aeSBldC and are
        ' never written as nil elements, since IsNullable is false.
        Me.findAeSBldCByDocument = findAeSBldCByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSBldCByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSBldC", IsNullable:=false)>  _
    Public aeSBldCList() As OnlineForms.MiviRa.AeSBldCType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSComEByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSComEByDocument As OnlineForms.MiviRa.findAeSComEByDocument
    
    '''<remarks/>
    Public Sub New()
        ' This constructor sits alongside the one-argument form so the request can also be built
        ' empty and filled in later.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeSComEByDocument As OnlineForms.MiviRa.findAeSComEByDocument)
        MyBase.New
        ' Replacing the public field later swaps the payload entirely, since the request keeps no
        ' other copy. findAeSComEByDocumentResponse declares no body member, so no reply data maps
        ' into it.
        Me.findAeSComEByDocument = findAeSComEByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSComEByDocumentResponse
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class findAeSFndApiByKey
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' findAeSFndApiByKeyRequest carries this object as its body part, and
    ''' findAeSFndApiByKeyResponse returns one aeSFndApi in reply. The notification members declared
    ''' here play no part in that XML exchange.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected access lets a subclass reuse this raiser for members it adds, without declaring an
    ''' event of its own.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A listener that throws prevents listeners added after it from hearing this change. Order
        ' the AddHandler calls accordingly if one listener must always run.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFndApiByKeyRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSFndApiByKey As OnlineForms.MiviRa.findAeSFndApiByKey
    
    '''<remarks/>
    Public Sub New()
        ' An instance made this way holds no payload object until findAeSFndApiByKey is assigned.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeSFndApiByKey As OnlineForms.MiviRa.findAeSFndApiByKey)
        MyBase.New
        ' Assigning through Me. targets the field, which the parameter of the same name would
        ' otherwise hide. The reply is a single aeSFndApi value.
        Me.findAeSFndApiByKey = findAeSFndApiByKey
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSFndApiByKeyResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeSFndApi As OnlineForms.MiviRa.AeSFndApiType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSOciEByDocumentRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSOciEByDocument As OnlineForms.MiviRa.findAeSOciEByDocument
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless form builds the request first so the body object can be attached
        ' later.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeSOciEByDocument As OnlineForms.MiviRa.findAeSOciEByDocument)
        MyBase.New
        ' Stores the body reference. The matching response returns a list: aeSOciEList is an array
        ' whose items are written as aeSOciE elements.
        Me.findAeSOciEByDocument = findAeSOciEByDocument
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSOciEByDocumentResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0),  _
     System.Xml.Serialization.XmlArrayItemAttribute("aeSOciE", IsNullable:=false)>  _
    Public aeSOciEList() As OnlineForms.MiviRa.AeSOciEType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSSecCByKeyRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public findAeSSecCByKey As OnlineForms.MiviRa.findAeSSecCByKey
    
    '''<remarks/>
    Public Sub New()
        ' Leaves the body field Nothing; the class has no other members to initialize.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal findAeSSecCByKey As OnlineForms.MiviRa.findAeSSecCByKey)
        MyBase.New
        ' Only this one field is sent, placed straight into the SOAP body because the contract is
        ' unwrapped. findAeSSecCByKeyResponse declares no body member.
        Me.findAeSSecCByKey = findAeSSecCByKey
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class findAeSSecCByKeyResponse
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class generatePM
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' generatePMRequest takes an instance of this class as its one body member. Handlers attached
    ''' to that instance stay attached while it sits in the request.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Because the name is free text, a variant spelling such as a lower-case first letter is
    ''' reported exactly as passed. Listeners that compare names case-sensitively will not match it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Nothing here blocks except the handlers themselves, so a slow handler delays the caller
        ' by its full running time.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class generatePMRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public generatePM As OnlineForms.MiviRa.generatePM
    
    '''<remarks/>
    Public Sub New()
        ' With this overload generatePM stays Nothing. EditorBrowsable Advanced on the class keeps
        ' the type out of default IntelliSense lists, though it remains usable.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal generatePM As OnlineForms.MiviRa.generatePM)
        MyBase.New
        ' The given generatePM instance, with any handlers attached to its PropertyChanged event,
        ' becomes the request body; the field holds that same reference, not a copy.
        Me.generatePM = generatePM
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeArtifactLink
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' insertAeArtifactLinkRequest stores the very instance it is given. Changes made to this
    ''' object after wrapping are therefore part of what that request holds.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' No lock is taken, so raising from two threads at once runs the handler list concurrently on
    ''' both threads.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Sender and args are fixed at the call: the sender is this instance, and the args hold
        ' propertyName exactly as given, including Nothing.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeArtifactLinkRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeArtifactLink As OnlineForms.MiviRa.insertAeArtifactLink
    
    '''<remarks/>
    Public Sub New()
        ' Constructs an empty request; insertAeArtifactLink has to be assigned before the request
        ' carries a body object.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeArtifactLink As OnlineForms.MiviRa.insertAeArtifactLink)
        MyBase.New
        ' Unlike the payload class it carries, this request type neither implements change
        ' notification nor is marked Serializable; its only role is to shape the SOAP body.
        Me.insertAeArtifactLink = insertAeArtifactLink
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeIPoeE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' insertAeIPoeERequest carries an instance of this class. insertAeIPoeENotesRequest, despite
    ''' its similar name, declares its body with a separate type.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The method returns nothing and reports no failure, so a caller cannot tell whether any
    ''' listener was attached or reacted.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handler exceptions are not swallowed. One thrown here surfaces in the calling code after
        ' the handlers earlier in the list have already run.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeIPoeENotesRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeIPoeENotes As OnlineForms.MiviRa.insertAeIPoeENotes
    
    '''<remarks/>
    Public Sub New()
        ' Builds a request whose insertAeIPoeENotes field is Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeIPoeENotes As OnlineForms.MiviRa.insertAeIPoeENotes)
        MyBase.New
        ' The field and the parameter share a name, so the Me. qualifier is what makes this line
        ' store the argument.
        Me.insertAeIPoeENotes = insertAeIPoeENotes
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeIPoeERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeIPoeE As OnlineForms.MiviRa.insertAeIPoeE
    
    '''<remarks/>
    Public Sub New()
        ' Parameterless form: insertAeIPoeE stays Nothing until set.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeIPoeE As OnlineForms.MiviRa.insertAeIPoeE)
        MyBase.New
        ' Stores the given insertAeIPoeE instance by reference, so later edits to it, and the
        ' PropertyChanged notifications they raise, apply to the object this request holds.
        Me.insertAeIPoeE = insertAeIPoeE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeSCtrE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Apart from its XML type mapping, this class carries only the change-notification contract.
    ''' Any binding code written against INotifyPropertyChanged can subscribe to it the same way as
    ''' to any other source.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Listeners, not this method, decide what a given name means; the method only forwards it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A handler may remove itself while running. The raise in progress still uses the handler
        ' list as it was when RaiseEvent read it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class insertAeSUsrD
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' insertAeSUsrDRequest sends an instance of this class as its single unwrapped body element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Only names are reported, and the type offers no way to suspend notifications during a bulk
    ''' update. Each call made during such an update reaches listeners immediately.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' When called from inside a handler of this same event, the nested notification completes
        ' before control returns to the outer handler.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class insertAeSUsrDRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public insertAeSUsrD As OnlineForms.MiviRa.insertAeSUsrD
    
    '''<remarks/>
    Public Sub New()
        ' Leaves insertAeSUsrD as Nothing for later assignment.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal insertAeSUsrD As OnlineForms.MiviRa.insertAeSUsrD)
        MyBase.New
        ' The argument is kept without a Nothing check, so a request built with Nothing has no
        ' body object to serialize.
        Me.insertAeSUsrD = insertAeSUsrD
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class msProjectExport
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' msProjectExportRequest carries an instance of this class. msProjectExportResponse declares
    ''' no members, so nothing from the reply body is mapped back into an object field.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Subclasses have to pass the exact property name for bound controls to match it, because this
    ''' method derives no names itself.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' PropertyChangedEventArgs exposes its name read-only, so the args created on this line
        ' cannot be altered by any handler.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class msProjectExportRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public msProjectExport As OnlineForms.MiviRa.msProjectExport
    
    '''<remarks/>
    Public Sub New()
        ' Builds an empty request; msProjectExport can be set afterwards through the public field.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal msProjectExport As OnlineForms.MiviRa.msProjectExport)
        MyBase.New
        ' Stores the payload reference. The reply type msProjectExportResponse has no members, so
        ' no reply data is mapped into an object field.
        Me.msProjectExport = msProjectExport
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class msProjectExportResponse
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class MsProjectTaskType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' MsProjectTaskType is mapped as a named XML type, like the other non-anonymous types here.
    ''' Types named this way can be referenced by type name from other element declarations.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Callers choose when to notify, and nothing ties the call to a property write. A notification
    ''' can therefore also be issued for a value computed from other fields.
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
Public Class saveReverse
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' saveReverseRequest wraps this class as its only body member.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The name argument is not trimmed or normalized, so a trailing space is reported as part of
    ''' the name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A handler that raises PropertyChanged again for the same name, with no stopping
        ' condition, recurses until the call stack overflows.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class saveReverseRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public saveReverse As OnlineForms.MiviRa.saveReverse
    
    '''<remarks/>
    Public Sub New()
        ' Builds a request without a payload; saveReverse defaults to Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal saveReverse As OnlineForms.MiviRa.saveReverse)
        MyBase.New
        ' Assigns the passed saveReverse instance as the only body part, so the request and the
        ' caller refer to one object.
        Me.saveReverse = saveReverse
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeAstLeaseInv
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' templateAeAstLeaseInvRequest stores the reference it is given, so the request and the
    ''' caller's variable share this one object and its single list of handlers.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Because raising is Protected, outside code that changes this object produces no notification
    ''' unless it goes through a member that calls this method.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Listeners learn of a change only after it has happened; the event offers no way to
        ' cancel or veto it.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeAstLeaseInvRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeAstLeaseInv As OnlineForms.MiviRa.templateAeAstLeaseInv
    
    '''<remarks/>
    Public Sub New()
        ' The parameterless form is for when the body object is supplied later.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal templateAeAstLeaseInv As OnlineForms.MiviRa.templateAeAstLeaseInv)
        MyBase.New
        ' Keeps the reference as passed, so the templateAeAstLeaseInv object and this request
        ' share state from here on.
        Me.templateAeAstLeaseInv = templateAeAstLeaseInv
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class templateAeCApiPrjE
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' templateAeCApiPrjERequest sends this object, and templateAeCApiPrjEResponse maps the reply
    ''' into one aeCApiPrjE value.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Subscribers do not get the new value in the args; they have to read it from the sender,
    ''' which is always this instance.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Exceptions from handlers propagate through here, so a failing listener can abort the
        ' calling code's own sequence at this point.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCApiPrjERequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public templateAeCApiPrjE As OnlineForms.MiviRa.templateAeCApiPrjE
    
    '''<remarks/>
    Public Sub New()
        ' Creates the request with templateAeCApiPrjE set to Nothing.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal templateAeCApiPrjE As OnlineForms.MiviRa.templateAeCApiPrjE)
        MyBase.New
        ' Stores the body object. The response for this call carries one aeCApiPrjE value in its
        ' single body member.
        Me.templateAeCApiPrjE = templateAeCApiPrjE
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class templateAeCApiPrjEResponse
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public aeCApiPrjE As OnlineForms.MiviRa.AeCApiPrjEType
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeCpPrjActivity
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' updateAeCpPrjActivityRequest carries an instance of this class as its unwrapped body
    ''' element.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Reporting the same name several times in quick succession sends each report separately,
    ''' because the method keeps no record of earlier calls.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is Me and the args carry only the given name. The handlers run here before
        ' the caller's next statement.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeCpPrjActivityRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeCpPrjActivity As OnlineForms.MiviRa.updateAeCpPrjActivity
    
    '''<remarks/>
    Public Sub New()
        ' Builds an empty request; updateAeCpPrjActivity remains Nothing until assigned.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal updateAeCpPrjActivity As OnlineForms.MiviRa.updateAeCpPrjActivity)
        MyBase.New
        ' The request does nothing beyond holding this reference, so all payload data lives on the
        ' updateAeCpPrjActivity object itself.
        Me.updateAeCpPrjActivity = updateAeCpPrjActivity
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://maximus.com/assetworks/fmax-web-services")>  _
Public Class updateAeIUomD
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' updateAeIUomDRequest carries an instance of this class as its body, and any handler attached
    ''' to the instance stays attached while the request holds it.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Every notification from this class passes through this method, since the event can only be
    ''' raised inside the declaring class.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Handlers added during this call are not invoked until the next notification, because the
        ' list was read when RaiseEvent began.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced),  _
 System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
Public Class updateAeIUomDRequest
    
    '''<remarks/>
    <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://maximus.com/assetworks/fmax-web-services", Order:=0)>  _
    Public updateAeIUomD As OnlineForms.MiviRa.updateAeIUomD
    
    '''<remarks/>
    Public Sub New()
        ' Leaves the single body member unset so it can be filled in after construction.
        MyBase.New
    End Sub
    
    '''<remarks/>
    Public Sub New(ByVal updateAeIUomD As OnlineForms.MiviRa.updateAeIUomD)
        ' Object's constructor is the only base work done before the field is stored.
        MyBase.New
        ' Stores the argument by reference with no validation. Any property-change notifications
        ' come from the payload object, not from this wrapper.
        Me.updateAeIUomD = updateAeIUomD
    End Sub
End Class
