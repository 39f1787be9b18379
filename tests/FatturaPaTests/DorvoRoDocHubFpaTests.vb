''' <summary>
''' Drives the hub client through late-bound calls against the local hub service and checks its
''' replies: credential faults, identifier and zip names, uploads, sending to SdI and reading back
''' outcomes, transactions, logs, invoices and consumption. Most tests first upload a file to the
''' temp folder with Upload or SendZip, then send it and query what the send produced by IdSdi or
''' file name. The class is in the "server" collection, so its tests run one after another against
''' the same server state, and each test uses its own file names so earlier sends do not change its
''' results.
''' </summary>
<Collection("server")>
Public Class DorvoRoDocHubFpaTests
    Private ReadOnly mServer As ServerFixture
    ''' <summary>
    ''' Held as Object, so every member call below is resolved at run time by name, and reply
    ''' objects and recordsets are read the same way.
    ''' </summary>
    Private ReadOnly mHub As Object

    Public Sub New(server As ServerFixture)
        mServer = server
        ' Made with no credentials given; the replies checked below show this client acting as
        ' customer CLI001.
        mHub = ServerFixture.Client("FatturaPaDtoNetCOM.DorvoRoDocHubFpa")
    End Sub

    ''' <summary>
    ''' Uploads a zip holding a FatturaPA invoice and a malformed file, and sends
    ''' it; gives the zip's name and the "IdSdi;file" string of each invoice, renamed by the
    ''' transmitter's code.
    ''' </summary>
    Private Function SendZip(ByRef zipName As String) As String()
        ' The zip is built in memory; the True argument keeps the stream open after the archive is
        ' disposed, and disposing the archive at End Using completes the zip, so zip.ToArray and
        ' zip.Length below see the finished bytes.
        Dim zip As New MemoryStream()
        Using a As New Compression.ZipArchive(zip, Compression.ZipArchiveMode.Create, True)
            Using w As Stream = a.CreateEntry("buona.xml").Open()
                Dim good As Byte() = File.ReadAllBytes(Path.Combine(mServer.DataFolder, "IT01234567890_00001.xml"))
                w.Write(good, 0, good.Length)
            End Using
            ' This entry stops after the header's opening tag, so it is not well-formed XML and is
            ' expected to come back rejected with an NS outcome.
            Using w As New StreamWriter(a.CreateEntry("rotta.xml").Open())
                w.Write("<FatturaElettronica><FatturaElettronicaHeader>")
            End Using
        End Using
        ' The hub issues the zip name; the same name is used for the temp file, the upload, the
        ' send and the later transaction and log queries.
        zipName = mHub.GetNomeFileZipFatturaPA()
        Dim temp As String = Path.Combine(Path.GetTempPath(), zipName)
        File.WriteAllBytes(temp, zip.ToArray())
        ' The upload reply must state the byte count of the in-memory zip.
        Assert.Equal("File " & zipName & " caricato, dimensione " & zip.Length & " byte", mHub.UploadFileFatturaPA(zipName, temp))
        ' The result holds one "IdSdi;file" string per entry, in entry order, which the tests
        ' index as (0) for the good invoice and (1) for the malformed one.
        Return mHub.InvioSdiFatturaPA(zipName, "IT", "01234567890", False)
    End Function

    Private Function Upload(name As String, Optional content As String = Nothing) As String
        Dim temp As String = Path.Combine(Path.GetTempPath(), name)
        ' With no content, the valid invoice from the data folder is copied under the given name,
        ' overwriting an earlier copy; otherwise the given text is written, so a test can upload a
        ' file that is not a FatturaPA.
        If content Is Nothing Then File.Copy(Path.Combine(mServer.DataFolder, "IT05555555555_00003.xml"), temp, True) Else File.WriteAllText(temp, content)
        Return mHub.UploadFileFatturaPA(name, temp)
    End Function

    ''' <summary>
    ''' Every row of a recordset as a list of field values, read by MoveNext until EOF.
    ''' </summary>
    Private Shared Function ReadRows(rs As Object, fields As Integer) As List(Of Object())
        Dim r As New List(Of Object())
        Do While Not rs.EOF
            ' Values are taken by field index, 0 to fields minus 1, from the current record.
            r.Add(Enumerable.Range(0, fields).Select(Function(i) rs.Fields(i).Value).ToArray())
            rs.MoveNext()
        Loop
        Return r
    End Function

    <Fact>
    Public Sub Contatto_SaysTheHubAnswers()
        Assert.StartsWith("Hub FatturaPA raggiungibile", mHub.Contatto())
    End Sub

    <Fact>
    Public Sub CheckClienteFatturaPA_TellsWhetherTheCustomerMaySend()
        Assert.Equal("Cliente CLI001 abilitato all'invio delle fatture PA", mHub.CheckClienteFatturaPA())
        ' A second account, CLI002, is expected to be refused for sending.
        Assert.Contains("non abilitato", ServerFixture.Client("FatturaPaDtoNetCOM.DorvoRoDocHubFpa", "CLI002", "Altra22").CheckClienteFatturaPA())
    End Sub

    <Fact>
    Public Sub WrongPassword_FaultsOrFails()
        Dim hub As Object = ServerFixture.Client("FatturaPaDtoNetCOM.DorvoRoDocHubFpa", "CLI001", "Sbagliata")
        ' The same wrong password gives a SOAP fault here, but GetElectronicInvoiceLogs answers
        ' normally with ResultOk false, the reason in ResultMessage and an empty list.
        ServerFixture.Faults("password servizi non validi", Sub() hub.CheckClienteFatturaPA())
        Dim logs As Object = hub.GetElectronicInvoiceLogs("", "", "", "", Nothing, Nothing)
        Assert.False(logs.ResultOk)
        Assert.Contains("password", logs.ResultMessage)
        Assert.Empty(logs.ElectronicInvoiceLogs)
    End Sub

    <Fact>
    Public Sub GetIdUnivocoFatturaPA_FollowsTheRuleAndIsUnique()
        Dim a As String = mHub.GetIdUnivocoFatturaPA("IT", "COMLU")
        Dim b As String = mHub.GetIdUnivocoFatturaPA("IT", "COMLU")
        ' With COMLU the longest string this pattern allows is 9 + 7 + 1 + 5 + 3 = 25 characters,
        ' within the 28 checked next.
        Assert.Matches("^IT_COMLU_[0-9]{7}_[A-Z0-9]{1,5}_IT$", a)
        Assert.True(a.Length <= 28)
        Assert.NotEqual(a, b)
        ' An eleven-character transmitter code is refused with a fault.
        ServerFixture.Faults("Identificativo trasmittente non valido: TROPPOLUNGO", Sub() mHub.GetIdUnivocoFatturaPA("IT", "TROPPOLUNGO"))
    End Sub

    <Fact>
    Public Sub GetNomeFileZipFatturaPA_GivesANewZipName()
        Dim a As String = mHub.GetNomeFileZipFatturaPA()
        ' Zip names start with the customer code, and each call gives a new one.
        Assert.Matches("^CLI001_.*\.zip$", a)
        Assert.NotEqual(a, mHub.GetNomeFileZipFatturaPA())
    End Sub

    <Fact>
    Public Sub UploadFileFatturaPA_StoresTheFile()
        Dim size As Long = New FileInfo(Path.Combine(mServer.DataFolder, "IT05555555555_00003.xml")).Length
        ' The file name is built to contain its own size, so the whole expected reply follows from
        ' the data file's length.
        Assert.Equal("File up_" & size & ".xml caricato, dimensione " & size & " byte", Upload("up_" & size & ".xml"))
    End Sub

    <Fact>
    Public Sub InvioSdiAndEsitoInvioSdi_SendEachInvoiceOfAZipAndGiveItsOutcome()
        Dim zipName As String = Nothing
        Dim sent As String() = SendZip(zipName)
        Assert.Equal(2, sent.Length)
        ' Each entry is renamed to the transmitter prefix with a five-digit counter, whatever its
        ' name inside the zip.
        Assert.All(sent, Sub(x) Assert.Matches("^[0-9]+;IT01234567890_[0-9]{5}\.xml$", x))
        Dim good As String() = sent(0).Split(";"c)
        ' Looked up by IdSdi alone; the RC outcome file is the sent name with _RC_001 before .xml.
        Dim goodOutcome As String() = mHub.EsitoInvioSdiFatturaPA(good(0), "")
        Assert.Equal({good(0), "RC", good(1).Replace(".xml", "_RC_001.xml")}, goodOutcome.Single().Split(";"c).Take(3))
        Dim bad As String() = sent(1).Split(";"c)
        ' Looked up by file name alone. CType is needed because Single is an extension method, and
        ' extension methods cannot be called on a late-bound Object.
        Dim badOutcome As String = CType(mHub.EsitoInvioSdiFatturaPA("", bad(1)), String()).Single()
        Assert.Equal({bad(0), "NS"}, badOutcome.Split(";"c).Take(2))
        Assert.Contains("File non conforme al formato XML", badOutcome)
        ' An outcome query needs at least an IdSdi or a file name, and sending a name never
        ' uploaded is a fault.
        ServerFixture.Faults("Fornire almeno un parametro di ricerca", Sub() mHub.EsitoInvioSdiFatturaPA("", ""))
        ServerFixture.Faults("File mai_caricato.xml non caricato", Sub() mHub.InvioSdiFatturaPA("mai_caricato.xml", "IT", "01234567890", False))
    End Sub

    <Fact>
    Public Sub GetTransazioniSdiFatturaPA_ListsTheSendingRowByRow()
        Dim zipName As String = Nothing
        Dim sent As String() = SendZip(zipName)
        ' The query returns an array holding one recordset; the column names are read from its
        ' first element.
        Dim rs As Object() = mHub.GetTransazioniSdiFatturaPA("", zipName, "")
        Assert.Equal({"DateLastControl", "Filename", "XMLFilename", "SdiIdNotifica"}, Enumerable.Range(0, 4).Select(Function(i) CStr(rs(0).Fields(i).Name)))
        Dim rows As List(Of Object()) = ReadRows(rs.Single(), 4)
        Assert.All(rows, Sub(r) Assert.Equal(zipName, r(1)))
        ' Joining SdiIdNotifica and XMLFilename as "IdSdi;file" must give back exactly the send
        ' results, in the same order.
        Assert.Equal(sent, rows.Select(Function(r) r(3) & ";" & r(2)))
        ' A window around today keeps both rows of the send; a window long past keeps none.
        Dim byDate As List(Of Object()) = ReadRows(mHub.GetTransazioniSdiFatturaPaFiltroDate("", zipName, "", Date.Today.AddDays(-1), Date.Today.AddDays(1))(0), 4)
        Assert.Equal(2, byDate.Count)
        Assert.Empty(ReadRows(mHub.GetTransazioniSdiFatturaPaFiltroDate("", zipName, "", #1/1/2020#, #1/2/2020#)(0), 4))
    End Sub

    <Fact>
    Public Sub QueryWithNoFilter_Faults()
        ' Each of the three queries faults when all its filters are empty.
        ServerFixture.Faults("Fornire almeno un parametro di ricerca", Sub() mHub.GetTransazioniSdiFatturaPA("", "", ""))
        ServerFixture.Faults("Fornire almeno un parametro di ricerca", Sub() mHub.GetEsitiSdiFatturaPA("", Nothing, ""))
        ServerFixture.Faults("Fornire almeno un parametro di ricerca", Sub() mHub.GetLogFatturaPA("", "", "", ""))
    End Sub

    <Fact>
    Public Sub GetEsitiSdiFatturaPA_GivesTheOutcomesAsRecordsets()
        Dim zipName As String = Nothing
        Dim sent As String() = SendZip(zipName)
        Dim bad As String() = sent(1).Split(";"c)
        Dim rs As Object = mHub.GetEsitiSdiFatturaPA("", bad(0), "")(0)
        ' Field positions are fixed: 6 is the control type and 14 the error description, and rows
        ' are read with 18 fields.
        Assert.Equal("SdiTipoControllo", rs.Fields(6).Name)
        Assert.Equal("SdiDescrizioneErrore", rs.Fields(14).Name)
        Dim row As Object() = ReadRows(rs, 18).Single()
        ' Fields 2 to 4 hold the outcome file, the sent file and the IdSdi; the outcome file adds
        ' _NS_001 to the sent name.
        Assert.Equal({bad(1).Replace(".xml", "_NS_001.xml"), bad(1), bad(0)}, {row(2), row(3), row(4)})
        Assert.Equal("NS", row(6))
        Assert.StartsWith("00200 File non conforme", CStr(row(14)))
        ' The filters go in AND: the rejected invoice is not buona.xml.
        Assert.Empty(ReadRows(mHub.GetEsitiSdiFatturaPA("", bad(0), sent(0).Split(";"c)(1))(0), 18))
    End Sub

    <Fact>
    Public Sub GetLogFatturaPA_GivesTheHubLogAsRecordsets()
        Dim zipName As String = Nothing
        Dim good As String() = SendZip(zipName)(0).Split(";"c)
        ' By IdSdi the log holds the send entry and the outcome entry for the good invoice, both
        ' under service InvioSdiFatturaPA with its renamed file.
        Dim rs As Object = mHub.GetLogFatturaPA(good(0), "", "", "")(0)
        Assert.Equal({"Message", "DateLog", "Service", "Filename"}, Enumerable.Range(0, 4).Select(Function(i) CStr(rs.Fields(i).Name)))
        Dim rows As List(Of Object()) = ReadRows(rs, 4)
        Assert.Equal({"Fattura inviata allo SdI, IdSdi " & good(0), "Esito RC: Fattura consegnata al destinatario UFFA01"}, rows.Select(Function(r) CStr(r(0))))
        Assert.All(rows, Sub(r) Assert.Equal({"InvioSdiFatturaPA", good(1)}, {r(2), r(3)}))
        ' Filtering by zip name, service UploadFileFatturaPA, the text "caricati" and a window
        ' around today finds exactly the one upload entry.
        Dim uploads As List(Of Object()) = ReadRows(mHub.GetLogFatturaPaDate("", zipName, "UploadFileFatturaPA", "caricati", Date.Today.AddDays(-1), Date.Today.AddDays(1))(0), 4)
        Assert.Single(uploads)
        ' The same IdSdi under another service name gives no rows, so the filters narrow each
        ' other.
        Assert.Empty(ReadRows(mHub.GetLogFatturaPA(good(0), "", "SendElectronicInvoice", "")(0), 4))
    End Sub

    <Fact>
    Public Sub SendElectronicInvoice_SendsAndRecordsTheEmail()
        Upload("send_mail.xml")
        ' With the email option on and two recipients StatusEmail is 2; the plain send below gives
        ' 1.
        Dim r As Object = mHub.SendElectronicInvoice("send_mail.xml", False, True, {"a@esempio.it", "b@esempio.it"})
        Assert.True(r.ResultOk)
        Assert.Equal(2, r.StatusEmail)
        Assert.Contains("esito RC", r.ResultMessage(0))
        Upload("send_plain.xml")
        Dim plain As Object = mHub.SendElectronicInvoice("send_plain.xml", False, False, Nothing)
        Assert.Equal(1, plain.StatusEmail)
        ' A later send gets a larger IdSdi.
        Assert.True(CLng(plain.IdSdi) > CLng(r.IdSdi))
        ' Unlike InvioSdiFatturaPA, a file never uploaded gives ResultOk false with the reason in
        ' ResultMessage instead of a fault.
        Dim missing As Object = mHub.SendElectronicInvoice("mai_caricato.xml", False, False, Nothing)
        Assert.False(missing.ResultOk)
        Assert.Contains("non caricato", missing.ResultMessage(0))
    End Sub

    <Fact>
    Public Sub GetElectronicInvoiceOutcomes_ListsTheOutcomesOfAnInvoice()
        ' The root is not FatturaElettronica, so the send yields an NS outcome instead of RC.
        Upload("esiti.xml", "<Altro/>")
        Dim idSdi As String = mHub.SendElectronicInvoice("esiti.xml", False, False, Nothing).IdSdi
        Dim r As Object = mHub.GetElectronicInvoiceOutcomes("", "", idSdi, Nothing, True)
        Assert.True(r.ResultOk)
        Dim o As Object = CType(r.ElectronicInvoiceOutcomes, Object()).Single()
        Assert.Equal({idSdi, "NS", "esiti_NS_001.xml"}, {o.IdSdi, o.TipoMessaggio_Desc, o.NomeFile})
        Assert.Contains("non è una FatturaPA", o.Descrizione)
        ' With 1 as the fourth argument the NS outcome is filtered out, while 0 keeps it.
        Assert.Empty(mHub.GetElectronicInvoiceOutcomes("esiti.xml", "", idSdi, 1, True).ElectronicInvoiceOutcomes)
        Assert.Single(mHub.GetElectronicInvoiceOutcomes("esiti.xml", "", idSdi, 0, True).ElectronicInvoiceOutcomes)
    End Sub

    <Fact>
    Public Sub GetElectronicInvoices_ListsSentInvoicesWithTheConsumption()
        ' Consumption is read before the send so the increase can be measured.
        Dim before As Object = mHub.GetElectronicInvoices(True, True, "", "", "", Nothing, Nothing, Nothing).CustomerDataConsumption.CustomerServicesConsumptions(0)
        Upload("fatture.xml")
        Dim idSdi As String = mHub.SendElectronicInvoice("fatture.xml", False, False, Nothing).IdSdi
        Dim r As Object = mHub.GetElectronicInvoices(True, True, idSdi, "", "", 1, Date.Today.AddDays(-1), Nothing)
        Dim i As Object = CType(r.ElectronicInvoices, Object()).Single()
        Assert.Equal({"fatture.xml", "G-3", "2024-04-05", "Gamma Edilizia Srl", "05555555555", "UFFB02", "Comune di Esempio"},
                     {i.NomeFileOriginaleFatturaPA, i.NumeroFattura, i.DataFattura, i.DenominazionePrestatore, i.PartitaIvaPrestatore, i.CodiceDestinatario, i.AnagraficaDestinatario})
        Assert.Equal({1, 10}, {CInt(i.StatoConservazione), CInt(i.TipoMessaggioEsito)})
        Dim c As Object = r.CustomerDataConsumption
        Assert.Equal("Consumption", c.Service.Mode_Desc)
        Dim after As Object = c.CustomerServicesConsumptions(0)
        ' One send raises CreditoUsato by 0.25, and CreditoResiduo stays Credito minus
        ' CreditoUsato: credit 10 with 1.25 used leaves 8.75.
        Assert.Equal(CDec(before.CreditoUsato) + 0.25D, CDec(after.CreditoUsato))
        Assert.Equal(CDec(after.Credito) - CDec(after.CreditoUsato), CDec(after.CreditoResiduo))
        ' A date window long past gives no invoices even with the IdSdi given.
        Assert.Empty(mHub.GetElectronicInvoices(False, False, idSdi, "", "", Nothing, #1/1/2020#, #1/2/2020#).ElectronicInvoices)
    End Sub

    <Fact>
    Public Sub GetElectronicInvoiceLogs_FiltersTheLog()
        Upload("log.xml")
        Dim idSdi As String = mHub.SendElectronicInvoice("log.xml", False, False, Nothing).IdSdi
        Dim logs As Object() = mHub.GetElectronicInvoiceLogs(idSdi, "", "SendElectronicInvoice", "", Nothing, Nothing).ElectronicInvoiceLogs
        ' The send writes two log entries under service SendElectronicInvoice, each tagged with
        ' this IdSdi, the file name and customer CLI001.
        Assert.Equal(2, logs.Length)
        Assert.All(logs, Sub(l) Assert.Equal({idSdi, "log.xml", "CLI001"}, {l.IdSdi, l.UniqueFileName, l.CustomerCode}))
        ' Adding a text filter and a window around today leaves one of the two entries.
        Assert.Single(mHub.GetElectronicInvoiceLogs(idSdi, "", "", "esito rc", Date.Today.AddDays(-1), Date.Today.AddDays(1)).ElectronicInvoiceLogs)
    End Sub

    <Fact>
    Public Sub GetFileElectronicInvoiceOutcome_SavesTheOutcomeFileInTheTempFolder()
        Upload("file_esito.xml")
        Dim idSdi As String = mHub.SendElectronicInvoice("file_esito.xml", False, False, Nothing).IdSdi
        Dim outcome As Object = mHub.GetElectronicInvoiceOutcomes("", "", idSdi, Nothing, True).ElectronicInvoiceOutcomes(0)
        Dim saved As String = Nothing
        ' The file goes to the temp folder and its path comes back through the ByRef argument
        ' saved.
        Dim r As Object = mHub.GetFileElectronicInvoiceOutcome(outcome.Id, saved)
        Assert.True(r.ResultOk)
        Assert.Equal("file_esito_RC_001.xml", r.Filename)
        Dim x As XElement = XElement.Load(saved)
        ' The saved RC file is XML with root RicevutaConsegna carrying the IdSdi.
        Assert.Equal({"RicevutaConsegna", idSdi}, {x.Name.LocalName, x.Element("IdentificativoSdI").Value})
        ' An unknown outcome id surfaces as InvalidOperationException rather than a result with
        ' ResultOk false.
        Assert.Throws(Of InvalidOperationException)(Sub() mHub.GetFileElectronicInvoiceOutcome("sconosciuto", saved))
    End Sub

    <Fact>
    Public Sub LogXML_WritesRequestAndReplyToTheLogFile()
        mHub.LogXML = True
        ' With LogXML on, the text written during the call must hold both the request element and
        ' the result carrying the new zip name.
        Dim written As String = ServerFixture.LoggedDuring(Sub() mHub.GetNomeFileZipFatturaPA())
        Assert.Contains("<GetNomeFileZipFatturaPA ", written)
        Assert.Contains("<GetNomeFileZipFatturaPAResult>CLI001_", written)
    End Sub
End Class
