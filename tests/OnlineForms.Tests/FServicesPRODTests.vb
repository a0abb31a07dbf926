''' <summary>
''' The jobs of part 003 (OnlineForms.FServicesPROD): its contracts through ChannelFactory(Of T),
''' against FmaxStandIn.
''' </summary>
Public Class FServicesPRODTests

    <Fact>
    Public Sub EveryContractAnswersWithItsResponse()
        Dim failures As New List(Of String)()
        Assert.True(FmaxCalls.CallEveryOperation(GetType(FServicesPROD.findAeIAqrRByDocumentPortType).Assembly, failures, True) > 0)
        Assert.True(failures.Count = 0, String.Join(vbLf, failures))
    End Sub
End Class
