''' <summary>
''' The README's example: starts the stand-ins at the addresses in App.config and calls them
''' through the project's own clients.
''' </summary>
Module Program

    Sub Main()
        Dim t2Address As String = ConfigurationManager.AppSettings("T2FlexAddress")
        Using standIn As New T2FlexStandIn(t2Address)
            standIn.Start()
            Dim client As New T2_Flex_VehiclesSoapClient(New BasicHttpBinding(), New EndpointAddress(t2Address))
            Dim xmldata As String = "<vehicles><vehicle plate=""AB-123"" /><vehicle plate=""CD-456"" /></vehicles>"
            Console.WriteLine("T2 InsertUpdateVehicle: " & client.InsertUpdateVehicle(xmldata, "1.0", "example", "example"))
            client.Close()
        End Using
    End Sub
End Module
