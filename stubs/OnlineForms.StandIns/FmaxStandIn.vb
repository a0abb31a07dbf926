' FmaxStandIn: a plain stand-in for the fmax web services, which can't be had here. It is not
' that service. An HttpListener on the given address serves the contracts of one part's assembly:
' it finds the operation whose OperationContract Action is the request's SOAPAction among the
' assembly's ServiceContract interfaces, and reads the request with the operation's own message
' classes (XmlSerializer, SOAP 1.1). It keeps in memory every record that insert* and update*
' requests carry, by type. Every reply is the operation's response class, each record member
' filled with the records it keeps of that type or, when it keeps none, with the record of that
' type that the request carried. A request whose body member is Nothing is answered with a SOAP
' fault whose detail is the fmax exception element, with FaultCode as its code.

''' <summary>
''' Serves the fmax operations of one assembly's contracts in the background between Start and
''' Stop.
''' </summary>
Public Class FmaxStandIn
    Implements IDisposable

    ''' <summary>
    ''' The code that the exception detail of a fault for a missing body member carries.
    ''' </summary>
    Public Const FaultCode As String = "MISSING_BODY"

    Private Const ServiceNamespace As String = "http://maximus.com/assetworks/fmax-web-services"

    Private Const SoapNamespace As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private Shared ReadOnly Encoder As System.ServiceModel.Channels.MessageEncoder = New System.ServiceModel.Channels.TextMessageEncodingBindingElement(System.ServiceModel.Channels.MessageVersion.Soap11, System.Text.Encoding.UTF8).CreateMessageEncoderFactory().Encoder

    Private ReadOnly listener As System.Net.HttpListener

    ''' <summary>
    ''' The synchronous operations of the assembly's contracts, by their Action.
    ''' </summary>
    Private ReadOnly operations As New System.Collections.Generic.Dictionary(Of String, System.Reflection.MethodInfo)()

    ''' <summary>
    ''' The request and response converters of each operation, made on its first call.
    ''' </summary>
    Private ReadOnly converters As New System.Collections.Concurrent.ConcurrentDictionary(Of System.Reflection.MethodInfo, System.ServiceModel.Description.TypedMessageConverter())()

    ''' <summary>
    ''' The records that insert and update requests carried, by their type, oldest first.
    ''' </summary>
    Private ReadOnly records As New System.Collections.Generic.Dictionary(Of System.Type, System.Collections.Generic.List(Of Object))()

    Private worker As System.Threading.Thread

    ''' <summary>
    ''' The address is an HttpListener prefix, e.g. "http://127.0.0.1:8732/miviRa/"; contracts is
    ''' the assembly whose ServiceContract interfaces are served.
    ''' </summary>
    Public Sub New(ByVal address As String, ByVal contracts As System.Reflection.Assembly)
        MyBase.New
        Me.listener = New System.Net.HttpListener()
        Me.listener.Prefixes.Add(If(address.EndsWith("/"), address, address & "/"))
        For Each contract As System.Type In contracts.GetTypes()
            If contract.IsInterface AndAlso contract.IsDefined(GetType(System.ServiceModel.ServiceContractAttribute), False) Then
                For Each operation As System.Reflection.MethodInfo In contract.GetMethods()
                    Dim contractAttribute As System.ServiceModel.OperationContractAttribute = System.Reflection.CustomAttributeExtensions.GetCustomAttribute(Of System.ServiceModel.OperationContractAttribute)(operation)
                    If contractAttribute IsNot Nothing AndAlso contractAttribute.Action IsNot Nothing _
                            AndAlso Not GetType(System.Threading.Tasks.Task).IsAssignableFrom(operation.ReturnType) _
                            AndAlso Not Me.operations.ContainsKey(contractAttribute.Action) Then
                        Me.operations.Add(contractAttribute.Action, operation)
                    End If
                Next
            End If
        Next
    End Sub

    Public Sub Start()
        Me.listener.Start()
        Me.worker = New System.Threading.Thread(AddressOf Me.Serve)
        Me.worker.IsBackground = True
        Me.worker.Start()
    End Sub

    Public Sub [Stop]()
        If Me.listener.IsListening Then
            Me.listener.Stop()
        End If
        If Me.worker IsNot Nothing Then
            Me.worker.Join()
            Me.worker = Nothing
        End If
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Me.Stop()
        Me.listener.Close()
    End Sub

    Private Sub Serve()
        Do While Me.listener.IsListening
            Dim context As System.Net.HttpListenerContext
            Try
                context = Me.listener.GetContext()
            Catch ex As System.Net.HttpListenerException
                Exit Do
            Catch ex As System.ObjectDisposedException
                Exit Do
            Catch ex As System.InvalidOperationException
                Exit Do
            End Try
            System.Threading.ThreadPool.QueueUserWorkItem(AddressOf Me.Answer, context)
        Loop
    End Sub

    Private Sub Answer(ByVal state As Object)
        Dim context As System.Net.HttpListenerContext = CType(state, System.Net.HttpListenerContext)
        Dim body As Byte()
        Dim status As Integer = 200
        Try
            Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim().Trim(""""c)
            Dim operation As System.Reflection.MethodInfo = Nothing
            If Not Me.operations.TryGetValue(action, operation) Then
                status = 500
                body = Fault("Client", "No operation has the SOAPAction '" & action & "'.", Nothing)
            Else
                body = Me.Reply(operation, action, context.Request, status)
            End If
        Catch ex As System.Exception
            status = 500
            body = Fault("Server", ex.Message, Nothing)
        End Try
        Try
            context.Response.StatusCode = status
            context.Response.ContentType = "text/xml; charset=utf-8"
            context.Response.ContentLength64 = body.Length
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Catch ex As System.Net.HttpListenerException
            ' The caller went away or the listener was stopped: nothing is left to answer.
        Catch ex As System.ObjectDisposedException
        End Try
    End Sub

    ''' <summary>
    ''' Reads the request with the operation's request class and writes its response class; a
    ''' body member that is Nothing gets the fault with the exception detail instead.
    ''' </summary>
    Private Function Reply(ByVal operation As System.Reflection.MethodInfo, ByVal action As String, ByVal httpRequest As System.Net.HttpListenerRequest, ByRef status As Integer) As Byte()
        Dim requestType As System.Type = operation.GetParameters()(0).ParameterType
        Dim pair As System.ServiceModel.Description.TypedMessageConverter() = Me.converters.GetOrAdd(operation, AddressOf CreateConverters)
        Dim request As Object = pair(0).FromMessage(Encoder.ReadMessage(httpRequest.InputStream, Integer.MaxValue, httpRequest.ContentType))

        Dim carried As New System.Collections.Generic.Dictionary(Of System.Type, System.Collections.Generic.List(Of Object))()
        For Each member As System.Reflection.FieldInfo In BodyMembers(requestType)
            Dim value As Object = member.GetValue(request)
            If value Is Nothing Then
                status = 500
                Return Fault("Client", "The request of " & operation.Name & " has no " & member.Name & " body member.", FaultCode)
            End If
            For Each [property] As System.Reflection.PropertyInfo In value.GetType().GetProperties()
                If IsRecordType([property].PropertyType) AndAlso [property].GetIndexParameters().Length = 0 Then
                    AddRecords(carried, [property].GetValue(value))
                End If
            Next
        Next

        If operation.Name.StartsWith("insert", System.StringComparison.Ordinal) OrElse operation.Name.StartsWith("update", System.StringComparison.Ordinal) Then
            SyncLock Me.records
                For Each kept As System.Collections.Generic.KeyValuePair(Of System.Type, System.Collections.Generic.List(Of Object)) In carried
                    If Not Me.records.ContainsKey(kept.Key) Then
                        Me.records.Add(kept.Key, New System.Collections.Generic.List(Of Object)())
                    End If
                    Me.records(kept.Key).AddRange(kept.Value)
                Next
            End SyncLock
        End If

        Dim response As Object = System.Activator.CreateInstance(operation.ReturnType)
        For Each member As System.Reflection.FieldInfo In BodyMembers(operation.ReturnType)
            Dim recordType As System.Type = If(member.FieldType.IsArray, member.FieldType.GetElementType(), member.FieldType)
            Dim found As Object() = Nothing
            SyncLock Me.records
                Dim kept As System.Collections.Generic.List(Of Object) = Nothing
                If Me.records.TryGetValue(recordType, kept) Then
                    found = kept.ToArray()
                End If
            End SyncLock
            If found Is Nothing AndAlso carried.ContainsKey(recordType) Then
                found = carried(recordType).ToArray()
            End If
            If member.FieldType.IsArray Then
                Dim list As System.Array = System.Array.CreateInstance(recordType, If(found Is Nothing, 0, found.Length))
                If found IsNot Nothing Then
                    System.Array.Copy(found, list, found.Length)
                End If
                member.SetValue(response, list)
            ElseIf found IsNot Nothing Then
                member.SetValue(response, found(found.Length - 1))
            ElseIf IsRecordType(member.FieldType) AndAlso member.FieldType.GetConstructor(System.Type.EmptyTypes) IsNot Nothing Then
                member.SetValue(response, System.Activator.CreateInstance(member.FieldType))
            End If
        Next

        ' Over HTTP, SOAP 1.1 carries no Action header in the envelope.
        Dim message As System.ServiceModel.Channels.Message = pair(1).ToMessage(response, Encoder.MessageVersion)
        message.Headers.Action = Nothing
        Using stream As New System.IO.MemoryStream()
            Encoder.WriteMessage(message, stream)
            Return stream.ToArray()
        End Using
    End Function

    Private Shared Function CreateConverters(ByVal operation As System.Reflection.MethodInfo) As System.ServiceModel.Description.TypedMessageConverter()
        Dim action As String = System.Reflection.CustomAttributeExtensions.GetCustomAttribute(Of System.ServiceModel.OperationContractAttribute)(operation).Action
        Dim format As System.ServiceModel.XmlSerializerFormatAttribute = If(System.Reflection.CustomAttributeExtensions.GetCustomAttribute(Of System.ServiceModel.XmlSerializerFormatAttribute)(operation), New System.ServiceModel.XmlSerializerFormatAttribute())
        Return New System.ServiceModel.Description.TypedMessageConverter() {
            System.ServiceModel.Description.TypedMessageConverter.Create(operation.GetParameters()(0).ParameterType, action, format),
            System.ServiceModel.Description.TypedMessageConverter.Create(operation.ReturnType, action & "Response", format)}
    End Function

    Private Shared Function BodyMembers(ByVal messageType As System.Type) As System.Collections.Generic.IEnumerable(Of System.Reflection.FieldInfo)
        Return System.Linq.Enumerable.Where(messageType.GetFields(), Function(field) field.IsDefined(GetType(System.ServiceModel.MessageBodyMemberAttribute), False))
    End Function

    ''' <summary>
    ''' A record is held in a class-typed property or member, or in an array of such: not a
    ''' string, an enum or another value.
    ''' </summary>
    Private Shared Function IsRecordType(ByVal type As System.Type) As Boolean
        If type.IsArray Then
            type = type.GetElementType()
        End If
        Return type.IsClass AndAlso type IsNot GetType(String)
    End Function

    Private Shared Sub AddRecords(ByVal found As System.Collections.Generic.Dictionary(Of System.Type, System.Collections.Generic.List(Of Object)), ByVal value As Object)
        If value Is Nothing Then
            Return
        End If
        Dim items As System.Collections.IEnumerable = If(TypeOf value Is System.Array, CType(value, System.Collections.IEnumerable), New Object() {value})
        For Each item As Object In items
            If item IsNot Nothing Then
                If Not found.ContainsKey(item.GetType()) Then
                    found.Add(item.GetType(), New System.Collections.Generic.List(Of Object)())
                End If
                found(item.GetType()).Add(item)
            End If
        Next
    End Sub

    ''' <summary>
    ''' A SOAP 1.1 fault envelope; with a code, its detail is the fmax exception element.
    ''' </summary>
    Private Shared Function Fault(ByVal faultCodeName As String, ByVal description As String, ByVal code As String) As Byte()
        Using stream As New System.IO.MemoryStream()
            Using writer As System.Xml.XmlWriter = System.Xml.XmlWriter.Create(stream, New System.Xml.XmlWriterSettings() With {.Encoding = New System.Text.UTF8Encoding(False)})
                writer.WriteStartElement("s", "Envelope", SoapNamespace)
                writer.WriteStartElement("s", "Body", SoapNamespace)
                writer.WriteStartElement("s", "Fault", SoapNamespace)
                writer.WriteElementString("faultcode", "s:" & faultCodeName)
                writer.WriteElementString("faultstring", description)
                If code IsNot Nothing Then
                    writer.WriteStartElement("detail")
                    writer.WriteStartElement("exception", ServiceNamespace)
                    writer.WriteElementString("code", ServiceNamespace, code)
                    writer.WriteElementString("description", ServiceNamespace, description)
                    writer.WriteEndElement()
                    writer.WriteEndElement()
                End If
                writer.WriteEndElement()
                writer.WriteEndElement()
                writer.WriteEndElement()
            End Using
            Return stream.ToArray()
        End Using
    End Function
End Class
