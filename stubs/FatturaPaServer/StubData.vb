''' <summary>
''' Accounts, received invoices and hub data of the local replacement, read from
''' data/stubdata.txt and the invoice files beside it. Everything else is kept in memory.
''' </summary>
Public Class StubData
    Public ReadOnly Accounts As New Dictionary(Of String, Account)
    Public ReadOnly Invoices As New List(Of ReceivedInvoice)
    Private mCounter As Integer

    Public Sub New(folder As String)
        For Each line As String In File.ReadAllLines(Path.Combine(folder, "stubdata.txt"))
            If line.Trim() = "" OrElse line.StartsWith("#") Then Continue For
            Dim f As String() = line.Split("|"c)
            Select Case f(0)
                Case "account"
                    Accounts.Add(f(1), New Account With {.Password = f(2), .Read = f(3).Split(","c), .Write = f(4).Split(","c)})
                Case "invoice"
                    Invoices.Add(New ReceivedInvoice(f(1), CLng(f(2)), ParseDate(f(3)), f(4), File.ReadAllBytes(Path.Combine(folder, f(4)))))
                Case "hub"
                    Accounts(f(1)).Hub = New HubCustomer(f)
            End Select
        Next
    End Sub

    Public Shared Function ParseDate(s As String) As Date
        Return Date.ParseExact(s, "yyyy-MM-ddTHH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' The account whose code and password (ASCII bytes) match, else Nothing.
    ''' </summary>
    Public Function Login(code As String, password As Byte()) As Account
        Dim a As Account = Nothing
        If code IsNot Nothing AndAlso password IsNot Nothing AndAlso Accounts.TryGetValue(code, a) AndAlso
            System.Text.Encoding.ASCII.GetBytes(a.Password).SequenceEqual(password) Then Return a
        Return Nothing
    End Function

    ''' <summary>
    ''' A new number, unique in this server's run.
    ''' </summary>
    Public Function NextNumber() As Integer
        mCounter += 1
        Return mCounter
    End Function
End Class

''' <summary>
''' What both services share: the data and the check of the credentials.
''' </summary>
Public MustInherit Class StubService
    Protected ReadOnly mData As StubData

    Protected Sub New(data As StubData)
        mData = data
    End Sub

    ''' <summary>
    ''' The account of a right code and password; a wrong pair is a SOAP fault.
    ''' </summary>
    Protected Function Authenticate(code As String, password As Byte()) As Account
        Dim a As Account = mData.Login(code, password)
        If a Is Nothing Then Throw New FaultException("Codice cliente o password servizi non validi")
        Return a
    End Function
End Class

Public Class Account
    Public Password As String
    Public Read As String()
    Public Write As String()
    Public Hub As HubCustomer
End Class

''' <summary>
''' A received invoice: the stored file, and the data read from it with the changes made since.
''' </summary>
Public Class ReceivedInvoice
    Public ReadOnly Office As String
    Public ReadOnly IdSdi As Long
    Public ReadOnly Received As Date
    Public ReadOnly FileName As String
    Public ReadOnly FileBytes As Byte()
    Public Dati As DatiFattura
    Public ReadOnly Outcomes As New Dictionary(Of String, Byte())

    Public Sub New(office As String, idSdi As Long, received As Date, fileName As String, fileBytes As Byte())
        Me.Office = office
        Me.IdSdi = idSdi
        Me.Received = received
        Me.FileName = fileName
        Me.FileBytes = fileBytes
        Reset()
    End Sub

    ''' <summary>
    ''' The FatturaPA XML: the file itself, or the content of its signed (.p7m) envelope.
    ''' </summary>
    Public Function Xml() As Byte()
        If Not FileName.EndsWith(".p7m", StringComparison.OrdinalIgnoreCase) Then Return FileBytes
        Dim cms As New Security.Cryptography.Pkcs.SignedCms()
        cms.Decode(FileBytes)
        Return cms.ContentInfo.Content
    End Function

    ''' <summary>
    ''' Puts the invoice back as it was received: data read from the file, no outcomes.
    ''' </summary>
    Public Sub Reset()
        Dim root As XElement = XDocument.Load(New MemoryStream(Xml())).Root
        Dim seller As XElement = FatturaXml.Child(root, "FatturaElettronicaHeader", "CedentePrestatore", "DatiAnagrafici")
        Dim name As String = FatturaXml.Text(seller, "Anagrafica", "Denominazione")
        If name Is Nothing Then name = FatturaXml.Text(seller, "Anagrafica", "Nome") & " " & FatturaXml.Text(seller, "Anagrafica", "Cognome")
        Outcomes.Clear()
        Dati = New DatiFattura With {
            .CodiceUfficio = Office, .IdSdi = IdSdi, .DataSdi = Received, .DataPredisposizioneSupporto = Received,
            .NomeFile = FileName, .Formato = CStr(root.Attribute("versione")), .CanaleSdi = CanaleSdiEnum.SdiCoop,
            .MittenteFattura = name, .PartitaIvaMittente = FatturaXml.Text(seller, "IdFiscaleIVA", "IdCodice"),
            .CodiceFiscaleMittente = FatturaXml.Text(seller, "CodiceFiscale"),
            .StatoEsiti = StatoEsitiEnum.InAttesaEsito, .StatoArchiviazione = StatoArchiviazioneEnum.DaConservare,
            .ListaEsitiFattura = {}, .ListaLogFattura = {New LogFattura With {.Contenuto = "Fattura ricevuta dallo SdI", .Data = Received}},
            .ListaCorpiFattura = FatturaXml.Children(root, "FatturaElettronicaBody").Select(Function(b) New CorpoFattura With {
                .NumeroFattura = FatturaXml.Text(b, "DatiGenerali", "DatiGeneraliDocumento", "Numero"),
                .TipoDocumento = FatturaXml.Text(b, "DatiGenerali", "DatiGeneraliDocumento", "TipoDocumento"),
                .DataFattura = Date.ParseExact(FatturaXml.Text(b, "DatiGenerali", "DatiGeneraliDocumento", "Data"), "yyyy-MM-dd", CultureInfo.InvariantCulture),
                .ImportoPagamento = FatturaXml.Children(FatturaXml.Child(b, "DatiPagamento"), "DettaglioPagamento").Sum(Function(d) Decimal.Parse(FatturaXml.Text(d, "ImportoPagamento"), CultureInfo.InvariantCulture)),
                .StatoEsiti = StatoEsitiEnum.InAttesaEsito}).ToArray()}
    End Sub

    Public Sub AddLog(text As String)
        Dati.ListaLogFattura = Dati.ListaLogFattura.Concat({New LogFattura With {.Contenuto = text, .Data = Now}}).ToArray()
    End Sub
End Class

''' <summary>
''' Reads FatturaPA elements by local name, whatever their namespace.
''' </summary>
Public Module FatturaXml
    Public Function Child(e As XElement, ParamArray names As String()) As XElement
        For Each n As String In names
            If e Is Nothing Then Return Nothing
            e = e.Elements().FirstOrDefault(Function(c) c.Name.LocalName = n)
        Next
        Return e
    End Function

    Public Function Text(e As XElement, ParamArray names As String()) As String
        Dim c As XElement = Child(e, names)
        Return If(c Is Nothing, Nothing, c.Value)
    End Function

    Public Function Children(e As XElement, name As String) As IEnumerable(Of XElement)
        If e Is Nothing Then Return Enumerable.Empty(Of XElement)()
        Return e.Elements().Where(Function(c) c.Name.LocalName = name)
    End Function
End Module
