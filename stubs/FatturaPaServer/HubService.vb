''' <summary>
''' The operations of the invoice hub that DorvoRoDocHubFpa calls, with the Action strings,
''' parameter names and message classes of FatturaPaWS.DorvoRoDocHubWS.SolutionDOC_HubSoap.
''' </summary>
<ServiceContract([Namespace]:="http://tempuri.org/")>
Public Interface ISolutionDocHub
    <OperationContract(Action:="http://tempuri.org/ContattoHub"), XmlSerializerFormat(SupportFaults:=True)>
    Function ContattoHub() As String
    <OperationContract(Action:="http://tempuri.org/CheckClienteFatturaPA"), XmlSerializerFormat(SupportFaults:=True)>
    Function CheckClienteFatturaPA(request As Hub.CheckClienteFatturaPARequest) As Hub.CheckClienteFatturaPAResponse
    <OperationContract(Action:="http://tempuri.org/GetIdUnivocoFatturaPA"), XmlSerializerFormat(SupportFaults:=True)>
    Function GetIdUnivocoFatturaPA(request As Hub.GetIdUnivocoFatturaPARequest) As Hub.GetIdUnivocoFatturaPAResponse
    <OperationContract(Action:="http://tempuri.org/GetNomeFileZipFatturaPA"), XmlSerializerFormat(SupportFaults:=True)>
    Function GetNomeFileZipFatturaPA(request As Hub.GetNomeFileZipFatturaPARequest) As Hub.GetNomeFileZipFatturaPAResponse
    <OperationContract(Action:="http://tempuri.org/UploadFileFatturaPA"), XmlSerializerFormat(SupportFaults:=True)>
    Function UploadFileFatturaPA(request As Hub.UploadFileFatturaPARequest) As Hub.UploadFileFatturaPAResponse
    <OperationContract(Action:="http://tempuri.org/InvioSdiFatturaPA"), XmlSerializerFormat(SupportFaults:=True)>
    Function InvioSdiFatturaPA(request As Hub.InvioSdiFatturaPARequest) As Hub.InvioSdiFatturaPAResponse
    <OperationContract(Action:="http://tempuri.org/EsitoInvioSdiFatturaPA"), XmlSerializerFormat(SupportFaults:=True)>
    Function EsitoInvioSdiFatturaPA(request As Hub.EsitoInvioSdiFatturaPARequest) As Hub.EsitoInvioSdiFatturaPAResponse
    <OperationContract(Action:="http://tempuri.org/GetTransazioniSdiFatturaPA"), XmlSerializerFormat(SupportFaults:=True)>
    Function GetTransazioniSdiFatturaPA(request As Hub.GetTransazioniSdiFatturaPARequest) As Hub.GetTransazioniSdiFatturaPAResponse
    <OperationContract(Action:="http://tempuri.org/GetEsitiSdiFatturaPA"), XmlSerializerFormat(SupportFaults:=True)>
    Function GetEsitiSdiFatturaPA(request As Hub.GetEsitiSdiFatturaPARequest) As Hub.GetEsitiSdiFatturaPAResponse
    <OperationContract(Action:="http://tempuri.org/GetLogFatturaPA"), XmlSerializerFormat(SupportFaults:=True)>
    Function GetLogFatturaPA(request As Hub.GetLogFatturaPARequest) As Hub.GetLogFatturaPAResponse
    <OperationContract(Action:="http://tempuri.org/SendElectronicInvoice"), XmlSerializerFormat(SupportFaults:=True)>
    Function SendElectronicInvoice(paramAuth As Hub.Auth, paramInvoice As Hub.SendInvoice) As Hub.SendInvoiceResponse
    <OperationContract(Action:="http://tempuri.org/GetElectronicInvoiceOutcomes"), XmlSerializerFormat(SupportFaults:=True)>
    Function GetElectronicInvoiceOutcomes(paramAuth As Hub.Auth, paramFilter As Hub.ElectronicInvoiceOutcomeFilter) As Hub.ElectronicInvoiceOutcomeResponse
    <OperationContract(Action:="http://tempuri.org/GetElectronicInvoices"), XmlSerializerFormat(SupportFaults:=True)>
    Function GetElectronicInvoices(paramAuth As Hub.Auth, paramFilter As Hub.ElectronicInvoiceFilter) As Hub.ElectronicInvoiceResponse
    <OperationContract(Action:="http://tempuri.org/GetElectronicInvoiceLogs"), XmlSerializerFormat(SupportFaults:=True)>
    Function GetElectronicInvoiceLogs(paramAuth As Hub.Auth, paramFilter As Hub.ElectronicInvoiceLogFilter) As Hub.ElectronicInvoiceLogResponse
    <OperationContract(Action:="http://tempuri.org/GetFileElectronicInvoiceOutcome"), XmlSerializerFormat(SupportFaults:=True)>
    Function GetFileElectronicInvoiceOutcome(paramAuth As Hub.Auth, paramFileOutcome As Hub.FileOutcome) As Hub.FileResponse
End Interface

''' <summary>
''' Wrong credentials fault the FatturaPA-named operations and give ResultCode.Failure with a
''' message to those taking Auth. DataFullInvoices and DataFullOutcomes change nothing here.
''' </summary>
<ServiceBehavior(InstanceContextMode:=InstanceContextMode.Single, ConcurrencyMode:=ConcurrencyMode.Single, IncludeExceptionDetailInFaults:=True)>
Public Class HubService
    Inherits StubService
    Implements ISolutionDocHub

    Public Sub New(data As StubData)
        MyBase.New(data)
    End Sub

    Private Function Login(code As String, password As Byte()) As HubCustomer
        Dim a As Account = Authenticate(code, password)
        If a.Hub Is Nothing Then Throw New FaultException("Cliente " & code & " non censito nell'hub")
        Return a.Hub
    End Function

    ''' <summary>
    ''' Runs an Auth operation: a fault inside it gives the empty response with ResultCode.Failure
    ''' and the fault's message.
    ''' </summary>
    Private Function Answer(Of T As Hub.StandardResponse)(auth As Hub.Auth, empty As T, body As Func(Of String, HubCustomer, T)) As T
        Try
            Dim r As T = body(auth.CustomerCode, Login(auth.CustomerCode, auth.Password))
            r.ResultCode = Hub.ResultCode.Success
            Return r
        Catch ex As FaultException
            empty.ResultCode = Hub.ResultCode.Failure
            empty.ResultMessage = ex.Message
            Return empty
        End Try
    End Function

    Private Shared Function Given(s As String) As Boolean
        Return Not String.IsNullOrEmpty(s)
    End Function

    ''' <summary>
    ''' True when the filter is not given or equals one of the values.
    ''' </summary>
    Private Shared Function Matches(filter As String, ParamArray values As String()) As Boolean
        Return Not Given(filter) OrElse values.Contains(filter)
    End Function

    Private Shared Function Within(d As Date?, first As Date?, last As Date?) As Boolean
        Return d.HasValue AndAlso (Not first.HasValue OrElse d.Value.Date >= first.Value.Date) AndAlso (Not last.HasValue OrElse d.Value.Date <= last.Value.Date)
    End Function

    Private Shared Sub RequireFilter(ParamArray filters As Object())
        If filters.All(Function(f) f Is Nothing OrElse TypeOf f Is String AndAlso CStr(f) = "") Then Throw New FaultException("Fornire almeno un parametro di ricerca")
    End Sub

    ''' <summary>
    ''' One table whose columns are "Name" (text) or "Name:Date", with the given rows.
    ''' </summary>
    Private Shared Function Table(name As String, columns As String, rows As IEnumerable(Of Object())) As DataSet
        Dim t As New DataTable(name)
        For Each c As String In columns.Split(","c)
            t.Columns.Add(c.Split(":"c)(0), If(c.EndsWith(":Date"), GetType(Date), GetType(String)))
        Next
        For Each r As Object() In rows
            t.Rows.Add(r)
        Next
        Dim ds As New DataSet()
        ds.Tables.Add(t)
        Return ds
    End Function

    Public Function ContattoHub() As String Implements ISolutionDocHub.ContattoHub
        Return "Hub FatturaPA raggiungibile, data e ora del server " & Date.Now.ToString("dd/MM/yyyy HH:mm:ss")
    End Function

    Public Function CheckClienteFatturaPA(request As Hub.CheckClienteFatturaPARequest) As Hub.CheckClienteFatturaPAResponse Implements ISolutionDocHub.CheckClienteFatturaPA
        Dim c As HubCustomer = Login(request.codiceCliente, request.passwordServizi)
        Return New Hub.CheckClienteFatturaPAResponse("Cliente " & request.codiceCliente & If(c.Enabled, " abilitato", " non abilitato") & " all'invio delle fatture PA")
    End Function

    ''' <summary>
    ''' Country_transmitter_progressive_free use_delivery country, at most 28 characters; the
    ''' progressive is unique across the hub.
    ''' </summary>
    Public Function GetIdUnivocoFatturaPA(request As Hub.GetIdUnivocoFatturaPARequest) As Hub.GetIdUnivocoFatturaPAResponse Implements ISolutionDocHub.GetIdUnivocoFatturaPA
        Dim c As HubCustomer = Login(request.codiceCliente, request.passwordServizi)
        Dim country As String = If(Given(request.codicePaese), request.codicePaese, c.Country).ToUpperInvariant()
        Dim transmitter As String = If(request.identificativoTrasmittente, "").ToUpperInvariant()
        If Not System.Text.RegularExpressions.Regex.IsMatch(country, "^[A-Z]{2}$") Then Throw New FaultException("Codice paese non valido: " & country)
        If Not System.Text.RegularExpressions.Regex.IsMatch(transmitter, "^[A-Z]{1,6}$") Then Throw New FaultException("Identificativo trasmittente non valido: " & transmitter)
        Return New Hub.GetIdUnivocoFatturaPAResponse(String.Join("_", country, transmitter, mData.NextNumber().ToString("D7"), "FPA", country))
    End Function

    Public Function GetNomeFileZipFatturaPA(request As Hub.GetNomeFileZipFatturaPARequest) As Hub.GetNomeFileZipFatturaPAResponse Implements ISolutionDocHub.GetNomeFileZipFatturaPA
        Login(request.codiceCliente, request.passwordServizi)
        Return New Hub.GetNomeFileZipFatturaPAResponse(request.codiceCliente & "_" & Date.Now.ToString("yyyyMMddHHmmss") & "_" & mData.NextNumber().ToString("D5") & ".zip")
    End Function

    Public Function UploadFileFatturaPA(request As Hub.UploadFileFatturaPARequest) As Hub.UploadFileFatturaPAResponse Implements ISolutionDocHub.UploadFileFatturaPA
        Dim c As HubCustomer = Login(request.codiceCliente, request.passwordServizi)
        If Not Given(request.nomeFile) OrElse request.nomeFile.IndexOfAny({"/"c, "\"c}) >= 0 Then Throw New FaultException("Nome file non valido")
        Dim old As Byte() = Nothing
        c.Files.TryGetValue(request.nomeFile, old)
        old = If(old, New Byte() {})
        Dim buffer As Byte() = If(request.buffer, New Byte() {})
        If request.offset < 0 OrElse request.offset > old.Length Then Throw New FaultException("Offset " & request.offset & " oltre la fine del file (" & old.Length & " byte)")
        Dim file(CInt(Math.Max(old.Length, request.offset + buffer.Length)) - 1) As Byte
        Array.Copy(old, file, old.Length)
        Array.Copy(buffer, 0, file, request.offset, buffer.Length)
        c.Files(request.nomeFile) = file
        c.AddLog(request.codiceCliente, "UploadFileFatturaPA", request.nomeFile, 0, "Caricati " & buffer.Length & " byte dalla posizione " & request.offset)
        Return New Hub.UploadFileFatturaPAResponse("File " & request.nomeFile & " caricato, dimensione " & file.Length & " byte")
    End Function

    ''' <summary>
    ''' The reason a file is not a well-formed FatturaPA document, or Nothing when it is.
    ''' </summary>
    Private Shared Function Rejection(content As Byte(), ByRef root As XElement) As String
        Try
            root = XDocument.Load(New MemoryStream(content)).Root
        Catch ex As Xml.XmlException
            Return "File non conforme al formato XML: " & ex.Message
        End Try
        If root.Name.LocalName <> "FatturaElettronica" Then Return "Il documento non è una FatturaPA: elemento radice " & root.Name.LocalName
        If FatturaXml.Child(root, "FatturaElettronicaHeader") Is Nothing Then Return "Elemento FatturaElettronicaHeader mancante"
        If Not FatturaXml.Children(root, "FatturaElettronicaBody").Any() Then Return "Elemento FatturaElettronicaBody mancante"
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends an uploaded file, one FatturaPA XML or a zip of them: each invoice gets an IdSdi, a
    ''' log and an outcome, delivered (RC) or rejected (NS), and uses the customer's credit.
    ''' renameAs, when given, names each invoice renameAs_progressive.xml.
    ''' </summary>
    Private Function Send(code As String, c As HubCustomer, service As String, fileName As String, renameAs As String, info As Hub.Info, email As Hub.Email) As List(Of SentInvoice)
        If Not c.Enabled Then Throw New FaultException("Cliente " & code & " non abilitato all'invio")
        Dim upload As Byte() = Nothing
        If Not Given(fileName) OrElse Not c.Files.TryGetValue(fileName, upload) Then Throw New FaultException("File " & fileName & " non caricato")
        Dim isZip As Boolean = upload.Length > 3 AndAlso upload(0) = &H50 AndAlso upload(1) = &H4B
        Dim entries As New List(Of KeyValuePair(Of String, Byte()))
        If isZip Then
            Using zip As New Compression.ZipArchive(New MemoryStream(upload))
                For Each e As Compression.ZipArchiveEntry In zip.Entries.Where(Function(x) x.Name <> "")
                    Dim m As New MemoryStream()
                    e.Open().CopyTo(m)
                    entries.Add(New KeyValuePair(Of String, Byte())(e.Name, m.ToArray()))
                Next
            End Using
        Else
            entries.Add(New KeyValuePair(Of String, Byte())(fileName, upload))
        End If
        If c.Credit - c.Used < entries.Count * c.Cost Then Throw New FaultException("Credito residuo insufficiente")
        Dim transaction As String = Guid.NewGuid().ToString()
        Dim hash As String = BitConverter.ToString(Security.Cryptography.SHA256.Create().ComputeHash(upload)).Replace("-", "")
        Dim sent As New List(Of SentInvoice)
        For Each entry In entries
            Dim number As Integer = mData.NextNumber()
            Dim idSdi As Long = 900000000L + number
            Dim name As String = If(renameAs Is Nothing, entry.Key, renameAs & "_" & number.ToString("D5") & ".xml")
            Dim root As XElement = Nothing
            Dim reason As String = Rejection(entry.Value, root)
            Dim h As XElement = FatturaXml.Child(root, "FatturaElettronicaHeader")
            Dim dt As XElement = FatturaXml.Child(h, "DatiTrasmissione")
            Dim seller As XElement = FatturaXml.Child(h, "CedentePrestatore", "DatiAnagrafici")
            Dim buyer As XElement = FatturaXml.Child(h, "CessionarioCommittente", "DatiAnagrafici")
            Dim doc As XElement = FatturaXml.Child(FatturaXml.Children(root, "FatturaElettronicaBody").FirstOrDefault(), "DatiGenerali", "DatiGeneraliDocumento")
            Dim now As Date = Date.Now
            Dim i As New Hub.ElectronicInvoice With {
                .Id = Guid.NewGuid().ToString(), .IdSdi = idSdi, .DataRicezioneSdi = now, .IdCliente = c.IdCliente,
                .IdServizioCliente = c.Service.Id, .IdServizio = CInt(c.Service.Id), .IdTransaction = transaction, .HashZip = hash,
                .NomeFileOriginaleZip = If(isZip, fileName, Nothing), .NomeFileUIDZip = If(isZip, transaction & ".zip", Nothing),
                .NomeFileOriginaleFatturaPA = entry.Key, .NomeFileUIDFatturaPA = name,
                .ProgressivoInvio = FatturaXml.Text(dt, "ProgressivoInvio"), .FormatoTrasmissione = FatturaXml.Text(dt, "FormatoTrasmissione"),
                .CodiceTrasmittente = FatturaXml.Text(dt, "IdTrasmittente", "IdCodice"), .CodicePaeseTrasmittente = FatturaXml.Text(dt, "IdTrasmittente", "IdPaese"),
                .ContattiTrasmittente = FatturaXml.Text(dt, "ContattiTrasmittente", "Email"), .CodiceDestinatario = FatturaXml.Text(dt, "CodiceDestinatario"),
                .AnagraficaDestinatario = FatturaXml.Text(buyer, "Anagrafica", "Denominazione"), .PartitaIvaDestinatario = FatturaXml.Text(buyer, "IdFiscaleIVA", "IdCodice"),
                .CodiceFiscaleDestinatario = FatturaXml.Text(buyer, "CodiceFiscale"), .PartitaIvaPrestatore = FatturaXml.Text(seller, "IdFiscaleIVA", "IdCodice"),
                .CodiceFiscalePrestatore = FatturaXml.Text(seller, "CodiceFiscale"), .DenominazionePrestatore = FatturaXml.Text(seller, "Anagrafica", "Denominazione"),
                .NumeroFattura = FatturaXml.Text(doc, "Numero"), .DataFattura = FatturaXml.Text(doc, "Data"), .TipoDocumento = FatturaXml.Text(doc, "TipoDocumento"),
                .[Date] = now, .StatoConservazione = If(reason Is Nothing, Hub.StatoArchiviazione.DaConservare, Hub.StatoArchiviazione.Sconosciuto),
                .InvioIdUtente = info?.IdUser, .InvioCodiceFiscale = info?.FiscalCode, .InvioApplicatione = info?.Application,
                .SendEmail = If(email IsNot Nothing AndAlso email.Send, 1, 0), .EmailErrors = 0}
            Dim kind As Hub.SdiTipoNotificaAR = If(reason Is Nothing, Hub.SdiTipoNotificaAR.RC, Hub.SdiTipoNotificaAR.NS)
            Dim messageId As Long = 800000000L + mData.NextNumber()
            Dim x As New XElement(If(reason Is Nothing, "RicevutaConsegna", "NotificaScarto"), New XAttribute("versione", "1.0"),
                New XElement("IdentificativoSdI", idSdi), New XElement("NomeFile", name), New XElement("DataOraRicezione", now.ToString("s")),
                If(reason Is Nothing, New XElement("Destinatario", New XElement("Codice", i.CodiceDestinatario)),
                   New XElement("ListaErrori", New XElement("Errore", New XElement("Codice", "00200"), New XElement("Descrizione", reason)))),
                New XElement("MessageId", messageId))
            Dim o As New Hub.ElectronicInvoiceOutcome With {
                .Id = Guid.NewGuid().ToString(), .IdTransazione = transaction, .IdCliente = c.IdCliente, .IdSdi = idSdi, .DataCreazione = now,
                .IdSdiEsito = messageId, .TipoMessaggio = kind, .DescrizioneMessaggio = If(reason Is Nothing, "Ricevuta di consegna", "Notifica di scarto"),
                .NomeFile = Path.GetFileNameWithoutExtension(name) & "_" & kind.ToString() & "_001.xml", .Codice = If(reason Is Nothing, Nothing, "00200"),
                .Descrizione = If(reason, "Fattura consegnata al destinatario " & i.CodiceDestinatario), .StatoConservazione = i.StatoConservazione}
            c.Outcomes.Add(o)
            c.OutcomeFiles(o.Id) = System.Text.Encoding.UTF8.GetBytes(x.ToString())
            i.IdEsito = o.Id
            i.DataEsito = now
            i.MessaggioEsito = o.Descrizione
            i.IdSdiEsito = messageId
            i.NomeFileEsito = o.NomeFile
            i.TipoMessaggioEsito = kind
            Dim s As New SentInvoice With {.Invoice = i, .EmailAddresses = If(email IsNot Nothing AndAlso email.Send, email.Address, Nothing)}
            c.Invoices.Add(s)
            sent.Add(s)
            c.AddLog(code, service, name, idSdi, "Fattura inviata allo SdI, IdSdi " & idSdi)
            c.AddLog(code, service, name, idSdi, "Esito " & kind.ToString() & ": " & o.Descrizione)
            c.LastChange = now
        Next
        Return sent
    End Function

    Public Function InvioSdiFatturaPA(request As Hub.InvioSdiFatturaPARequest) As Hub.InvioSdiFatturaPAResponse Implements ISolutionDocHub.InvioSdiFatturaPA
        Dim c As HubCustomer = Login(request.codiceCliente, request.passwordServizi)
        Dim renameAs As String = Nothing
        If request.rinominaFile Then renameAs = If(Given(request.codicePaese), request.codicePaese, c.Country) & If(Given(request.identificativoTrasmittente), request.identificativoTrasmittente, c.Transmitter)
        Dim sent = Send(request.codiceCliente, c, "InvioSdiFatturaPA", request.nomeFile, renameAs, Nothing, Nothing)
        Return New Hub.InvioSdiFatturaPAResponse(sent.Select(Function(s) CObj(s.Invoice.IdSdi & ";" & s.Invoice.NomeFileUIDFatturaPA)).ToArray())
    End Function

    Public Function EsitoInvioSdiFatturaPA(request As Hub.EsitoInvioSdiFatturaPARequest) As Hub.EsitoInvioSdiFatturaPAResponse Implements ISolutionDocHub.EsitoInvioSdiFatturaPA
        Dim c As HubCustomer = Login(request.codiceCliente, request.passwordServizi)
        RequireFilter(request.identificativoSdi, request.nomeFileFatturaPA)
        Dim invoices = c.Invoices.Select(Function(s) s.Invoice).Where(Function(i) Matches(request.identificativoSdi, i.IdSdi.ToString()) AndAlso
            Matches(request.nomeFileFatturaPA, i.NomeFileUIDFatturaPA, i.NomeFileOriginaleFatturaPA)).ToList()
        Return New Hub.EsitoInvioSdiFatturaPAResponse(c.Outcomes.Where(Function(o) invoices.Any(Function(i) i.IdSdi = o.IdSdi)) _
            .Select(Function(o) CObj(o.IdSdi & ";" & o.TipoMessaggio.ToString() & ";" & o.NomeFile & ";" & o.Descrizione)).ToArray())
    End Function

    Public Function GetTransazioniSdiFatturaPA(request As Hub.GetTransazioniSdiFatturaPARequest) As Hub.GetTransazioniSdiFatturaPAResponse Implements ISolutionDocHub.GetTransazioniSdiFatturaPA
        Dim c As HubCustomer = Login(request.codiceCliente, request.passwordServizi)
        RequireFilter(request.identificativoSdi, request.nomeFileZip, request.nomeFileFatturaPA, request.Data_Da, request.Data_A)
        Dim rows = c.Invoices.Select(Function(s) s.Invoice).Where(Function(i) Matches(request.identificativoSdi, i.IdSdi.ToString()) AndAlso
            Matches(request.nomeFileZip, i.NomeFileOriginaleZip) AndAlso
            Matches(request.nomeFileFatturaPA, i.NomeFileUIDFatturaPA, i.NomeFileOriginaleFatturaPA) AndAlso
            Within(i.Date, request.Data_Da, request.Data_A)) _
            .Select(Function(i) New Object() {i.Date, If(i.NomeFileOriginaleZip, i.NomeFileOriginaleFatturaPA), i.NomeFileUIDFatturaPA, i.IdSdi.ToString()})
        Return New Hub.GetTransazioniSdiFatturaPAResponse(Table("Transazioni", "DateLastControl:Date,Filename,XMLFilename,SdiIdNotifica", rows))
    End Function

    Public Function GetEsitiSdiFatturaPA(request As Hub.GetEsitiSdiFatturaPARequest) As Hub.GetEsitiSdiFatturaPAResponse Implements ISolutionDocHub.GetEsitiSdiFatturaPA
        Dim c As HubCustomer = Login(request.codiceCliente, request.passwordServizi)
        RequireFilter(request.idTransazione, request.identificativoSdi, request.nomeFileFatturaPA)
        Dim rows = From o In c.Outcomes Join s In c.Invoices On o.IdSdi Equals s.Invoice.IdSdi
                   Let i = s.Invoice
                   Where Matches(request.idTransazione, o.IdTransazione) AndAlso
                         Matches(request.identificativoSdi, o.IdSdi.ToString()) AndAlso
                         Matches(request.nomeFileFatturaPA, i.NomeFileUIDFatturaPA, i.NomeFileOriginaleFatturaPA)
                   Select New Object() {o.DataCreazione, i.[Date], o.NomeFile, i.NomeFileUIDFatturaPA, o.IdSdi.ToString(), o.IdSdiEsito.ToString(),
                       o.TipoMessaggio.ToString(), o.DataCreazione, o.IdSdi.ToString(), i.ProgressivoInvio, i.FormatoTrasmissione, o.IdSdiEsito.ToString(),
                       i.CodicePaeseTrasmittente & i.CodiceTrasmittente, i.ProgressivoInvio, o.Codice & " " & If(o.Codice Is Nothing, "", o.Descrizione),
                       If(o.Codice Is Nothing, Nothing, "FatturaElettronica"), If(o.Codice Is Nothing, Nothing, "/FatturaElettronica"), o.DescrizioneMessaggio}
        Return New Hub.GetEsitiSdiFatturaPAResponse(Table("Esiti", "SdiDataRicezione:Date,CustomerDateComunication:Date,SdiFilename,FilenameXml,SdiIdentificativo,SdiIdNotifica," &
            "SdiTipoControllo,SdiDataComunicazione:Date,SdiIdSDI,SdiProgressivoInvio,SdiFormatoTrasmissione,SdiMessageIdTrasmissione,SdiCodiceTrasmittente," &
            "SdiPrognessivoInvio,SdiDescrizioneErrore,SdiTipoElemento,SdiPathElemento,SdiDescrizioneControllo", rows))
    End Function

    Public Function GetLogFatturaPA(request As Hub.GetLogFatturaPARequest) As Hub.GetLogFatturaPAResponse Implements ISolutionDocHub.GetLogFatturaPA
        Dim c As HubCustomer = Login(request.codiceCliente, request.passwordServizi)
        RequireFilter(request.identificativoSdi, request.nomeFileZip, request.nomeServizio, request.messaggio, request.Data_Da, request.Data_A)
        Dim rows = Logs(c, If(Given(request.identificativoSdi), CLng(request.identificativoSdi), CType(Nothing, Long?)), request.nomeFileZip, request.nomeServizio, request.messaggio, request.Data_Da, request.Data_A) _
            .Select(Function(l) New Object() {l.Message, l.[Date], l.ServiceHub, l.UniqueFileName})
        Return New Hub.GetLogFatturaPAResponse(Table("Log", "Message,DateLog:Date,Service,Filename", rows))
    End Function

    Private Shared Function Logs(c As HubCustomer, idSdi As Long?, fileName As String, service As String, message As String, first As Date?, last As Date?) As IEnumerable(Of Hub.ElectronicInvoiceLog)
        Return c.Logs.Where(Function(l) (Not idSdi.HasValue OrElse l.IdSdi = idSdi.Value) AndAlso Matches(fileName, l.UniqueFileName) AndAlso
            Matches(service, l.ServiceHub) AndAlso (Not Given(message) OrElse l.Message.IndexOf(message, StringComparison.OrdinalIgnoreCase) >= 0) AndAlso
            Within(l.Date, first, last))
    End Function

    Public Function SendElectronicInvoice(paramAuth As Hub.Auth, paramInvoice As Hub.SendInvoice) As Hub.SendInvoiceResponse Implements ISolutionDocHub.SendElectronicInvoice
        Try
            Dim c As HubCustomer = Login(paramAuth.CustomerCode, paramAuth.Password)
            Dim sent = Send(paramAuth.CustomerCode, c, "SendElectronicInvoice", paramInvoice.Filename, Nothing, paramInvoice.paramInfo, paramInvoice.paramEmail)
            Return New Hub.SendInvoiceResponse With {.ResultCode = Hub.ResultCode.Success, .IdSdi = sent(0).Invoice.IdSdi, .DateSdi = sent(0).Invoice.DataRicezioneSdi,
                .StatusEmail = If(sent(0).EmailAddresses Is Nothing, Hub.StatusEmail.None, Hub.StatusEmail.InProgress),
                .ResultMessage = sent.Select(Function(s) s.Invoice.NomeFileUIDFatturaPA & ": IdSdi " & s.Invoice.IdSdi & ", esito " & s.Invoice.TipoMessaggioEsito.ToString() & " " & s.Invoice.MessaggioEsito).ToArray()}
        Catch ex As FaultException
            Return New Hub.SendInvoiceResponse With {.ResultCode = Hub.ResultCode.Failure, .ResultMessage = {ex.Message}}
        End Try
    End Function

    Public Function GetElectronicInvoiceOutcomes(paramAuth As Hub.Auth, paramFilter As Hub.ElectronicInvoiceOutcomeFilter) As Hub.ElectronicInvoiceOutcomeResponse Implements ISolutionDocHub.GetElectronicInvoiceOutcomes
        Return Answer(paramAuth, New Hub.ElectronicInvoiceOutcomeResponse With {.ElectronicInvoiceOutcomes = {}}, Function(code, c)
                                     Dim f = paramFilter
                                     Return New Hub.ElectronicInvoiceOutcomeResponse With {.ElectronicInvoiceOutcomes = c.Outcomes.Where(Function(o)
                                         Dim i = c.Invoices.First(Function(s) s.Invoice.IdSdi = o.IdSdi).Invoice
                                         Return Matches(f.IdInvoice, i.Id) AndAlso (Not f.IdSdi.HasValue OrElse o.IdSdi = f.IdSdi.Value) AndAlso
                                             Matches(f.FilenameInvoice, i.NomeFileUIDFatturaPA, i.NomeFileOriginaleFatturaPA) AndAlso
                                             (Not f.StatusLegalStorage.HasValue OrElse o.StatoConservazione = f.StatusLegalStorage.Value)
                                     End Function).ToArray()}
                                 End Function)
    End Function

    Public Function GetElectronicInvoices(paramAuth As Hub.Auth, paramFilter As Hub.ElectronicInvoiceFilter) As Hub.ElectronicInvoiceResponse Implements ISolutionDocHub.GetElectronicInvoices
        Return Answer(paramAuth, New Hub.ElectronicInvoiceResponse With {.ElectronicInvoices = {}}, Function(code, c)
                                     Dim f = paramFilter
                                     Return New Hub.ElectronicInvoiceResponse With {
                                         .CustomerDataConsumption = If(f.DataCustomerServicesConsumption, c.Consumption(code), Nothing),
                                         .ElectronicInvoices = c.Invoices.Select(Function(s) s.Invoice).Where(Function(i) (Not f.IdSdi.HasValue OrElse i.IdSdi = f.IdSdi.Value) AndAlso
                                             Matches(f.FilenameZip, i.NomeFileOriginaleZip, i.NomeFileUIDZip) AndAlso
                                             Matches(f.FilenameInvoice, i.NomeFileUIDFatturaPA, i.NomeFileOriginaleFatturaPA) AndAlso
                                             Within(i.Date, f.DateStart, f.DateEnd) AndAlso (Not f.StatusLegalStorage.HasValue OrElse i.StatoConservazione = f.StatusLegalStorage.Value)).ToArray()}
                                 End Function)
    End Function

    Public Function GetElectronicInvoiceLogs(paramAuth As Hub.Auth, paramFilter As Hub.ElectronicInvoiceLogFilter) As Hub.ElectronicInvoiceLogResponse Implements ISolutionDocHub.GetElectronicInvoiceLogs
        Return Answer(paramAuth, New Hub.ElectronicInvoiceLogResponse With {.ElectronicInvoiceLogs = {}}, Function(code, c) New Hub.ElectronicInvoiceLogResponse With {.ElectronicInvoiceLogs =
            Logs(c, paramFilter.IdSdi, paramFilter.Filename, paramFilter.Service, paramFilter.Message, paramFilter.DateStart, paramFilter.DateEnd).ToArray()})
    End Function

    Public Function GetFileElectronicInvoiceOutcome(paramAuth As Hub.Auth, paramFileOutcome As Hub.FileOutcome) As Hub.FileResponse Implements ISolutionDocHub.GetFileElectronicInvoiceOutcome
        Return Answer(paramAuth, New Hub.FileResponse(), Function(code, c)
                                     Dim o = c.Outcomes.FirstOrDefault(Function(x) x.Id = paramFileOutcome.IdOutcome)
                                     If o Is Nothing Then Throw New FaultException("Esito " & paramFileOutcome.IdOutcome & " non trovato")
                                     Return New Hub.FileResponse With {.Filename = o.NomeFile, .File = c.OutcomeFiles(o.Id)}
                                 End Function)
    End Function
End Class
