''' <summary>
''' The T2 job: T2_Flex_VehiclesSoapClient, made with a binding and an address, against T2FlexStandIn.
''' </summary>
Public Class T2FlexVehiclesTests

    ''' <summary>
    ''' Two vehicle elements under one root, so the InsertUpdateVehicle reply is expected to report
    ''' 2 records.
    ''' </summary>
    Private Const TwoVehicles As String = "<vehicles><vehicle plate=""ABC123"" /><vehicle plate=""XYZ789"" /></vehicles>"

    <Fact>
    Public Async Function EachOperationAnswersWhatWasSent() As Task
        Dim address As String = FmaxCalls.FreeAddress()
        Using service As New T2FlexStandIn(address)
            service.Start()
            Dim client As New T2_Flex_VehiclesSoapClient(New BasicHttpBinding(), New EndpointAddress(address))

            ' Each expected reply echoes the operation name and the version string, then counts
            ' the child elements of the xmldata root; the same credentials go with every call.
            Assert.Equal("InsertUpdateVehicle version 1.0: 2 records", client.InsertUpdateVehicle(TwoVehicles, "1.0", "clerk", "secret"))
            Assert.Equal("InsertUpdateCustomFlds version 2.1: 1 records", client.InsertUpdateCustomFlds("<fields><field name=""colour"">red</field></fields>", "2.1", "clerk", "secret"))
            Assert.Equal("InsertUpdateVehicleAssociation version 1.0: 3 records", Await client.InsertUpdateVehicleAssociationAsync("<associations><a /><a /><a /></associations>", "1.0", "clerk", "secret"))
            client.Close()
        End Using
    End Function

    <Fact>
    Public Sub XmldataThatIsNotXmlReachesTheCallerAsFault()
        Dim address As String = FmaxCalls.FreeAddress()
        Using service As New T2FlexStandIn(address)
            service.Start()
            Dim client As New T2_Flex_VehiclesSoapClient(New BasicHttpBinding(), New EndpointAddress(address))

            ' Text that is not XML must come back as an untyped FaultException.
            Assert.Throws(Of FaultException)(Function() client.InsertUpdateVehicle("plate=ABC123", "1.0", "clerk", "secret"))
            client.Abort()
        End Using
    End Sub
End Class
