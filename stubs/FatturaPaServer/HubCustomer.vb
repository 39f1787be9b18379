''' <summary>
''' A customer of the hub: its data-file line (service and credit) and what it has uploaded and
''' sent, kept in memory.
''' </summary>
Public Class HubCustomer
    Public ReadOnly IdCliente As Integer
    Public ReadOnly Enabled As Boolean
    Public ReadOnly Country As String
    Public ReadOnly Transmitter As String
    Public ReadOnly Service As Hub.ServiceInfo
    Public ReadOnly Credit As Decimal
    Public ReadOnly Cost As Decimal
    Public ReadOnly Files As New Dictionary(Of String, Byte())(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly Invoices As New List(Of SentInvoice)
    Public ReadOnly Outcomes As New List(Of Hub.ElectronicInvoiceOutcome)
    Public ReadOnly OutcomeFiles As New Dictionary(Of String, Byte())
    Public ReadOnly Logs As New List(Of Hub.ElectronicInvoiceLog)
    Public LastChange As Date

    ''' <summary>
    ''' hub|code|customer id|enabled|country|transmitter|service id|mode|activation|expiry|credit|cost
    ''' </summary>
    Public Sub New(f As String())
        IdCliente = CInt(f(2))
        Enabled = Boolean.Parse(f(3))
        Country = f(4)
        Transmitter = f(5)
        Service = New Hub.ServiceInfo With {.Id = CLng(f(6)), .Mode = CType([Enum].Parse(GetType(Hub.ServiceMode), f(7)), Hub.ServiceMode),
            .ActivationDate = StubData.ParseDate(f(8)), .ExpiryDate = StubData.ParseDate(f(9))}
        Credit = Decimal.Parse(f(10), CultureInfo.InvariantCulture)
        Cost = Decimal.Parse(f(11), CultureInfo.InvariantCulture)
        LastChange = Service.ActivationDate.Value
    End Sub

    Public ReadOnly Property Used As Decimal
        Get
            Return Invoices.Count * Cost
        End Get
    End Property

    Public Function Consumption(code As String) As Hub.CustomerDataConsumption
        Return New Hub.CustomerDataConsumption With {.Service = Service, .CustomerServicesConsumptions = {New Hub.CustomerServicesConsumption With {
            .Id = Service.Id, .IdServizio = CInt(Service.Id), .Descrizione = "Invio fatture elettroniche (" & Service.Mode.ToString() & ")",
            .IdCliente = IdCliente, .Costo = Cost, .Credito = Credit, .CreditoUsato = Used, .CreditoResiduo = Credit - Used,
            .DataCredito = Service.ActivationDate.Value, .Attivo = Enabled, .Note = Invoices.Count & " fatture inviate", .Utente = code,
            .DataCreazione = Service.ActivationDate.Value, .DataModifica = LastChange}}}
    End Function

    Public Sub AddLog(code As String, service As String, fileName As String, idSdi As Long, message As String)
        Logs.Add(New Hub.ElectronicInvoiceLog With {.Id = Guid.NewGuid().ToString(), .IdCustomer = IdCliente, .CustomerCode = code,
            .IdSdi = idSdi, .DateReceivedSdi = If(idSdi = 0, CType(Nothing, Date?), Date.Now), .ServiceHub = service,
            .UniqueFileName = fileName, .ClientRequest = service, .Message = message, .[Date] = Date.Now})
    End Sub
End Class

''' <summary>
''' One invoice sent through the hub, with its outcome and the addresses it is to be e-mailed to.
''' </summary>
Public Class SentInvoice
    Public Invoice As Hub.ElectronicInvoice
    Public EmailAddresses As String()
End Class
