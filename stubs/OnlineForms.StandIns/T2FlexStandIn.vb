' T2FlexStandIn: a plain stand-in for the T2_Flex_Vehicles web service, which can't be had here.
' It is not that service. An HttpListener on the given address answers the three operations of
' T2_Flex_VehiclesSoap (SOAP 1.1, namespace http://www.t2systems.com/). The result string is
' computed from the request: "<operation> version <version>: <n> records", where n is the number
' of child elements of xmldata's root element. xmldata that is not XML, or a request that is not
' one of the three operations, is answered with a SOAP fault.

''' <summary>
''' Serves T2_Flex_VehiclesSoap requests in the background between Start and Stop.
''' </summary>
Public Class T2FlexStandIn
    Implements IDisposable

    Private Const ServiceNamespace As String = "http://www.t2systems.com/"

    Private Shared ReadOnly SoapNamespace As System.Xml.Linq.XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    Private Shared ReadOnly Operations As String() = {"InsertUpdateVehicle", "InsertUpdateCustomFlds", "InsertUpdateVehicleAssociation"}

    Private ReadOnly listener As System.Net.HttpListener

    Private worker As System.Threading.Thread

    ''' <summary>
    ''' The address is an HttpListener prefix, e.g. "http://127.0.0.1:8731/t2/".
    ''' </summary>
    Public Sub New(ByVal address As String)
        MyBase.New
        Me.listener = New System.Net.HttpListener()
        Me.listener.Prefixes.Add(If(address.EndsWith("/"), address, address & "/"))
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
            Catch ex As ObjectDisposedException
                Exit Do
            Catch ex As InvalidOperationException
                Exit Do
            End Try
            Me.Answer(context)
        Loop
    End Sub

    ''' <summary>
    ''' The operation is the SOAPAction less the service namespace; the body must hold the element
    ''' of that name, whose children are xmldata, version, username and password.
    ''' </summary>
    Private Sub Answer(ByVal context As System.Net.HttpListenerContext)
        Dim reply As System.Xml.Linq.XElement
        Dim status As Integer = 200
        Try
            Dim action As String = If(context.Request.Headers("SOAPAction"), "").Trim(""""c)
            Dim operation As String = If(action.StartsWith(ServiceNamespace), action.Substring(ServiceNamespace.Length), action)
            If Array.IndexOf(Operations, operation) < 0 Then
                Throw New System.Xml.XmlException("Unknown SOAPAction '" & action & "'.")
            End If
            Dim envelope As System.Xml.Linq.XDocument = System.Xml.Linq.XDocument.Load(context.Request.InputStream)
            Dim ns As System.Xml.Linq.XNamespace = ServiceNamespace
            Dim request As System.Xml.Linq.XElement = envelope.Root.Element(SoapNamespace + "Body")?.Element(ns + operation)
            If request Is Nothing Then
                Throw New System.Xml.XmlException("The body holds no " & operation & " element.")
            End If
            Dim xmldata As System.Xml.Linq.XDocument = System.Xml.Linq.XDocument.Parse(If(CStr(request.Element(ns + "xmldata")), ""))
            Dim result As String = operation & " version " & CStr(request.Element(ns + "version")) & ": " & xmldata.Root.Elements().Count() & " records"
            reply = New System.Xml.Linq.XElement(ns + (operation & "Response"), New System.Xml.Linq.XElement(ns + (operation & "Result"), result))
        Catch ex As System.Xml.XmlException
            status = 500
            reply = New System.Xml.Linq.XElement(SoapNamespace + "Fault",
                New System.Xml.Linq.XElement("faultcode", "soap:Client"),
                New System.Xml.Linq.XElement("faultstring", ex.Message))
        End Try
        Dim response As New System.Xml.Linq.XDocument(
            New System.Xml.Linq.XElement(SoapNamespace + "Envelope",
                New System.Xml.Linq.XAttribute(System.Xml.Linq.XNamespace.Xmlns + "soap", SoapNamespace),
                New System.Xml.Linq.XElement(SoapNamespace + "Body", reply)))
        Dim bytes As Byte() = New System.Text.UTF8Encoding(False).GetBytes(response.ToString(System.Xml.Linq.SaveOptions.DisableFormatting))
        context.Response.StatusCode = status
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.ContentLength64 = bytes.Length
        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
        context.Response.Close()
    End Sub
End Class
