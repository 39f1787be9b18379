' Wraps invoice log, outcome and invoice results from the DorvoRoDocHubWS web service in
' COM-visible classes that COM clients can create and read. Each response class turns the
' service's ResultCode into the ResultOk flag and copies ResultMessage. It then builds its array
' by passing every service item to the matching item class's constructor, which copies the fields
' one by one. Item classes turn some identifiers into strings and pass some dates to
' Utils.NullToDate with 1/1/1900 as the second argument.
Imports FatturaPaWS
Imports System.Runtime.InteropServices

#Region "Log"

''' <summary>
''' ComClassAttribute exposes the class to COM under these three GUIDs, so the constants must stay
''' unchanged once clients have registered against them.
''' </summary>
<ComClass(DorvoRoDocHub_ElectronicInvoiceLog.ClassId, DorvoRoDocHub_ElectronicInvoiceLog.InterfaceId, DorvoRoDocHub_ElectronicInvoiceLog.EventsId)> _
Public Class DorvoRoDocHub_ElectronicInvoiceLog
    ''' <summary>
    ''' Each class has its own distinct set of GUIDs. Copying a set from another class would make
    ''' the two collide in COM registration.
    ''' </summary>
    Public Const ClassId As String = "126DDAA6-FBE6-4FF2-A806-080C5C84220A"
    Public Const InterfaceId As String = "7D387D3F-107F-4FEA-86E8-74F71A116DCB"
    Public Const EventsId As String = "56B580F8-B6CD-45B9-BC6B-369C22F20EA9"

    Property Id As String
    Property IdCustomer As Integer
    Property CustomerCode As String

    Property IdSdi As String
    Property DateReceivedSdi As Date
    Property ServiceHub As String
    Property UniqueFileName As String
    Property ClientRequest As String

    Property Message As String
    ''' <summary>
    ''' Brackets are needed because Date is a Visual Basic keyword. COM clients still see the member
    ''' as plain Date.
    ''' </summary>
    Property [Date] As Date

    ''' <summary>
    ''' COM can only create a class that has a public parameterless constructor. This one leaves
    ''' every property at its default, so Nothing for strings and arrays.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Copies the service object field by field. Changing the service type means editing this list
    ''' by hand.
    ''' </summary>
    Public Sub New(p As DorvoRoDocHubWS.ElectronicInvoiceLog)
        Me.Id = p.Id
        Me.IdCustomer = p.IdCustomer
        Me.CustomerCode = p.CustomerCode

        Me.IdSdi = p.IdSdi.ToString
        ' 1/1/1900 is what callers get back from Utils.NullToDate here, so code reading
        ' DateReceivedSdi may compare against that date.
        Me.DateReceivedSdi = Utils.NullToDate(p.DateReceivedSdi, #1/1/1900#)
        Me.ServiceHub = p.ServiceHub
        Me.UniqueFileName = p.UniqueFileName
        Me.ClientRequest = p.ClientRequest

        Me.Message = p.Message
        Me.Date = p.Date
    End Sub

End Class

<ComClass(DorvoRoDocHub_ElectronicInvoiceLogResponse.ClassId, DorvoRoDocHub_ElectronicInvoiceLogResponse.InterfaceId, DorvoRoDocHub_ElectronicInvoiceLogResponse.EventsId)> _
Public Class DorvoRoDocHub_ElectronicInvoiceLogResponse
    Public Const ClassId As String = "34C0D5A9-1453-48B1-9AED-ABFFC755828D"
    Public Const InterfaceId As String = "9C4C701E-05F7-48C9-B952-5A1F6550FB6F"
    Public Const EventsId As String = "70791021-BBD1-4D5C-AF6F-91398DD9D122"

    Property ResultOk As Boolean
    Property ResultMessage As String

    Property ElectronicInvoiceLogs As DorvoRoDocHub_ElectronicInvoiceLog()

    Public Sub New()
    End Sub

    Public Sub New(p As DorvoRoDocHubWS.ElectronicInvoiceLogResponse)
        ' ResultOk is True only for ResultCode.Success. Every other code becomes False, and the detail
        ' is left to ResultMessage.
        Me.ResultOk = p.ResultCode = DorvoRoDocHubWS.ResultCode.Success
        Me.ResultMessage = p.ResultMessage

        ' ReDim to Length - 1 sizes the array to match the source. For zero items it becomes ReDim
        ' (-1), an empty array, and the loop below does not run. The source array is expected to
        ' be present.
        ReDim Me.ElectronicInvoiceLogs(p.ElectronicInvoiceLogs.Length - 1)
        For i = 0 To p.ElectronicInvoiceLogs.Length - 1
            Me.ElectronicInvoiceLogs(i) = New DorvoRoDocHub_ElectronicInvoiceLog(p.ElectronicInvoiceLogs(i))
        Next
    End Sub

End Class

#End Region

#Region "Outcomes"

<ComClass(DorvoRoDocHub_ElectronicInvoiceOutcome.ClassId, DorvoRoDocHub_ElectronicInvoiceOutcome.InterfaceId, DorvoRoDocHub_ElectronicInvoiceOutcome.EventsId)> _
Public Class DorvoRoDocHub_ElectronicInvoiceOutcome
    Public Const ClassId As String = "779964D3-E542-4D4C-9EF2-5E9FF96652AF"
    Public Const InterfaceId As String = "4D6A6AF7-444A-4C62-9511-49CB4957230D"
    Public Const EventsId As String = "A08E39C4-7DC9-4A7D-84ED-F54B37FA13B7"

    Property Id As String

    Property IdTransazione As String
    Property IdCliente As Integer
    Property IdSdi As String
    Property IsImported As Boolean
    Property DataCreazione As Date

    Property IdSdiEsito As String
    Property TipoMessaggio As Integer
    Property TipoMessaggio_Desc As String
    Property DescrizioneMessaggio As String
    Property NomeFile As String
    Property KeyS3 As String
    Property Codice As String
    Property Descrizione As String
    Property IdPdV As String
    Property DataPdV As Date
    Property IdRdV As String
    Property DataRdV As Date
    Property DataPdA As Date
    Property StatoConservazione As Integer
    Property StatoConservazione_Desc As String

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Copies an outcome from the service. TipoMessaggio and StatoConservazione are each stored
    ''' twice, as a number and as text.
    ''' </summary>
    Public Sub New(p As DorvoRoDocHubWS.ElectronicInvoiceOutcome)
        Me.Id = p.Id
        Me.IdTransazione = p.IdTransazione
        Me.IdCliente = p.IdCliente
        Me.IdSdi = p.IdSdi.ToString
        Me.IsImported = p.IsImported
        Me.DataCreazione = p.DataCreazione

        Me.IdSdiEsito = p.IdSdiEsito.ToString
        Me.TipoMessaggio = p.TipoMessaggio
        ' If TipoMessaggio is an enum, ToString gives the member name here while the Integer
        ' property above keeps the numeric value. Changing the source type to a plain number would
        ' make both carry the same digits.
        Me.TipoMessaggio_Desc = p.TipoMessaggio.ToString
        Me.DescrizioneMessaggio = p.DescrizioneMessaggio
        Me.NomeFile = p.NomeFile
        Me.KeyS3 = p.KeyS3
        Me.Codice = p.Codice
        Me.Descrizione = p.Descrizione
        Me.IdPdV = p.IdPdV
        ' The three preservation dates, DataPdV, DataRdV and DataPdA, all use the same 1/1/1900
        ' argument as the log date.
        Me.DataPdV = Utils.NullToDate(p.DataPdV, #1/1/1900#)
        Me.IdRdV = p.IdRdV
        Me.DataRdV = Utils.NullToDate(p.DataRdV, #1/1/1900#)
        Me.DataPdA = Utils.NullToDate(p.DataPdA, #1/1/1900#)
        Me.StatoConservazione = p.StatoConservazione
        ' Same pairing as TipoMessaggio: a numeric code in StatoConservazione and its ToString
        ' text in StatoConservazione_Desc.
        Me.StatoConservazione_Desc = p.StatoConservazione.ToString
    End Sub

End Class

<ComClass(DorvoRoDocHub_ElectronicInvoiceOutcomeResponse.ClassId, DorvoRoDocHub_ElectronicInvoiceOutcomeResponse.InterfaceId, DorvoRoDocHub_ElectronicInvoiceOutcomeResponse.EventsId)> _
Public Class DorvoRoDocHub_ElectronicInvoiceOutcomeResponse
    Public Const ClassId As String = "E4B6BA35-F101-4D01-9912-E1BFF189DFB9"
    Public Const InterfaceId As String = "C523660A-417D-4F32-B5F3-C517042CC4B3"
    Public Const EventsId As String = "1BA7474A-1FDE-40A9-8611-18043C92A280"

    Property ResultOk As Boolean
    Property ResultMessage As String

    Property ElectronicInvoiceOutcomes As DorvoRoDocHub_ElectronicInvoiceOutcome()

    Public Sub New()
    End Sub

    Public Sub New(p As DorvoRoDocHubWS.ElectronicInvoiceOutcomeResponse)
        Me.ResultOk = p.ResultCode = DorvoRoDocHubWS.ResultCode.Success
        Me.ResultMessage = p.ResultMessage

        ' Same sizing as the log response. For example, three service outcomes give ReDim (2), so
        ' indexes 0 to 2 are filled in order.
        ReDim Me.ElectronicInvoiceOutcomes(p.ElectronicInvoiceOutcomes.Length - 1)
        For i = 0 To p.ElectronicInvoiceOutcomes.Length - 1
            Me.ElectronicInvoiceOutcomes(i) = New DorvoRoDocHub_ElectronicInvoiceOutcome(p.ElectronicInvoiceOutcomes(i))
        Next
    End Sub

End Class

#End Region

#Region "Invoice"

<ComClass(DorvoRoDocHub_ElectronicInvoiceResponse.ClassId, DorvoRoDocHub_ElectronicInvoiceResponse.InterfaceId, DorvoRoDocHub_ElectronicInvoiceResponse.EventsId)> _
Public Class DorvoRoDocHub_ElectronicInvoiceResponse
    Public Const ClassId As String = "D117DE96-35C7-43CF-97E1-E0320EC33D16"
    Public Const InterfaceId As String = "962740E7-AB77-4253-86A9-7F83F0DC7B3F"
    Public Const EventsId As String = "23B5BFEB-2F90-4D11-A59A-020DDE85F167"

    Property ResultOk As Boolean
    Property ResultMessage As String

    Property ElectronicInvoices As DorvoRoDocHub_ElectronicInvoice()

    ''' <summary>
    ''' Holds the single consumption object for the whole response, not one per invoice.
    ''' </summary>
    Property CustomerDataConsumption As DorvoRoDocHub_CustomerDataConsumption

    Public Sub New()
    End Sub

    Public Sub New(p As DorvoRoDocHubWS.ElectronicInvoiceResponse)
        Me.ResultOk = p.ResultCode = DorvoRoDocHubWS.ResultCode.Success
        Me.ResultMessage = p.ResultMessage

        ' One DorvoRoDocHub_ElectronicInvoice is built per service invoice, in the same order as
        ' the source array.
        ReDim Me.ElectronicInvoices(p.ElectronicInvoices.Length - 1)
        For i = 0 To p.ElectronicInvoices.Length - 1
            Me.ElectronicInvoices(i) = New DorvoRoDocHub_ElectronicInvoice(p.ElectronicInvoices(i))
        Next

        ' The consumption data is wrapped once per response, not per invoice. It comes only when
        ' it was asked for; otherwise the property stays Nothing.
        If p.CustomerDataConsumption IsNot Nothing Then Me.CustomerDataConsumption = New DorvoRoDocHub_CustomerDataConsumption(p.CustomerDataConsumption)
    End Sub

End Class

#End Region
