''' <summary>
''' Calls every public synchronous operation method of every client (or contract) of one fmax
''' part against FmaxStandIn, each with a request whose records carry Mark, and checks each reply.
''' </summary>
Friend Module FmaxCalls

    Friend Const Mark As String = "MARKED-1"

    ''' <summary>
    ''' An address on a free port of 127.0.0.1, for one stand-in.
    ''' </summary>
    Friend Function FreeAddress() As String
        Dim probe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, System.Net.IPEndPoint).Port
        probe.Stop()
        Return "http://127.0.0.1:" & port & "/fmax/"
    End Function

    ''' <summary>
    ''' Calls the operations of each *PortTypeClient, or with contracts True, of each ServiceContract
    ''' interface through a ChannelFactory(Of T). Returns the number of methods called; what went
    ''' wrong in each goes into failures.
    ''' </summary>
    Friend Function CallEveryOperation(ByVal part As Assembly, ByVal failures As List(Of String), Optional ByVal contracts As Boolean = False) As Integer
        Dim address As String = FreeAddress()
        Dim calls As Integer = 0
        Using service As New FmaxStandIn(address, part)
            service.Start()
            For Each served As Type In part.GetExportedTypes().Where(Function(t) If(contracts, t.IsInterface AndAlso t.IsDefined(GetType(ServiceContractAttribute), False), t.Name.EndsWith("PortTypeClient")))
                Dim factory As ICommunicationObject = Nothing
                If contracts Then factory = CType(Activator.CreateInstance(GetType(ChannelFactory(Of )).MakeGenericType(served), New BasicHttpBinding(), New EndpointAddress(address)), ICommunicationObject)
                For Each method As MethodInfo In served.GetMethods(BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.DeclaredOnly)
                    If GetType(Task).IsAssignableFrom(method.ReturnType) Then Continue For
                    calls += 1
                    Dim caller As ICommunicationObject = CType(If(contracts, factory.GetType().GetMethod("CreateChannel", Type.EmptyTypes).Invoke(factory, Nothing), Activator.CreateInstance(served, New BasicHttpBinding(), New EndpointAddress(address))), ICommunicationObject)
                    Dim sent As New List(Of Type)()
                    Try
                        Dim problem As String = Check(method.Invoke(caller, {Request(method.GetParameters()(0).ParameterType, sent)}), sent)
                        If problem IsNot Nothing Then failures.Add(served.Name & "." & method.Name & ": " & problem)
                        caller.Close()
                    Catch ex As TargetInvocationException
                        failures.Add(served.Name & "." & method.Name & ": " & ex.InnerException.Message)
                        caller.Abort()
                    End Try
                Next
                If factory IsNot Nothing Then factory.Close()
            Next
        End Using
        Return calls
    End Function

    Private Function BodyMember(ByVal type As Type) As FieldInfo
        Return type.GetFields().FirstOrDefault(Function(f) f.IsDefined(GetType(MessageBodyMemberAttribute), False))
    End Function

    ''' <summary>
    ''' A request message or a body, new'ed, each class-typed property of the body set to a
    ''' marked record, whose type goes into sent.
    ''' </summary>
    Private Function Request(ByVal type As Type, ByVal sent As List(Of Type)) As Object
        Dim value As Object = Activator.CreateInstance(type)
        Dim body As FieldInfo = BodyMember(type)
        If body IsNot Nothing Then
            body.SetValue(value, Request(body.FieldType, sent))
            Return value
        End If
        For Each member As PropertyInfo In type.GetProperties()
            If member.PropertyType.IsClass AndAlso Not member.PropertyType.IsArray AndAlso member.PropertyType IsNot GetType(String) Then
                member.SetValue(value, Marked(member.PropertyType))
                sent.Add(member.PropertyType)
            End If
        Next
        Return value
    End Function

    ''' <summary>
    ''' Where a record of the type carries the mark: the value of the first AttributeType of its
    ''' attributes, or its first string; Nothing where it has neither.
    ''' </summary>
    Private Function MarkPath(ByVal type As Type) As PropertyInfo()
        Dim path As New List(Of PropertyInfo)()
        Dim attributes As PropertyInfo = type.GetProperty("attributes")
        If attributes IsNot Nothing Then
            path.Add(attributes)
            type = attributes.PropertyType
        End If
        Dim member As PropertyInfo = type.GetProperties().FirstOrDefault(Function(p) p.PropertyType.Name = "AttributeType" OrElse p.PropertyType Is GetType(String))
        If member Is Nothing Then Return Nothing
        path.Add(member)
        If member.PropertyType IsNot GetType(String) Then path.Add(member.PropertyType.GetProperty("value"))
        Return path.ToArray()
    End Function

    Private Function Marked(ByVal type As Type) As Object
        Dim record As Object = Activator.CreateInstance(type)
        Dim path As PropertyInfo() = MarkPath(type)
        If path IsNot Nothing Then
            Dim holder As Object = record
            For i As Integer = 0 To path.Length - 2
                Dim inner As Object = Activator.CreateInstance(path(i).PropertyType)
                path(i).SetValue(holder, inner)
                holder = inner
            Next
            path(path.Length - 1).SetValue(holder, Mark)
        End If
        Return record
    End Function

    ''' <summary>
    ''' The mark a record carries; Mark itself for a type that has no place for one.
    ''' </summary>
    Private Function MarkOf(ByVal record As Object) As String
        Dim path As PropertyInfo() = MarkPath(record.GetType())
        If path Is Nothing Then Return Mark
        For Each member As PropertyInfo In path
            If record Is Nothing Then Return Nothing
            record = member.GetValue(record)
        Next
        Return CStr(record)
    End Function

    ''' <summary>
    ''' The reply is there (of a response message, its body member), and each record of a sent
    ''' type in it carries the mark. Returns what is wrong, or Nothing.
    ''' </summary>
    Private Function Check(ByVal reply As Object, ByVal sent As List(Of Type)) As String
        If reply Is Nothing Then Return "no reply"
        Dim body As FieldInfo = BodyMember(reply.GetType())
        Dim value As Object = If(body Is Nothing, reply, body.GetValue(reply))
        If value Is Nothing Then Return reply.GetType().Name & " has no " & body.Name
        Dim records As Object() = If(TypeOf value Is Array, CType(value, Object()), {value})
        Dim recordType As Type = If(value.GetType().IsArray, value.GetType().GetElementType(), value.GetType())
        If Not sent.Contains(recordType) Then Return Nothing
        If records.Length = 0 Then Return "no " & recordType.Name & " came back"
        If records.Any(Function(r) MarkOf(r) <> Mark) Then Return recordType.Name & " came back without the mark"
        Return Nothing
    End Function
End Module
