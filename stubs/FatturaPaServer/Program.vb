' Local replacement of the two SOAP services that FatturaPaDtoNetCOM calls (the received-invoice
' service and the invoice hub), which cannot be had here. It hosts them with WCF over https on
' localhost: https://localhost:PORT/FatturaPassivaPA.svc and https://localhost:PORT/solutiondoc_hub.asmx.
' Usage: mono FatturaPaServer.exe [port, 8443 by default] [data folder, ./data by default]
Public Module Program

    Public Sub Main(args As String())
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 8443)
        Dim folder As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data"))
        For Each h As ServiceHost In Start(port, folder)
            For Each ep In h.Description.Endpoints
                Console.WriteLine("Listening on " & ep.Address.Uri.ToString())
            Next
        Next
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>
    ''' Loads the data folder and opens one host per service on the same port.
    ''' </summary>
    Public Function Start(port As Integer, dataFolder As String) As ServiceHost()
        Dim data As New StubData(dataFolder)
        Return {Host(New FatturaPassivaPAService(data), GetType(IFatturaPassivaPA), port, "FatturaPassivaPA.svc"),
                Host(New HubService(data), GetType(ISolutionDocHub), port, "solutiondoc_hub.asmx")}
    End Function

    Private Function Host(service As Object, contract As Type, port As Integer, address As String) As ServiceHost
        Dim binding As New BasicHttpBinding(BasicHttpSecurityMode.Transport)
        binding.MaxBufferSize = 100000000
        binding.MaxReceivedMessageSize = 100000000
        binding.ReaderQuotas.MaxArrayLength = 100000000
        Dim h As New ServiceHost(service, New Uri("https://localhost:" & port & "/" & address))
        h.AddServiceEndpoint(contract, binding, "")
        h.Open()
        Return h
    End Function
End Module
