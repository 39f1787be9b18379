' A COM-visible data holder for one electronic invoice record. The overloaded constructor copies
' each field of the web service's ElectronicInvoice into a flat property. Several fields go
' through the Utils helpers with a fallback: 1/1/1900 for dates, an empty string for two
' identifiers and 0 for the two email counters. COM clients can instead use the parameterless
' constructor and set the properties themselves.
Imports FatturaPaDtoNetCOM.Utils

''' <summary>
''' The three GUID constants fix the class, interface and events identities that COM clients
''' register against. Changing any of them makes already-compiled clients lose track of this type.
''' </summary>
<ComClass(DorvoRoDocHub_ElectronicInvoice.ClassId, DorvoRoDocHub_ElectronicInvoice.InterfaceId, DorvoRoDocHub_ElectronicInvoice.EventsId)>
Public Class DorvoRoDocHub_ElectronicInvoice

    Public Const ClassId As String = "83E78A0B-9283-4610-B1F0-B15D62D8112C"
    Public Const InterfaceId As String = "6CDD4631-0FA5-4FEB-BBB5-23F1ABDF6285"
    Public Const EventsId As String = "72325D2A-F53C-4BCC-9DC8-0B70635FC55D"

    ''' <summary>
    ''' These identifiers, storage keys and file names are copied from the service object with no
    ''' conversion, except for the cases noted in the constructor.
    ''' </summary>
    Public Property Id As String
    Public Property IdSdi As String
    ''' <summary>
    ''' Filled from the service with 1/1/1900 as the fallback, so callers can test for that date
    ''' instead of an empty value.
    ''' </summary>
    Public Property DataRicezioneSdi As Date
    Public Property IdCliente As Integer
    Public Property IdServizioCliente As String
    Public Property IdServizio As Integer
    Public Property IdPacchetto As String
    Public Property HashZip As String
    Public Property PercorsoLocale As String
    Public Property KeyS3 As String
    Public Property NomeFileOriginaleZip As String
    Public Property NomeFileUIDZip As String
    Public Property NomeFileOriginaleFatturaPA As String
    Public Property NomeFileUIDFatturaPA As String

    ''' <summary>
    ''' ProgressivoInvio
    ''' </summary>
    Public Property ProgressivoInvio As String

    ''' <summary>
    ''' FormatoTrasmissione
    ''' </summary>
    Public Property FormatoTrasmissione As String

    ''' <summary>
    ''' CodiceTrasmittente
    ''' </summary>
    Public Property CodiceTrasmittente As String

    ''' <summary>
    ''' CodicePaeseTrasmittente
    ''' </summary>
    Public Property CodicePaeseTrasmittente As String

    ''' <summary>
    ''' ContattiTrasmittente
    ''' </summary>
    Public Property ContattiTrasmittente As String

    ''' <summary>
    ''' AnagraficaTrasmittente
    ''' </summary>
    Public Property AnagraficaTrasmittente As String

    ''' <summary>
    ''' CodiceDestinatario
    ''' </summary>
    Public Property CodiceDestinatario As String

    ''' <summary>
    ''' AnagraficaDestinatario
    ''' </summary>
    Public Property AnagraficaDestinatario As String

    ''' <summary>
    ''' PartitaIvaDestinatario 
    ''' </summary>
    Public Property PartitaIvaDestinatario As String

    ''' <summary>
    ''' CodiceFiscaleDestinatario 
    ''' </summary>
    Public Property CodiceFiscaleDestinatario As String


    ''' <summary>
    ''' PartitaIva del prestatore 
    ''' </summary>
    Public Property PartitaIvaPrestatore As String

    ''' <summary>
    ''' Codice Fiscale del prestatore 
    ''' </summary>
    Public Property CodiceFiscalePrestatore As String

    ''' <summary>
    ''' Denominazione Prestatore
    ''' </summary>
    Public Property DenominazionePrestatore As String

    ''' <summary>
    ''' NumeroFattura
    ''' </summary>
    Public Property NumeroFattura As String

    ''' <summary>
    ''' DataFattura
    ''' </summary>
    Public Property DataFattura As String

    ''' <summary>
    ''' Date: rifrimento temporale della fattura
    ''' </summary>
    Public Property [Date] As Date

    ''' <summary>
    ''' Id Pacchetto di versamento
    ''' </summary>
    Public Property IdPdV As String

    ''' <summary>
    ''' Uses the same 1/1/1900 fallback as the other dates from the service.
    ''' </summary>
    Public Property DatePdv As Date

    Public Property IdRdV As String

    Public Property DataRdV As Date

    ''' <summary>
    ''' Data del pacchetto di archiviazione
    ''' </summary>
    Public Property DataPdA As DateTime

    ''' <summary>
    ''' Stato della coservazione
    ''' </summary>
    Public Property StatoConservazione As Integer

    ''' <summary>
    ''' Holds the ToString text of the source status value. If the source is a plain integer, this
    ''' is just its digits, such as "3".
    ''' </summary>
    Public Property StatoConservazione_Desc As String

    Public Property IdEsito As String

    ''' <summary>
    ''' Data dell'esito
    ''' </summary>
    Public Property DataEsito As Date

    ''' <summary>
    ''' Messaggio dell'esito
    ''' </summary>
    Public Property MessaggioEsito As String

    ''' <summary>
    ''' Falls back to an empty string rather than being copied as-is like most other strings.
    ''' </summary>
    Public Property IdSdiEsito As String

    ''' <summary>
    ''' KeyS3 del file dell'esito
    ''' </summary>
    Public Property KeyS3Esito As String

    Public Property NomeFileEsito As String

    ''' <summary>
    ''' Tipo Messaggio Esito
    ''' </summary>
    Public Property TipoMessaggioEsito As Integer

    Public Property TipoMessaggioEsito_Desc As String

    ''' <summary>
    ''' InvioIdUtente 
    ''' </summary>
    Public Property InvioIdUtente As String

    ''' <summary>
    ''' InvioCodiceFiscale
    ''' </summary>
    Public Property InvioCodiceFiscale As String

    ''' <summary>
    ''' InvioApplicatione
    ''' </summary>
    Public Property InvioApplicatione As String

    ''' <summary>
    ''' Per vedere se la fattura è stata importata
    ''' </summary>
    Public Property IsImported As Boolean

    ''' <summary>
    ''' Defaults to 0 through NullToInt when the service gives no value.
    ''' </summary>
    Public Property SendEmail As Integer

    Public Property EmailErrors As Integer

    ''' <summary>
    ''' COM creation needs this public parameterless constructor. Properties left unset keep .NET
    ''' defaults: Nothing for strings, 0 for integers and Date.MinValue for dates, not the 1/1/1900
    ''' used by the copying constructor.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Richeide le info della fattura dal prodottoZ
    ''' </summary>
    ''' <param name="p">Oggetto ElectronicInvoice preso dal webService</param>
    Public Sub New(ByVal p As FatturaPaWS.DorvoRoDocHubWS.ElectronicInvoice)
        ' p must not be Nothing, because every line reads a member of it.
        Me.Id = p.Id
        ' IdSdi and IdServizioCliente are stored as text through ToString, whatever type the
        ' service uses.
        Me.IdSdi = p.IdSdi.ToString
        ' For example, if the service omits DataRicezioneSdi, NullToDate is given #1/1/1900#, and
        ' that is the date meant to be stored.
        Me.DataRicezioneSdi = NullToDate(p.DataRicezioneSdi, #1/1/1900#)
        Me.IdCliente = p.IdCliente
        Me.IdServizioCliente = p.IdServizioCliente.ToString
        Me.IdServizio = p.IdServizio
        ' IdPacchetto and IdSdiEsito are the only strings passed through NullToString. The rest
        ' are assigned directly, so whatever the service holds is kept.
        Me.IdPacchetto = NullToString(p.IdPacchetto, "")
        Me.HashZip = p.HashZip
        Me.PercorsoLocale = p.PercorsoLocale
        Me.KeyS3 = p.KeyS3
        Me.NomeFileOriginaleZip = p.NomeFileOriginaleZip
        Me.NomeFileUIDZip = p.NomeFileUIDZip
        Me.NomeFileOriginaleFatturaPA = p.NomeFileOriginaleFatturaPA
        Me.NomeFileUIDFatturaPA = p.NomeFileUIDFatturaPA
        Me.ProgressivoInvio = p.ProgressivoInvio
        Me.FormatoTrasmissione = p.FormatoTrasmissione
        Me.CodiceTrasmittente = p.CodiceTrasmittente
        Me.CodicePaeseTrasmittente = p.CodicePaeseTrasmittente
        Me.ContattiTrasmittente = p.ContattiTrasmittente
        Me.AnagraficaTrasmittente = p.AnagraficaTrasmittente
        Me.CodiceDestinatario = p.CodiceDestinatario
        Me.AnagraficaDestinatario = p.AnagraficaDestinatario
        Me.PartitaIvaDestinatario = p.PartitaIvaDestinatario
        Me.CodiceFiscaleDestinatario = p.CodiceFiscaleDestinatario
        Me.PartitaIvaPrestatore = p.PartitaIvaPrestatore
        Me.CodiceFiscalePrestatore = p.CodiceFiscalePrestatore
        Me.DenominazionePrestatore = p.DenominazionePrestatore
        Me.NumeroFattura = p.NumeroFattura
        Me.DataFattura = p.DataFattura
        ' Unlike the other date fields, Date gets no fallback and takes the source value directly.
        Me.Date = p.Date
        Me.IdPdV = p.IdPdV
        Me.DatePdv = NullToDate(p.DatePdv, #1/1/1900#)
        Me.IdRdV = p.IdRdV
        Me.DataRdV = NullToDate(p.DataRdV, #1/1/1900#)
        ' DataPdA is declared as DateTime, which is the same type as Date in Visual Basic, so the
        ' same helper applies.
        Me.DataPdA = NullToDate(p.DataPdA, #1/1/1900#)
        Me.StatoConservazione = p.StatoConservazione
        ' Reads the same source as the line above, so the number and its text always come from one
        ' value.
        Me.StatoConservazione_Desc = p.StatoConservazione.ToString
        Me.IdEsito = p.IdEsito
        Me.DataEsito = NullToDate(p.DataEsito, #1/1/1900#)
        Me.MessaggioEsito = p.MessaggioEsito
        Me.IdSdiEsito = NullToString(p.IdSdiEsito, "")
        Me.KeyS3Esito = p.KeyS3Esito
        Me.NomeFileEsito = p.NomeFileEsito
        Me.TipoMessaggioEsito = p.TipoMessaggioEsito
        ' Derived the same way as StatoConservazione_Desc, from the message-type value just
        ' copied.
        Me.TipoMessaggioEsito_Desc = p.TipoMessaggioEsito.ToString
        Me.InvioIdUtente = p.InvioIdUtente
        Me.InvioCodiceFiscale = p.InvioCodiceFiscale
        Me.InvioApplicatione = p.InvioApplicatione
        Me.IsImported = p.IsImported
        ' Both email counters fall back to 0, so a missing value reads the same as zero.
        Me.SendEmail = NullToInt(p.SendEmail, 0)
        Me.EmailErrors = NullToInt(p.EmailErrors, 0)
    End Sub

End Class
