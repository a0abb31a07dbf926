''' <summary>
''' The jobs of part 004 (OnlineForms.QUADALIN) through its clients, against FmaxStandIn.
''' </summary>
Public Class QUADALINTests

    <Fact>
    Public Sub EveryOperationAnswersWithItsResponse()
        Dim failures As New List(Of String)()
        ' More than zero calls must happen, or a part whose PortTypeClient types were not found
        ' would pass with no failures.
        Assert.True(FmaxCalls.CallEveryOperation(GetType(QUADALIN.success).Assembly, failures) > 0)
        ' Each failure names the client and method, so joining them with line feeds shows every
        ' broken operation in one message.
        Assert.True(failures.Count = 0, String.Join(vbLf, failures))
    End Sub

    <Fact>
    Public Sub InsertedRecordIsFoundByKey()
        Dim address As String = FmaxCalls.FreeAddress()
        Using service As New FmaxStandIn(address, GetType(QUADALIN.success).Assembly)
            service.Start()
            ' Only invoiceNo is set, to "INV-7", nested under attributes; the key lookup below
            ' must bring this value back.
            Dim record As New QUADALIN.AeCApiPrjEType() With {.attributes = New QUADALIN.AeCApiPrjETypeAttributes() With {.invoiceNo = New QUADALIN.AttributeType() With {.value = "INV-7"}}}
            Dim insert As New QUADALIN.insertAeCApiPrjEPortTypeClient(New BasicHttpBinding(), New EndpointAddress(address))
            Assert.NotNull(insert.insertAeCApiPrjE(New QUADALIN.insertAeCApiPrjE() With {.aeCApiPrjE = record}))
            Dim find As New QUADALIN.findAeCApiPrjEByKeyPortTypeClient(New BasicHttpBinding(), New EndpointAddress(address))
            Dim found As QUADALIN.AeCApiPrjEType = find.findAeCApiPrjEByKey(New QUADALIN.findAeCApiPrjEByKey() With {.aeCApiPrjEKey = New QUADALIN.AeCApiPrjEKeyType() With {.tranxNo = "T-1"}})
            Assert.Equal("INV-7", found.attributes.invoiceNo.value)
        End Using
    End Sub

    <Fact>
    Public Sub MissingBodyReachesTheCallerAsFault()
        Dim address As String = FmaxCalls.FreeAddress()
        Using service As New FmaxStandIn(address, GetType(QUADALIN.success).Assembly)
            service.Start()
            Dim client As New QUADALIN.insertAeCApiPrjEPortTypeClient(New BasicHttpBinding(), New EndpointAddress(address))
            ' Sending Nothing leaves the request without a body, which must come back as a typed
            ' fault, not a reply.
            Dim fault = Assert.Throws(Of FaultException(Of QUADALIN.exception))(Function() client.insertAeCApiPrjE(Nothing))
            Assert.Equal(FmaxStandIn.FaultCode, fault.Detail.code)
            client.Abort()
        End Using
    End Sub
End Class
