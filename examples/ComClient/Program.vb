' Plays the part of a VB6-era COM client: creates the two library classes by name, as
' CreateObject does through COM, and makes a few calls against the test server.
' Usage: mono ComClient.exe customerCode password office invoiceFile [transmitterCode]
Module Program

    Sub Main(args As String())
        If args.Length < 4 Then
            Console.WriteLine("Usage: ComClient.exe customerCode password office invoiceFile [transmitterCode]")
            Return
        End If

        Dim fpa As Object = CreateObject("FatturaPaDtoNetCOM.DorvoRoFpa")
        fpa.UsaServerDiTest = True
        fpa.CodiceCliente = args(0)
        fpa.PasswordServizi = args(1)
        Console.WriteLine("DorvoRoFpa.Contatto: " & fpa.Contatto())
        For Each f As Object In fpa.GetFatture(args(2))
            Console.WriteLine("  IdSdi " & f.IdSdi & "  " & f.NomeFile & "  " & f.MittenteFattura & "  ricevuta " & f.DataSdi)
            For Each c As Object In f.ListaCorpiFattura
                Console.WriteLine("    fattura " & c.NumeroFattura & " del " & c.DataFattura.ToShortDateString() & "  importo " & c.ImportoPagamento)
            Next
        Next

        Dim hub As Object = CreateObject("FatturaPaDtoNetCOM.DorvoRoDocHubFpa")
        hub.UsaServerDiTest = True
        hub.CodiceCliente = args(0)
        hub.PasswordServizi = args(1)
        Console.WriteLine("DorvoRoDocHubFpa.Contatto: " & hub.Contatto())
        Dim name As String = IO.Path.GetFileName(args(3))
        Console.WriteLine("Upload: " & hub.UploadFileFatturaPA(name, args(3)))
        For Each sent As String In hub.InvioSdiFatturaPA(name, "IT", If(args.Length > 4, args(4), ""), False)
            Console.WriteLine("Inviata: " & sent)
            For Each outcome As String In hub.EsitoInvioSdiFatturaPA(sent.Split(";"c)(0), "")
                Console.WriteLine("  Esito: " & outcome)
            Next
        Next
    End Sub
End Module
