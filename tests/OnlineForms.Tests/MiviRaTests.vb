''' <summary>
''' The jobs of part 002 (OnlineForms.MiviRa) through its clients, against FmaxStandIn.
''' </summary>
Public Class MiviRaTests

    <Fact>
    Public Sub EveryOperationAnswersWithItsResponse()
        Dim failures As New List(Of String)()
        ' CallEveryOperation, without contracts, calls each synchronous method of each
        ' PortTypeClient type in the part; requiring more than zero calls keeps an empty failure
        ' list from passing when no client was found.
        Assert.True(FmaxCalls.CallEveryOperation(GetType(MiviRa.success).Assembly, failures) > 0)
        Assert.True(failures.Count = 0, String.Join(vbLf, failures))
    End Sub

    <Fact>
    Public Sub InsertedRecordIsFoundByKey()
        Dim address As String = FmaxCalls.FreeAddress()
        Using service As New FmaxStandIn(address, GetType(MiviRa.success).Assembly)
            service.Start()
            Dim record As New MiviRa.AeCApiPrjEType() With {.attributes = New MiviRa.AeCApiPrjETypeAttributes() With {.invoiceNo = New MiviRa.AttributeType() With {.value = "INV-7"}}}
            Dim insert As New MiviRa.insertAeCApiPrjEPortTypeClient(New BasicHttpBinding(), New EndpointAddress(address))
            Assert.NotNull(insert.insertAeCApiPrjE(New MiviRa.insertAeCApiPrjE() With {.aeCApiPrjE = record}))
            Dim find As New MiviRa.findAeCApiPrjEByKeyPortTypeClient(New BasicHttpBinding(), New EndpointAddress(address))
            Dim found As MiviRa.AeCApiPrjEType = find.findAeCApiPrjEByKey(New MiviRa.findAeCApiPrjEByKey() With {.aeCApiPrjEKey = New MiviRa.AeCApiPrjEKeyType() With {.tranxNo = "T-1"}})
            Assert.Equal("INV-7", found.attributes.invoiceNo.value)
        End Using
    End Sub

    <Fact>
    Public Sub MissingBodyReachesTheCallerAsFault()
        Dim address As String = FmaxCalls.FreeAddress()
        Using service As New FmaxStandIn(address, GetType(MiviRa.success).Assembly)
            service.Start()
            Dim client As New MiviRa.insertAeCApiPrjEPortTypeClient(New BasicHttpBinding(), New EndpointAddress(address))
            Dim fault = Assert.Throws(Of FaultException(Of MiviRa.exception))(Function() client.insertAeCApiPrjE(Nothing))
            Assert.Equal(FmaxStandIn.FaultCode, fault.Detail.code)
            client.Abort()
        End Using
    End Sub
End Class
