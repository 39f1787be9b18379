''' <summary>
''' The operations of the received-invoice service that DorvoRoFpa calls, with the namespace,
''' Action strings and parameter names of FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.
''' </summary>
<ServiceContract([Namespace]:="http://www.zalvovo.it/FatturaPassivaPA/V1.0")>
Public Interface IFatturaPassivaPA
    <OperationContract(Action:=FpaAction & "Contatto", ReplyAction:=FpaAction & "ContattoResponse")>
    Function Contatto(codiceCliente As String, passwordServizi As Byte()) As Boolean
    <OperationContract(Action:=FpaAction & "GetAutorizzazioni", ReplyAction:=FpaAction & "GetAutorizzazioniResponse")>
    Function GetAutorizzazioni(codiceCliente As String, passwordServizi As Byte()) As Autorizzazione
    <OperationContract(Action:=FpaAction & "GetFatture", ReplyAction:=FpaAction & "GetFattureResponse")>
    Function GetFatture(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String) As DatiFattura()
    <OperationContract(Action:=FpaAction & "GetFattureParam", ReplyAction:=FpaAction & "GetFattureParamResponse")>
    Function GetFattureParam(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, request As GetFattureRequest) As DatiFattura()
    <OperationContract(Action:=FpaAction & "GetFattura", ReplyAction:=FpaAction & "GetFatturaResponse")>
    Function GetFattura(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long) As Fattura
    <OperationContract(Action:=FpaAction & "GetFatturaDisinbustata", ReplyAction:=FpaAction & "GetFatturaDisinbustataResponse")>
    Function GetFatturaDisinbustata(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long) As Fattura
    <OperationContract(Action:=FpaAction & "GetEsito", ReplyAction:=FpaAction & "GetEsitoResponse")>
    Function GetEsito(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, idEsito As String) As Byte()
    <OperationContract(Action:=FpaAction & "SetProtocollo", ReplyAction:=FpaAction & "SetProtocolloResponse")>
    Sub SetProtocollo(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, numeroProtocollo As String, dataProtocollo As Date?, numeroRegistrazione As String, dataRegistrazione As Date?)
    <OperationContract(Action:=FpaAction & "SetProtocolloSezionale", ReplyAction:=FpaAction & "SetProtocolloSezionaleResponse")>
    Sub SetProtocolloSezionale(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, numeroProtocollo As String, dataProtocollo As Date?, numeroRegistrazione As String, dataRegistrazione As Date?, sezionale As String)
    <OperationContract(Action:=FpaAction & "SetDatiProtocollo", ReplyAction:=FpaAction & "SetDatiProtocolloResponse")>
    Sub SetDatiProtocollo(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, numeroProtocollo As String, dataProtocollo As Date?)
    <OperationContract(Action:=FpaAction & "SetDatiProtocolloLottoIntero", ReplyAction:=FpaAction & "SetDatiProtocolloLottoInteroResponse")>
    Sub SetDatiProtocolloLottoIntero(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroProtocollo As String, dataProtocollo As Date?)
    <OperationContract(Action:=FpaAction & "SetDatiRegistrazione", ReplyAction:=FpaAction & "SetDatiRegistrazioneResponse")>
    Sub SetDatiRegistrazione(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, numeroRegistrazione As String, dataRegistrazione As Date?, sezionale As String)
    <OperationContract(Action:=FpaAction & "CreaEsitoCommittente", ReplyAction:=FpaAction & "CreaEsitoCommittenteResponse")>
    Sub CreaEsitoCommittente(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, esitoCommittente As TipoEsitoCommittenteEnum, note As String)
    <OperationContract(Action:=FpaAction & "CreaEsitoCommittenteSingolaFattura", ReplyAction:=FpaAction & "CreaEsitoCommittenteSingolaFatturaResponse")>
    Sub CreaEsitoCommittenteSingolaFattura(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, esitoCommittente As TipoEsitoCommittenteEnum, note As String)
    <OperationContract(Action:=FpaAction & "ResetData", ReplyAction:=FpaAction & "ResetDataResponse")>
    Sub ResetData(codiceCliente As String, passwordServizi As Byte())
End Interface

<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Single, IncludeExceptionDetailInFaults:=True)>
Public Class FatturaPassivaPAService
    Inherits StubService
    Implements IFatturaPassivaPA

    Public Sub New(data As StubData)
        MyBase.New(data)
    End Sub

    ''' <summary>
    ''' The invoices of an office the account may read, or write when forWrite.
    ''' </summary>
    Private Function OfficeInvoices(code As String, password As Byte(), office As String, Optional forWrite As Boolean = False) As IEnumerable(Of ReceivedInvoice)
        Dim a As Account = Authenticate(code, password)
        If Not If(forWrite, a.Write, a.Read).Contains(office) Then
            Throw New FaultException("Ufficio " & office & " non autorizzato in " & If(forWrite, "scrittura", "lettura"))
        End If
        Return mData.Invoices.Where(Function(i) i.Office = office)
    End Function

    Private Function Invoice(code As String, password As Byte(), office As String, idSdi As Long, Optional forWrite As Boolean = False) As ReceivedInvoice
        Dim i As ReceivedInvoice = OfficeInvoices(code, password, office, forWrite).FirstOrDefault(Function(x) x.IdSdi = idSdi)
        If i Is Nothing Then Throw New FaultException("Fattura " & idSdi & " non trovata nell'ufficio " & office)
        Return i
    End Function

    Private Function Body(i As ReceivedInvoice, numeroFattura As String) As CorpoFattura
        Dim c As CorpoFattura = i.Dati.ListaCorpiFattura.FirstOrDefault(Function(x) x.NumeroFattura = numeroFattura)
        If c Is Nothing Then Throw New FaultException("Fattura numero " & numeroFattura & " non presente nel file " & i.FileName)
        Return c
    End Function

    Public Function Contatto(codiceCliente As String, passwordServizi As Byte()) As Boolean Implements IFatturaPassivaPA.Contatto
        Return mData.Login(codiceCliente, passwordServizi) IsNot Nothing
    End Function

    Public Function GetAutorizzazioni(codiceCliente As String, passwordServizi As Byte()) As Autorizzazione Implements IFatturaPassivaPA.GetAutorizzazioni
        Dim a As Account = Authenticate(codiceCliente, passwordServizi)
        Return New Autorizzazione With {.CodiciIpaAutorizzatiLettura = a.Read, .CodiciIpaAutorizzatiScrittura = a.Write}
    End Function

    Public Function GetFatture(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String) As DatiFattura() Implements IFatturaPassivaPA.GetFatture
        Return OfficeInvoices(codiceCliente, passwordServizi, codiceUfficio).Select(Function(i) i.Dati).ToArray()
    End Function

    ''' <summary>
    ''' A state filter of 0 takes all, 1 those that are protocolled (registered), 2 the others.
    ''' </summary>
    Private Shared Function Matches(filter As Integer, done As Boolean) As Boolean
        Return filter = 0 OrElse (filter = 1) = done
    End Function

    Public Function GetFattureParam(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, request As GetFattureRequest) As DatiFattura() Implements IFatturaPassivaPA.GetFattureParam
        Dim r As GetFattureRequest = If(request, New GetFattureRequest())
        Return OfficeInvoices(codiceCliente, passwordServizi, codiceUfficio).Where(Function(i) _
            (Not r.DataInizio.HasValue OrElse i.Received.Date >= r.DataInizio.Value.Date) AndAlso
            (Not r.DataFine.HasValue OrElse i.Received.Date <= r.DataFine.Value.Date) AndAlso
            (Not r.StatoEsiti.HasValue OrElse i.Dati.StatoEsiti = r.StatoEsiti.Value) AndAlso
            Matches(r.StatoProtocollo, i.Dati.ListaCorpiFattura.All(Function(c) Not String.IsNullOrEmpty(c.NumeroProtocollo))) AndAlso
            Matches(r.StatoRegistrazione, i.Dati.ListaCorpiFattura.All(Function(c) Not String.IsNullOrEmpty(c.NumeroRegistrazione)))) _
            .Select(Function(i) i.Dati).ToArray()
    End Function

    Public Function GetFattura(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long) As Fattura Implements IFatturaPassivaPA.GetFattura
        Dim i As ReceivedInvoice = Invoice(codiceCliente, passwordServizi, codiceUfficio, idSdi)
        Return New Fattura With {.DatiFattura = i.Dati, .FileFattura = i.FileBytes}
    End Function

    Public Function GetFatturaDisinbustata(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long) As Fattura Implements IFatturaPassivaPA.GetFatturaDisinbustata
        Dim i As ReceivedInvoice = Invoice(codiceCliente, passwordServizi, codiceUfficio, idSdi)
        Return New Fattura With {.DatiFattura = i.Dati, .FileFattura = i.Xml()}
    End Function

    Public Function GetEsito(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, idEsito As String) As Byte() Implements IFatturaPassivaPA.GetEsito
        Dim i As ReceivedInvoice = Invoice(codiceCliente, passwordServizi, codiceUfficio, idSdi)
        If idEsito Is Nothing OrElse Not i.Outcomes.ContainsKey(idEsito) Then Throw New FaultException("Esito " & idEsito & " non trovato")
        Return i.Outcomes(idEsito)
    End Function

    Public Sub SetProtocollo(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, numeroProtocollo As String, dataProtocollo As Date?, numeroRegistrazione As String, dataRegistrazione As Date?) Implements IFatturaPassivaPA.SetProtocollo
        SetProtocolloSezionale(codiceCliente, passwordServizi, codiceUfficio, idSdi, numeroFattura, numeroProtocollo, dataProtocollo, numeroRegistrazione, dataRegistrazione, Nothing)
    End Sub

    Public Sub SetProtocolloSezionale(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, numeroProtocollo As String, dataProtocollo As Date?, numeroRegistrazione As String, dataRegistrazione As Date?, sezionale As String) Implements IFatturaPassivaPA.SetProtocolloSezionale
        Dim i As ReceivedInvoice = Invoice(codiceCliente, passwordServizi, codiceUfficio, idSdi, True)
        Dim c As CorpoFattura = Body(i, numeroFattura)
        c.NumeroProtocollo = numeroProtocollo
        c.DataProtocollo = dataProtocollo
        c.NumeroRegistrazione = numeroRegistrazione
        c.DataRegistrazione = dataRegistrazione
        If sezionale IsNot Nothing Then c.Sezionale = sezionale
        i.AddLog("Fattura " & numeroFattura & ": protocollo " & numeroProtocollo & ", registrazione " & numeroRegistrazione & If(sezionale Is Nothing, "", ", sezionale " & sezionale))
    End Sub

    Public Sub SetDatiProtocollo(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, numeroProtocollo As String, dataProtocollo As Date?) Implements IFatturaPassivaPA.SetDatiProtocollo
        Dim i As ReceivedInvoice = Invoice(codiceCliente, passwordServizi, codiceUfficio, idSdi, True)
        Dim c As CorpoFattura = Body(i, numeroFattura)
        c.NumeroProtocollo = numeroProtocollo
        c.DataProtocollo = dataProtocollo
        i.AddLog("Fattura " & numeroFattura & ": protocollo " & numeroProtocollo)
    End Sub

    Public Sub SetDatiProtocolloLottoIntero(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroProtocollo As String, dataProtocollo As Date?) Implements IFatturaPassivaPA.SetDatiProtocolloLottoIntero
        Dim i As ReceivedInvoice = Invoice(codiceCliente, passwordServizi, codiceUfficio, idSdi, True)
        For Each c As CorpoFattura In i.Dati.ListaCorpiFattura
            c.NumeroProtocollo = numeroProtocollo
            c.DataProtocollo = dataProtocollo
        Next
        i.AddLog("Lotto intero: protocollo " & numeroProtocollo)
    End Sub

    Public Sub SetDatiRegistrazione(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, numeroRegistrazione As String, dataRegistrazione As Date?, sezionale As String) Implements IFatturaPassivaPA.SetDatiRegistrazione
        Dim i As ReceivedInvoice = Invoice(codiceCliente, passwordServizi, codiceUfficio, idSdi, True)
        Dim c As CorpoFattura = Body(i, numeroFattura)
        c.NumeroRegistrazione = numeroRegistrazione
        c.DataRegistrazione = dataRegistrazione
        c.Sezionale = sezionale
        i.AddLog("Fattura " & numeroFattura & ": registrazione " & numeroRegistrazione & ", sezionale " & sezionale)
    End Sub

    Public Sub CreaEsitoCommittente(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, esitoCommittente As TipoEsitoCommittenteEnum, note As String) Implements IFatturaPassivaPA.CreaEsitoCommittente
        Dim i As ReceivedInvoice = Invoice(codiceCliente, passwordServizi, codiceUfficio, idSdi, True)
        AddOutcome(i, i.Dati.ListaCorpiFattura, Nothing, esitoCommittente, note)
    End Sub

    Public Sub CreaEsitoCommittenteSingolaFattura(codiceCliente As String, passwordServizi As Byte(), codiceUfficio As String, idSdi As Long, numeroFattura As String, esitoCommittente As TipoEsitoCommittenteEnum, note As String) Implements IFatturaPassivaPA.CreaEsitoCommittenteSingolaFattura
        Dim i As ReceivedInvoice = Invoice(codiceCliente, passwordServizi, codiceUfficio, idSdi, True)
        AddOutcome(i, {Body(i, numeroFattura)}, numeroFattura, esitoCommittente, note)
    End Sub

    ''' <summary>
    ''' Records the buyer's outcome on the given bodies and adds an EsitoFattura with its own file.
    ''' The file's state is the bodies' common state, or LottoFatture when they differ.
    ''' </summary>
    Private Sub AddOutcome(i As ReceivedInvoice, bodies As CorpoFattura(), numeroFattura As String, esito As TipoEsitoCommittenteEnum, note As String)
        Dim state As StatoEsitiEnum = If(esito = TipoEsitoCommittenteEnum.EC01, StatoEsitiEnum.EsitoAccettazione, StatoEsitiEnum.EsitoRifiuto)
        For Each c As CorpoFattura In bodies
            c.StatoEsiti = state
        Next
        Dim states = i.Dati.ListaCorpiFattura.Select(Function(c) c.StatoEsiti).Distinct().ToArray()
        i.Dati.StatoEsiti = If(states.Length = 1, states(0), StatoEsitiEnum.LottoFatture)
        Dim number As Integer = mData.NextNumber()
        Dim now As Date = Date.Now
        Dim x As New XElement("NotificaEsitoCommittente", New XAttribute("versione", "1.0"),
            New XElement("IdentificativoSdI", i.IdSdi),
            If(numeroFattura Is Nothing, Nothing, New XElement("RiferimentoFattura", New XElement("NumeroFattura", numeroFattura))),
            New XElement("Esito", esito.ToString()),
            New XElement("Descrizione", note),
            New XElement("DataEsito", now.ToString("s")))
        Dim e As New EsitoFattura With {
            .IdEsito = "ESI" & number, .DataEsito = now, .TipoEsito = TipoEsitoFatturaEnum.EsitoCommittente,
            .NomeFile = Path.GetFileNameWithoutExtension(i.FileName.Replace(".p7m", "")) & "_EC_" & number.ToString("000") & ".xml",
            .ContenutoEsito = x.ToString(), .NumeroFatturaRiferimento = numeroFattura, .StatoArchiviazione = StatoArchiviazioneEnum.DaConservare}
        i.Outcomes(e.IdEsito) = System.Text.Encoding.UTF8.GetBytes(e.ContenutoEsito)
        i.Dati.ListaEsitiFattura = i.Dati.ListaEsitiFattura.Concat({e}).ToArray()
        i.AddLog("Esito committente " & esito.ToString() & If(numeroFattura Is Nothing, "", " sulla fattura " & numeroFattura) & ": " & note)
    End Sub

    Public Sub ResetData(codiceCliente As String, passwordServizi As Byte()) Implements IFatturaPassivaPA.ResetData
        Dim a As Account = Authenticate(codiceCliente, passwordServizi)
        For Each i As ReceivedInvoice In mData.Invoices.Where(Function(x) a.Read.Contains(x.Office) OrElse a.Write.Contains(x.Office))
            i.Reset()
        Next
    End Sub
End Class

Public Module Actions
    Public Const FpaAction As String = "http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/"
End Module
