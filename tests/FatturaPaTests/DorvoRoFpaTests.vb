''' <summary>
''' Drives the received-invoice client through late-bound calls against the local service loaded
''' from the data folder, checking login, office authorisation, listing and filters, file download
''' with and without the signed envelope, buyer outcomes, protocol and registration data, and reset.
''' Invoices 4101 to 4103 belong to office UFFA01 and 4104 to UFFB02, which the account may read but
''' not write. Tests that rely on invoice state call ResetData first, because the server keeps
''' changes in memory and is shared with the other class in the same collection.
''' </summary>
<Collection("server")>
Public Class DorvoRoFpaTests
    Private ReadOnly mServer As ServerFixture
    Private ReadOnly mFpa As Object

    Public Sub New(server As ServerFixture)
        mServer = server
        mFpa = ServerFixture.Client("FatturaPaDtoNetCOM.DorvoRoFpa")
    End Sub

    Private Shared Function Ids(fatture As Object()) As Long()
        ' Sorted so comparisons do not depend on the order the service returns invoices in.
        Return fatture.Select(Function(f) CLng(f.IdSdi)).OrderBy(Function(i) i).ToArray()
    End Function

    <Fact>
    Public Sub Contatto_TrueForTheAccountFalseForAWrongPassword()
        Assert.True(mFpa.Contatto())
        ' A wrong password makes Contatto give False, while the calls in the next test fault.
        Assert.False(ServerFixture.Client("FatturaPaDtoNetCOM.DorvoRoFpa", "CLI001", "Sbagliata").Contatto())
    End Sub

    <Fact>
    Public Sub WrongPassword_OtherCallsFault()
        Dim fpa As Object = ServerFixture.Client("FatturaPaDtoNetCOM.DorvoRoFpa", "CLI001", "Sbagliata")
        ServerFixture.Faults("password servizi non validi", Sub() fpa.GetAutorizzazioni())
        ServerFixture.Faults("password servizi non validi", Sub() fpa.GetFatture("UFFA01"))
    End Sub

    <Fact>
    Public Sub GetAutorizzazioni_GivesReadAndWriteOffices()
        Dim a As Object = mFpa.GetAutorizzazioni()
        ' The lists come from the read and write fields of the account line in the data file.
        Assert.Equal({"UFFA01", "UFFB02"}, a.CodiciIpaAutorizzatiLettura)
        Assert.Equal({"UFFA01"}, a.CodiciIpaAutorizzatiScrittura)
    End Sub

    <Fact>
    Public Sub GetFatture_ListsTheOfficeInvoicesWithDataReadFromTheirFiles()
        Dim fatture As Object() = mFpa.GetFatture("UFFA01")
        Assert.Equal({4101L, 4102L, 4103L}, Ids(fatture))
        ' 4102 is the signed .p7m file, so its seller data can only come from the XML inside the
        ' envelope.
        Dim signed As Object = fatture.Single(Function(f) f.IdSdi = 4102)
        Assert.Equal("Beta Servizi Spa", signed.MittenteFattura)
        Assert.Equal("09876543210", signed.PartitaIvaMittente)
        Assert.Equal("RSSMRA70A01H501S", signed.CodiceFiscaleMittente)
        Dim lotto As Object = fatture.Single(Function(f) f.IdSdi = 4103)
        Assert.Equal({"A-21", "A-22"}, CType(lotto.ListaCorpiFattura, Object()).Select(Function(c) CStr(c.NumeroFattura)))
        ' ImportoPagamento is the sum of the DettaglioPagamento amounts in the second body.
        Assert.Equal(244.5D, CDec(lotto.ListaCorpiFattura(1).ImportoPagamento))
        Assert.Equal(#3/29/2024#, lotto.ListaCorpiFattura(1).DataFattura)
        Assert.Equal({4104L}, Ids(mFpa.GetFatture("UFFB02")))
    End Sub

    <Fact>
    Public Sub OfficeNotAuthorised_Faults()
        ServerFixture.Faults("Ufficio UFFC03 non autorizzato in lettura", Sub() mFpa.GetFatture("UFFC03"))
        ' UFFB02 may be read but not written.
        ServerFixture.Faults("Ufficio UFFB02 non autorizzato in scrittura", Sub() mFpa.SetDatiProtocollo("UFFB02", 4104, "G-3", "P1", #4/7/2024#))
    End Sub

    <Fact>
    Public Sub GetFattureParam_FiltersByDatesOutcomeProtocolAndRegistration()
        ' Starts from the loaded state because other tests add protocol data and outcomes.
        mFpa.ResetData()
        Assert.Equal({4102L, 4103L}, Ids(mFpa.GetFattureParam("UFFA01", #3/1/2024#, #3/31/2024#, DBNull.Value, 0)))
        ' An empty string as the start leaves the range open at the bottom.
        Assert.Equal({4101L, 4102L}, Ids(mFpa.GetFattureParam("UFFA01", "", #3/12/2024#, "", 0)))
        mFpa.SetDatiProtocolloLottoIntero("UFFA01", 4103, "P-9", #4/1/2024#)
        ' Once 4103 is protocolled, 1 as the last argument selects protocolled invoices and 2 the
        ' others.
        Assert.Equal({4103L}, Ids(mFpa.GetFattureParam("UFFA01", Nothing, Nothing, Nothing, 1)))
        Assert.Equal({4101L, 4102L}, Ids(mFpa.GetFattureParam("UFFA01", Nothing, Nothing, Nothing, 2)))
        mFpa.SetDatiRegistrazione("UFFA01", 4101, "A-15", "R-1", #3/2/2024#, "S1")
        Assert.Equal({4101L}, Ids(mFpa.GetFattureParamStatoReg("UFFA01", Nothing, Nothing, Nothing, 0, 1)))
        ' The sixth argument does the same for registration; with 2 and 2 only 4102 remains, being
        ' neither protocolled nor registered.
        Assert.Equal({4102L}, Ids(mFpa.GetFattureParamStatoReg("UFFA01", Nothing, Nothing, Nothing, 2, 2)))
        mFpa.CreaEsitoCommittente("UFFA01", 4102, 2, "Importo errato")
        ' After a type 2 buyer outcome on 4102, the fourth argument of GetFattureParamBis filters
        ' by outcome type.
        Assert.Equal({4102L}, Ids(mFpa.GetFattureParamBis("UFFA01", Nothing, Nothing, 2, 0, 0)))
        Assert.Empty(mFpa.GetFattureParamBis("UFFA01", Nothing, Nothing, 1, 0, 0))
    End Sub

    <Fact>
    Public Sub GetFattura_GivesTheStoredFileAndItsData()
        Dim stored As Byte() = File.ReadAllBytes(Path.Combine(mServer.DataFolder, "IT09876543210_0000B.xml.p7m"))
        Dim f As Object = mFpa.GetFattura("UFFA01", 4102)
        ' FileFattura is the stored bytes unchanged, envelope included.
        Assert.Equal(stored, f.FileFattura)
        Assert.Equal("IT09876543210_0000B.xml.p7m", f.DatiFattura.NomeFile)
        Dim f2 As Object = mFpa.GetFattura2("UFFA01", 4103)
        Assert.Equal(File.ReadAllBytes(Path.Combine(mServer.DataFolder, "IT01234567890_00002.xml")), f2.FileFattura)
        Assert.Equal(2, f2.DatiFattura.ListaCorpiFattura.Length)
        ' An invoice of another office is not found.
        ServerFixture.Faults("Fattura 4104 non trovata nell'ufficio UFFA01", Sub() mFpa.GetFattura("UFFA01", 4104))
    End Sub

    <Fact>
    Public Sub GetFatturaDisinbustata_TakesTheXmlOutOfTheSignedEnvelope()
        ' This form returns the XML taken out of the envelope.
        Dim xml As Byte() = mFpa.GetFatturaDisinbustata("UFFA01", 4102).FileFattura
        Dim doc As XDocument = XDocument.Load(New MemoryStream(xml))
        Assert.Equal("FatturaElettronica", doc.Root.Name.LocalName)
        Assert.Contains("<Numero>B/7</Numero>", System.Text.Encoding.UTF8.GetString(xml))
        Dim plain As Object = mFpa.GetFatturaDisinbustata2("UFFA01", 4101)
        ' For an unsigned invoice it returns the file bytes as stored.
        Assert.Equal(File.ReadAllBytes(Path.Combine(mServer.DataFolder, "IT01234567890_00001.xml")), plain.FileFattura)
        Assert.Equal("A-15", plain.DatiFattura.ListaCorpiFattura(0).NumeroFattura)
    End Sub

    <Fact>
    Public Sub CreaEsitoCommittente_RecordsTheOutcomeAndGetEsitoDownloadsIt()
        mFpa.ResetData()
        mFpa.CreaEsitoCommittente("UFFA01", 4101, 1, "Tutto corretto")
        Dim dati As Object = mFpa.GetFattura2("UFFA01", 4101).DatiFattura
        ' A buyer outcome on the whole invoice sets its StatoEsiti to 1.
        Assert.Equal(1, dati.StatoEsiti)
        Dim esito As Object = dati.ListaEsitiFattura(0)
        ' GetEsito returns the outcome XML as UTF-8 bytes; type 1 shows as EC01.
        Dim xml As XElement = XElement.Parse(System.Text.Encoding.UTF8.GetString(mFpa.GetEsito("UFFA01", 4101, esito.IdEsito)))
        Assert.Equal("4101", xml.Element("IdentificativoSdI").Value)
        Assert.Equal("EC01", xml.Element("Esito").Value)
        Assert.Equal("Tutto corretto", xml.Element("Descrizione").Value)

        mFpa.CreaEsitoCommittenteSingolaFattura("UFFA01", 4103, "A-22", 2, "Non dovuta")
        Dim lotto As Object = mFpa.GetFattura2("UFFA01", 4103).DatiFattura
        ' An outcome on one body changes only that body's StatoEsiti; the invoice then shows 5 and
        ' records the body number as reference.
        Assert.Equal({0, 2}, CType(lotto.ListaCorpiFattura, Object()).Select(Function(c) CInt(c.StatoEsiti)))
        Assert.Equal(5, lotto.StatoEsiti)
        Assert.Equal("A-22", lotto.ListaEsitiFattura(0).NumeroFatturaRiferimento)
        ' An outcome id is looked up within its own invoice, so asking another invoice for it
        ' faults.
        ServerFixture.Faults("Esito " & esito.IdEsito & " non trovato", Sub() mFpa.GetEsito("UFFA01", 4103, esito.IdEsito))
    End Sub

    <Fact>
    Public Sub SetFamily_StoresProtocolAndRegistrationDataWithALogEntry()
        mFpa.ResetData()
        ' Dates go in as DBNull, a Date or a string; DBNull leaves the registration date empty.
        mFpa.SetProtocollo("UFFA01", 4101, "A-15", "P-1", #3/1/2024#, "R-1", DBNull.Value)
        mFpa.SetProtocolloSezionale("UFFA01", 4103, "A-21", "P-2", "02/04/2024", "R-2", #4/3/2024#, "SEZ")
        mFpa.SetDatiProtocollo("UFFA01", 4103, "A-22", "P-3", Nothing)
        mFpa.SetDatiRegistrazione("UFFA01", 4102, "B/7", "R-3", #3/13/2024#, "V")
        Dim c As Object = mFpa.GetFattura2("UFFA01", 4101).DatiFattura.ListaCorpiFattura(0)
        Assert.Equal({"P-1", "R-1"}, {c.NumeroProtocollo, c.NumeroRegistrazione})
        Assert.Equal(#3/1/2024#, c.DataProtocollo)
        Assert.Null(c.DataRegistrazione)
        Dim lotto As Object = mFpa.GetFattura2("UFFA01", 4103).DatiFattura
        Assert.Equal("SEZ", lotto.ListaCorpiFattura(0).Sezionale)
        Assert.Equal(#4/3/2024#, lotto.ListaCorpiFattura(0).DataRegistrazione)
        Assert.Equal("P-3", lotto.ListaCorpiFattura(1).NumeroProtocollo)
        ' The receipt entry plus one per change: two changes to 4103 make three entries.
        Assert.Equal(3, lotto.ListaLogFattura.Length)
        Dim b As Object = mFpa.GetFattura2("UFFA01", 4102).DatiFattura.ListaCorpiFattura(0)
        Assert.Equal({"R-3", "V"}, {b.NumeroRegistrazione, b.Sezionale})
        mFpa.SetDatiProtocolloLottoIntero("UFFA01", 4103, "P-4", #4/5/2024#)
        ' The whole-lot form sets the protocol on every body.
        Assert.All(CType(mFpa.GetFattura2("UFFA01", 4103).DatiFattura.ListaCorpiFattura, Object()), Sub(x) Assert.Equal("P-4", x.NumeroProtocollo))
        ' A body number not in the invoice faults.
        ServerFixture.Faults("Fattura numero Z-0 non presente", Sub() mFpa.SetDatiProtocollo("UFFA01", 4101, "Z-0", "P", Nothing))
    End Sub

    <Fact>
    Public Sub ResetData_PutsTheInvoicesBackAsLoaded()
        mFpa.SetDatiProtocolloLottoIntero("UFFA01", 4103, "P-5", Nothing)
        mFpa.CreaEsitoCommittente("UFFA01", 4103, 1, "")
        ' ResetData reads the files again, dropping protocol data, outcomes and extra log entries.
        mFpa.ResetData()
        Dim d As Object = mFpa.GetFattura2("UFFA01", 4103).DatiFattura
        Assert.Equal(0, d.StatoEsiti)
        Assert.Empty(d.ListaEsitiFattura)
        Assert.Null(d.ListaCorpiFattura(0).NumeroProtocollo)
        Assert.Equal(1, d.ListaLogFattura.Length)
    End Sub

    <Fact>
    Public Sub GeneraErrore_ReachesTheCaller()
        ' Only the message of the server-side error is checked, not the exception type.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() mFpa.GeneraErrore())
        Assert.Contains("Errore di test", ex.Message)
    End Sub

    <Fact>
    Public Sub GetVersion_GivesTheLibraryVersion()
        Assert.Equal("1.0.0.5", mFpa.GetVersion())
    End Sub

    <Fact>
    Public Sub LogXML_WritesRequestAndReplyToTheLogFile()
        mFpa.LogXML = True
        Dim written As String = ServerFixture.LoggedDuring(Sub() mFpa.GetAutorizzazioni())
        Assert.Contains("Request", written)
        Assert.Contains("<GetAutorizzazioni ", written)
        Assert.Contains("<GetAutorizzazioniResponse ", written)
    End Sub

    <Fact>
    Public Sub AttivaFixReaderQuotaExtension_CallsStillWork()
        mFpa.AttivaFixReaderQuotaExtension = True
        ' With the reader quota option on, listing still returns the same three invoices.
        Assert.Equal({4101L, 4102L, 4103L}, Ids(mFpa.GetFatture("UFFA01")))
    End Sub
End Class
