''' <summary>
''' The README's example: starts the stand-ins at the addresses in App.config and calls them
''' through the project's own clients.
''' </summary>
Module Program

    ''' <summary>
    ''' Main runs three sections in order, and each one opens its own listener, calls it, then
    ''' disposes it before the next section starts.
    ''' </summary>
    Sub Main()
        ' The same setting serves as the HttpListener prefix and as the client's endpoint, so it
        ' must be an http URL that both accept.
        Dim t2Address As String = ConfigurationManager.AppSettings("T2FlexAddress")
        ' End Using calls Dispose, which stops the listener and joins its worker, so the port is
        ' released before the next section.
        Using standIn As New T2FlexStandIn(t2Address)
            ' Start must come before the call, because until then nothing is listening at the
            ' address.
            standIn.Start()
            Dim client As New T2_Flex_VehiclesSoapClient(New BasicHttpBinding(), New EndpointAddress(t2Address))
            ' T2FlexStandIn counts the root's children, so for these two vehicles and version
            ' "1.0" the printed result is "InsertUpdateVehicle version 1.0: 2 records".
            Dim xmldata As String = "<vehicles><vehicle plate=""AB-123"" /><vehicle plate=""CD-456"" /></vehicles>"
            ' T2FlexStandIn reads only xmldata and version, so the last two arguments do not
            ' change the reply.
            Console.WriteLine("T2 InsertUpdateVehicle: " & client.InsertUpdateVehicle(xmldata, "1.0", "example", "example"))
            client.Close()
        End Using

        ' MiviRa: insert a phase predecessor, then find it by document (query by example).
        Dim miviRaAddress As New EndpointAddress(ConfigurationManager.AppSettings("MiviRaAddress"))
        ' FmaxStandIn serves every ServiceContract interface with an Action in this assembly, so
        ' one listener answers both the insert client and the find client.
        Using standIn As New FmaxStandIn(miviRaAddress.Uri.ToString(), GetType(MiviRa.insertAePPhsPredPortTypeClient).Assembly)
            standIn.Start()
            Dim sent As New MiviRa.AePPhsPredType With {.attributes = New MiviRa.AePPhsPredTypeAttributes With {
                .proposal = New MiviRa.AttributeType With {.value = "P-1001"}, .predProposal = New MiviRa.AttributeType With {.value = "P-1000"}}}
            Console.WriteLine("MiviRa sent: proposal P-1001, predecessor P-1000")
            Dim insert As New MiviRa.insertAePPhsPredPortTypeClient(New BasicHttpBinding(), miviRaAddress)
            ' Because the operation name starts with "insert", FmaxStandIn keeps the carried
            ' AePPhsPredType in memory under its type.
            insert.insertAePPhsPred(New MiviRa.insertAePPhsPred With {.aePPhsPred = sent})
            Dim find As New MiviRa.findAePPhsPredByDocumentPortTypeClient(New BasicHttpBinding(), miviRaAddress)
            ' FmaxStandIn does no matching: it returns every record it keeps of this type, so the
            ' record inserted above comes back with its predecessor P-1000.
            Dim example As New MiviRa.AePPhsPredType With {.attributes = New MiviRa.AePPhsPredTypeAttributes With {.proposal = New MiviRa.AttributeType With {.value = "P-1001"}}}
            For Each found As MiviRa.AePPhsPredType In find.findAePPhsPredByDocument(New MiviRa.findAePPhsPredByDocument With {.aePPhsPred = example})
                Console.WriteLine("MiviRa found: proposal " & found.attributes.proposal.value & ", predecessor " & found.attributes.predProposal.value)
            Next
        End Using

        ' QUADALIN: the same job through the other service reference.
        Dim quadalinAddress As New EndpointAddress(ConfigurationManager.AppSettings("QUADALINAddress"))
        ' This new instance starts with an empty store, so no MiviRa records appear in the
        ' QUADALIN section.
        Using standIn As New FmaxStandIn(quadalinAddress.Uri.ToString(), GetType(QUADALIN.insertAePPhsPredPortTypeClient).Assembly)
            standIn.Start()
            Dim sent As New QUADALIN.AePPhsPredType With {.attributes = New QUADALIN.AePPhsPredTypeAttributes With {
                .proposal = New QUADALIN.AttributeType With {.value = "Q-2001"}, .predProposal = New QUADALIN.AttributeType With {.value = "Q-2000"}}}
            Console.WriteLine("QUADALIN sent: proposal Q-2001, predecessor Q-2000")
            Dim insert As New QUADALIN.insertAePPhsPredPortTypeClient(New BasicHttpBinding(), quadalinAddress)
            insert.insertAePPhsPred(New QUADALIN.insertAePPhsPred With {.aePPhsPred = sent})
            Dim find As New QUADALIN.findAePPhsPredByDocumentPortTypeClient(New BasicHttpBinding(), quadalinAddress)
            Dim example As New QUADALIN.AePPhsPredType With {.attributes = New QUADALIN.AePPhsPredTypeAttributes With {.proposal = New QUADALIN.AttributeType With {.value = "Q-2001"}}}
            For Each found As QUADALIN.AePPhsPredType In find.findAePPhsPredByDocument(New QUADALIN.findAePPhsPredByDocument With {.aePPhsPred = example})
                Console.WriteLine("QUADALIN found: proposal " & found.attributes.proposal.value & ", predecessor " & found.attributes.predProposal.value)
            Next
        End Using

        ' FServicesPROD: a contract only, reached through ChannelFactory with the same binding.
        Dim prodAddress As New EndpointAddress(ConfigurationManager.AppSettings("FServicesPRODAddress"))
        Using standIn As New FmaxStandIn(prodAddress.Uri.ToString(), GetType(FServicesPROD.findAePPhsPredByDocumentPortType).Assembly)
            standIn.Start()
            ' BasicHttpBinding sends SOAP 1.1 text, which is the format FmaxStandIn's encoder
            ' reads.
            Dim factory As New ChannelFactory(Of FServicesPROD.findAePPhsPredByDocumentPortType)(New BasicHttpBinding(), prodAddress)
            Dim example As New MiviRa.AePPhsPredType With {.attributes = New MiviRa.AePPhsPredTypeAttributes With {.proposal = New MiviRa.AttributeType With {.value = "F-3001"}}}
            Console.WriteLine("FServicesPROD sent: proposal F-3001")
            ' Nothing was inserted into this instance, so FmaxStandIn echoes the carried example:
            ' the list holds one record with proposal F-3001.
            Dim reply As MiviRa.findAePPhsPredByDocumentResponse = factory.CreateChannel().findAePPhsPredByDocument(New MiviRa.findAePPhsPredByDocumentRequest(New MiviRa.findAePPhsPredByDocument With {.aePPhsPred = example}))
            For Each found As MiviRa.AePPhsPredType In reply.aePPhsPredList
                Console.WriteLine("FServicesPROD found: proposal " & found.attributes.proposal.value)
            Next
            ' The factory is closed while the listener is still running, so closing its channel
            ' does not fail against a stopped endpoint.
            factory.Close()
        End Using
    End Sub
End Module
