' Implements the IFatturaPassivaPA service contract as a WCF client. Each public method passes its
' arguments straight to the channel that ClientBase builds for the chosen endpoint, and returns
' whatever the service sends back. Nothing is checked, cached or converted here. Nulls, empty
' arrays and Nothing dates reach the serializer as given, and service faults, timeouts and
' communication errors reach the caller as exceptions. Most earlier operations send a customer
' code plus password bytes on every call, while most later ones take a single Auth object. The
' constructors only decide which endpoint configuration, address or binding the channel uses.
Imports System.ServiceModel

Namespace DorvoRoWS

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, so to inspect a call, break
    ''' in the caller or examine the messages.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class FatturaPassivaPAClient
        Inherits System.ServiceModel.ClientBase(Of FatturaPaWS.DorvoRoWS.IFatturaPassivaPA)
        Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA

        ''' <summary>
        ''' Uses the endpoint for this contract found in the application configuration; ClientBase
        ''' throws if none matches, or if several match and none is chosen by name.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Selects the configuration endpoint element whose name equals endpointConfigurationName,
        ''' so the string must match the config file exactly.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub

        ''' <summary>
        ''' Binding and behaviors come from the named endpoint, but its address is replaced by
        ''' remoteAddress, which must parse as an absolute URI.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Same as the string overload, but an EndpointAddress can also carry an identity and
        ''' headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub

        ''' <summary>
        ''' Needs no configuration: the binding and address given here define the endpoint
        ''' completely.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub

        ''' <summary>
        ''' Channel is created from the endpoint chosen at construction and opened on first use. If
        ''' a call faults the client, later calls on this instance fail, so create a new instance
        ''' instead of retrying on it.
        ''' </summary>
        Public Function Contatto(ByVal codiceCliente As String, ByVal passwordServizi() As Byte) As Boolean Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.Contatto
            Return MyBase.Channel.Contatto(codiceCliente, passwordServizi)
        End Function

        ''' <summary>
        ''' Takes the same customer code and password pair as Contatto and returns the service's
        ''' string unchanged.
        ''' </summary>
        Public Function GetVersion(ByVal codiceCliente As String, ByVal passwordServizi() As Byte) As String Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetVersion
            Return MyBase.Channel.GetVersion(codiceCliente, passwordServizi)
        End Function

        ''' <summary>
        ''' passwordServizi is a byte array and is serialized as binary content in every request
        ''' that carries it; it is not hashed or altered here.
        ''' </summary>
        Public Function GetAutorizzazioni(ByVal codiceCliente As String, ByVal passwordServizi() As Byte) As FatturaPaWS.DorvoRoWS.Autorizzazione Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetAutorizzazioni
            Return MyBase.Channel.GetAutorizzazioni(codiceCliente, passwordServizi)
        End Function

        ''' <summary>
        ''' The result is the deserialized array exactly as received; this method does not replace a
        ''' missing array with an empty one.
        ''' </summary>
        Public Function GetFatture(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String) As FatturaPaWS.DorvoRoWS.DatiFattura() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetFatture
            Return MyBase.Channel.GetFatture(codiceCliente, passwordServizi, codiceUfficio)
        End Function

        ''' <summary>
        ''' The GetFattureRequest object is forwarded as given, including Nothing.
        ''' </summary>
        Public Function GetFattureParam(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal request As FatturaPaWS.DorvoRoWS.GetFattureRequest) As FatturaPaWS.DorvoRoWS.DatiFattura() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetFattureParam
            Return MyBase.Channel.GetFattureParam(codiceCliente, passwordServizi, codiceUfficio, request)
        End Function

        ''' <summary>
        ''' Both bounds are Nullable(Of Date), so Nothing leaves a bound unset instead of sending a
        ''' date. End needs brackets because it is a VB keyword.
        ''' </summary>
        Public Function GetFattureFilter(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal start As System.Nullable(Of Date), ByVal [end] As System.Nullable(Of Date), ByVal request As FatturaPaWS.DorvoRoWS.GetFattureRequest) As FatturaPaWS.DorvoRoWS.DatiFattura() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetFattureFilter
            Return MyBase.Channel.GetFattureFilter(codiceCliente, passwordServizi, codiceUfficio, start, [end], request)
        End Function

        ''' <summary>
        ''' GetFattura and GetFatturaDisinbustata take identical arguments and return the same
        ''' Fattura type; they differ only in which operation is invoked.
        ''' </summary>
        Public Function GetFattura(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long) As FatturaPaWS.DorvoRoWS.Fattura Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetFattura
            Return MyBase.Channel.GetFattura(codiceCliente, passwordServizi, codiceUfficio, idSdi)
        End Function

        Public Function GetFatturaDisinbustata(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long) As FatturaPaWS.DorvoRoWS.Fattura Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetFatturaDisinbustata
            Return MyBase.Channel.GetFatturaDisinbustata(codiceCliente, passwordServizi, codiceUfficio, idSdi)
        End Function

        ''' <summary>
        ''' The outcome arrives as raw bytes. Note that idEsito is a String while idSdi is a Long.
        ''' </summary>
        Public Function GetEsito(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal idEsito As String) As Byte() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetEsito
            Return MyBase.Channel.GetEsito(codiceCliente, passwordServizi, codiceUfficio, idSdi, idEsito)
        End Function

        ''' <summary>
        ''' The nine arguments go out in the interface's order. numeroProtocollo and
        ''' numeroRegistrazione are both strings, and the two dates share one type, so swapping them
        ''' compiles but sends the wrong data.
        ''' </summary>
        Public Sub SetProtocollo(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal numeroProtocollo As String, ByVal dataProtocollo As System.Nullable(Of Date), ByVal numeroRegistrazione As String, ByVal dataRegistrazione As System.Nullable(Of Date)) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetProtocollo
            MyBase.Channel.SetProtocollo(codiceCliente, passwordServizi, codiceUfficio, idSdi, numeroFattura, numeroProtocollo, dataProtocollo, numeroRegistrazione, dataRegistrazione)
        End Sub

        ''' <summary>
        ''' Same as SetProtocollo, with sezionale added as the final argument.
        ''' </summary>
        Public Sub SetProtocolloSezionale(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal numeroProtocollo As String, ByVal dataProtocollo As System.Nullable(Of Date), ByVal numeroRegistrazione As String, ByVal dataRegistrazione As System.Nullable(Of Date), ByVal sezionale As String) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetProtocolloSezionale
            MyBase.Channel.SetProtocolloSezionale(codiceCliente, passwordServizi, codiceUfficio, idSdi, numeroFattura, numeroProtocollo, dataProtocollo, numeroRegistrazione, dataRegistrazione, sezionale)
        End Sub

        ''' <summary>
        ''' Carries only the protocol number and date; no registration fields are sent.
        ''' </summary>
        Public Sub SetDatiProtocollo(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal numeroProtocollo As String, ByVal dataProtocollo As System.Nullable(Of Date)) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetDatiProtocollo
            MyBase.Channel.SetDatiProtocollo(codiceCliente, passwordServizi, codiceUfficio, idSdi, numeroFattura, numeroProtocollo, dataProtocollo)
        End Sub

        ''' <summary>
        ''' Unlike SetDatiProtocollo, it takes no numeroFattura, only the idSdi with a protocol
        ''' number and date.
        ''' </summary>
        Public Sub SetDatiProtocolloLottoIntero(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroProtocollo As String, ByVal dataProtocollo As System.Nullable(Of Date)) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetDatiProtocolloLottoIntero
            MyBase.Channel.SetDatiProtocolloLottoIntero(codiceCliente, passwordServizi, codiceUfficio, idSdi, numeroProtocollo, dataProtocollo)
        End Sub

        ''' <summary>
        ''' Carries the registration fields plus sezionale, but no protocol fields.
        ''' </summary>
        Public Sub SetDatiRegistrazione(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal numeroRegistrazione As String, ByVal dataRegistrazione As System.Nullable(Of Date), ByVal sezionale As String) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetDatiRegistrazione
            MyBase.Channel.SetDatiRegistrazione(codiceCliente, passwordServizi, codiceUfficio, idSdi, numeroFattura, numeroRegistrazione, dataRegistrazione, sezionale)
        End Sub

        ''' <summary>
        ''' esitoCommittente must be a TipoEsitoCommittenteEnum value; note is free text passed as
        ''' is.
        ''' </summary>
        Public Sub CreaEsitoCommittente(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal esitoCommittente As FatturaPaWS.DorvoRoWS.TipoEsitoCommittenteEnum, ByVal note As String) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.CreaEsitoCommittente
            MyBase.Channel.CreaEsitoCommittente(codiceCliente, passwordServizi, codiceUfficio, idSdi, esitoCommittente, note)
        End Sub

        ''' <summary>
        ''' Same as CreaEsitoCommittente, with numeroFattura added before the outcome.
        ''' </summary>
        Public Sub CreaEsitoCommittenteSingolaFattura(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal esitoCommittente As FatturaPaWS.DorvoRoWS.TipoEsitoCommittenteEnum, ByVal note As String) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.CreaEsitoCommittenteSingolaFattura
            MyBase.Channel.CreaEsitoCommittenteSingolaFattura(codiceCliente, passwordServizi, codiceUfficio, idSdi, numeroFattura, esitoCommittente, note)
        End Sub

        ''' <summary>
        ''' Returns nothing, so an exception is the only sign of failure.
        ''' </summary>
        Public Sub ResetData(ByVal codiceCliente As String, ByVal passwordServizi() As Byte) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.ResetData
            MyBase.Channel.ResetData(codiceCliente, passwordServizi)
        End Sub

        ''' <summary>
        ''' newstate is a free-form string that is not checked here; the Boolean is whatever the
        ''' service reports.
        ''' </summary>
        Public Function SetStatePassiveElectronicInvoice(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal idSdi As Long, ByVal newstate As String) As Boolean Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetStatePassiveElectronicInvoice
            Return MyBase.Channel.SetStatePassiveElectronicInvoice(codiceCliente, passwordServizi, idSdi, newstate)
        End Function

        ''' <summary>
        ''' Returns the state list as the service sends it.
        ''' </summary>
        Public Function GetStatesPassiveElectronicInvoice(ByVal codiceCliente As String, ByVal passwordServizi() As Byte) As FatturaPaWS.DorvoRoWS.ElectronicInvoiceState() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetStatesPassiveElectronicInvoice
            Return MyBase.Channel.GetStatesPassiveElectronicInvoice(codiceCliente, passwordServizi)
        End Function

        ''' <summary>
        ''' The whole zip goes as one byte array in a single message, so the binding's message-size
        ''' settings limit how large it can be. GetUploadLimits reports the service's own limits.
        ''' </summary>
        Public Function SetUploadImport(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal zipFile() As Byte) As FatturaPaWS.DorvoRoWS.PassiveInvoiceUploadResponse Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetUploadImport
            Return MyBase.Channel.SetUploadImport(codiceCliente, passwordServizi, zipFile)
        End Function

        ''' <summary>
        ''' Uses customerCode and servicePassword where neighbouring methods use Italian names.
        ''' uploadId is Nullable(Of Guid), so Nothing sends no id. statesToInclude is forwarded as
        ''' given.
        ''' </summary>
        Public Function GetStateImport(ByVal customerCode As String, ByVal servicePassword() As Byte, ByVal uploadId As System.Nullable(Of System.Guid), ByVal statesToInclude() As FatturaPaWS.DorvoRoWS.ePassiveInvoiceUploadState) As FatturaPaWS.DorvoRoWS.PassiveInvoiceUploadResponse() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetStateImport
            Return MyBase.Channel.GetStateImport(customerCode, servicePassword, uploadId, statesToInclude)
        End Function

        ''' <summary>
        ''' Returns the limit object unchanged.
        ''' </summary>
        Public Function GetUploadLimits(ByVal codiceCliente As String, ByVal passwordServizi() As Byte) As FatturaPaWS.DorvoRoWS.PassiveInvoiceUploadLimit Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetUploadLimits
            Return MyBase.Channel.GetUploadLimits(codiceCliente, passwordServizi)
        End Function

        ''' <summary>
        ''' Sends the ElectronicInvoiceFilterPdf as given and returns the service's response object.
        ''' </summary>
        Public Function GetElectronicInvoiceToPdf(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal paramFilter As FatturaPaWS.DorvoRoWS.ElectronicInvoiceFilterPdf) As FatturaPaWS.DorvoRoWS.ElectronicInvoicePdfResponse Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetElectronicInvoiceToPdf
            Return MyBase.Channel.GetElectronicInvoiceToPdf(codiceCliente, passwordServizi, paramFilter)
        End Function

        ''' <summary>
        ''' Returns the same DatiFattura array type as GetFatture, but credentials travel inside one
        ''' Auth object.
        ''' </summary>
        Public Function GetElectronicInvoices(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal paramFilter As FatturaPaWS.DorvoRoWS.GetElectronicInvoicesFilter) As FatturaPaWS.DorvoRoWS.DatiFattura() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetElectronicInvoices
            Return MyBase.Channel.GetElectronicInvoices(auth, paramFilter)
        End Function

        ''' <summary>
        ''' Auth is the only argument; the array comes back as received.
        ''' </summary>
        Public Function GetStatesDataProcessingPassiveElectronicInvoice(ByVal auth As FatturaPaWS.DorvoRoWS.Auth) As FatturaPaWS.DorvoRoWS.ElectronicInvoiceStateDataProcessing() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetStatesDataProcessingPassiveElectronicInvoice
            Return MyBase.Channel.GetStatesDataProcessingPassiveElectronicInvoice(auth)
        End Function

        ''' <summary>
        ''' One newStateDataProcessing string goes with the whole idSdiList array in a single call.
        ''' </summary>
        Public Function SetStatesDataProcessingPassiveElectronicInvoice(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal idSdiList() As Long, ByVal newStateDataProcessing As String) As Boolean Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetStatesDataProcessingPassiveElectronicInvoice
            Return MyBase.Channel.SetStatesDataProcessingPassiveElectronicInvoice(auth, idSdiList, newStateDataProcessing)
        End Function

        ''' <summary>
        ''' Takes a string array of ids and returns raw bytes.
        ''' </summary>
        Public Function GetRapportoVersamentoUA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal listaIdRdV() As String) As Byte() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetRapportoVersamentoUA
            Return MyBase.Channel.GetRapportoVersamentoUA(codiceCliente, passwordServizi, listaIdRdV)
        End Function

        ''' <summary>
        ''' After the password come two string arrays and six strings. Their order must match the
        ''' interface, because the types cannot catch a mix-up.
        ''' </summary>
        Public Function GetPacchettoDistribuzioneUA(ByVal codiceCliente As String, ByVal passwordServizi() As Byte, ByVal listaIdFattura() As String, ByVal listaIdEsito() As String, ByVal nomeUtente As String, ByVal cognomeUtente As String, ByVal codiceFiscalePaese As String, ByVal codiceFiscale As String, ByVal partitaIvaPaese As String, ByVal partitaIva As String) As Byte() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetPacchettoDistribuzioneUA
            Return MyBase.Channel.GetPacchettoDistribuzioneUA(codiceCliente, passwordServizi, listaIdFattura, listaIdEsito, nomeUtente, cognomeUtente, codiceFiscalePaese, codiceFiscale, partitaIvaPaese, partitaIva)
        End Function

        ''' <summary>
        ''' Returns the service's Boolean as is.
        ''' </summary>
        Public Function GetAuthorizationAccountingNotes(ByVal auth As FatturaPaWS.DorvoRoWS.Auth) As Boolean Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetAuthorizationAccountingNotes
            Return MyBase.Channel.GetAuthorizationAccountingNotes(auth)
        End Function

        ''' <summary>
        ''' Returns the same ConfigurationAccountingNotes type that SetConfigurationAccountingNotes
        ''' sends.
        ''' </summary>
        Public Function GetConfigurationAccountingNotes(ByVal auth As FatturaPaWS.DorvoRoWS.Auth) As FatturaPaWS.DorvoRoWS.ConfigurationAccountingNotes Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetConfigurationAccountingNotes
            Return MyBase.Channel.GetConfigurationAccountingNotes(auth)
        End Function

        ''' <summary>
        ''' Returns nothing; failures arrive as exceptions.
        ''' </summary>
        Public Sub SetConfigurationAccountingNotes(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal request As FatturaPaWS.DorvoRoWS.ConfigurationAccountingNotes) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetConfigurationAccountingNotes
            MyBase.Channel.SetConfigurationAccountingNotes(auth, request)
        End Sub

        ''' <summary>
        ''' The request object is forwarded without checks.
        ''' </summary>
        Public Sub SetPassiveInvoiceAccountingNotes(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal param As FatturaPaWS.DorvoRoWS.PassiveInvoiceAccountingNotesRequest) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetPassiveInvoiceAccountingNotes
            MyBase.Channel.SetPassiveInvoiceAccountingNotes(auth, param)
        End Sub

        ''' <summary>
        ''' Sends the AttachmentRequest as is and returns no result.
        ''' </summary>
        Public Sub SetAttachment(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal request As FatturaPaWS.DorvoRoWS.AttachmentRequest) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetAttachment
            MyBase.Channel.SetAttachment(auth, request)
        End Sub

        ''' <summary>
        ''' Returns an array of AttachmentsResponse as received.
        ''' </summary>
        Public Function GetListAttachments(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal request As FatturaPaWS.DorvoRoWS.AttachmentsRequest) As FatturaPaWS.DorvoRoWS.AttachmentsResponse() Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetListAttachments
            Return MyBase.Channel.GetListAttachments(auth, request)
        End Function

        ''' <summary>
        ''' An AttachmentIdentifier selects the file, and DeleteFileAttachment below takes the same
        ''' identifier type.
        ''' </summary>
        Public Function GetFileAttachment(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal request As FatturaPaWS.DorvoRoWS.AttachmentIdentifier) As FatturaPaWS.DorvoRoWS.ElectronicInvoiceResponseFile Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetFileAttachment
            Return MyBase.Channel.GetFileAttachment(auth, request)
        End Function

        ''' <summary>
        ''' Returns nothing, so a failed delete shows only as an exception.
        ''' </summary>
        Public Sub DeleteFileAttachment(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal request As FatturaPaWS.DorvoRoWS.AttachmentIdentifier) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.DeleteFileAttachment
            MyBase.Channel.DeleteFileAttachment(auth, request)
        End Sub

        ''' <summary>
        ''' The parameter is named paramAuth, but it is passed exactly like auth elsewhere.
        ''' </summary>
        Public Sub UpdateAttachmentDescription(ByVal paramAuth As FatturaPaWS.DorvoRoWS.Auth, ByVal param As FatturaPaWS.DorvoRoWS.AttachmentDescriptionRequest) Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.UpdateAttachmentDescription
            MyBase.Channel.UpdateAttachmentDescription(paramAuth, param)
        End Sub

        ''' <summary>
        ''' Returns a single DatiFattura, not an array as the list operations do.
        ''' </summary>
        Public Function GetInvoiceByIdSdi(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal idSdi As Long) As FatturaPaWS.DorvoRoWS.DatiFattura Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetInvoiceByIdSdi
            Return MyBase.Channel.GetInvoiceByIdSdi(auth, idSdi)
        End Function

        ''' <summary>
        ''' GetElectronicInvoicesLegalStorageRdV and GetElectronicInvoicesLegalStoragePdD both
        ''' return FileResponse and differ only in their parameter type.
        ''' </summary>
        Public Function GetElectronicInvoicesLegalStorageRdV(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal param As FatturaPaWS.DorvoRoWS.LegalStorageRdV) As FatturaPaWS.DorvoRoWS.FileResponse Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetElectronicInvoicesLegalStorageRdV
            Return MyBase.Channel.GetElectronicInvoicesLegalStorageRdV(auth, param)
        End Function

        Public Function GetElectronicInvoicesLegalStoragePdD(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal param As FatturaPaWS.DorvoRoWS.LegalStoragePdD) As FatturaPaWS.DorvoRoWS.FileResponse Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetElectronicInvoicesLegalStoragePdD
            Return MyBase.Channel.GetElectronicInvoicesLegalStoragePdD(auth, param)
        End Function

        ''' <summary>
        ''' Returns a StandardResponse; the outcome must be read from that object, because a failure
        ''' reported there raises no exception here.
        ''' </summary>
        Public Function SetRequestLegalStoragePdd(ByVal paramAuth As FatturaPaWS.DorvoRoWS.Auth, ByVal request As FatturaPaWS.DorvoRoWS.LegalStorageRequestPdd) As FatturaPaWS.DorvoRoWS.StandardResponse Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetRequestLegalStoragePdd
            Return MyBase.Channel.SetRequestLegalStoragePdd(paramAuth, request)
        End Function

        ''' <summary>
        ''' Takes only the Auth object and returns the history response unchanged.
        ''' </summary>
        Public Function GetRequestLegalStoragePddHistory(ByVal paramAuth As FatturaPaWS.DorvoRoWS.Auth) As FatturaPaWS.DorvoRoWS.GetRequestLegalStoragePddHistoryResponse Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetRequestLegalStoragePddHistory
            Return MyBase.Channel.GetRequestLegalStoragePddHistory(paramAuth)
        End Function

        ''' <summary>
        ''' Sends an UpdateBodyTotalRequest and returns a StandardResponse as received.
        ''' </summary>
        Public Function SetElectronicInvoiceTotal(ByVal auth As FatturaPaWS.DorvoRoWS.Auth, ByVal param As FatturaPaWS.DorvoRoWS.UpdateBodyTotalRequest) As FatturaPaWS.DorvoRoWS.StandardResponse Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.SetElectronicInvoiceTotal
            Return MyBase.Channel.SetElectronicInvoiceTotal(auth, param)
        End Function

        ''' <summary>
        ''' Takes only paramAuth and returns the status object unchanged.
        ''' </summary>
        Public Function GetServiceDeactivationStatus(ByVal paramAuth As FatturaPaWS.DorvoRoWS.Auth) As FatturaPaWS.DorvoRoWS.GetServiceDeactivationStatusResponse Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetServiceDeactivationStatus
            Return MyBase.Channel.GetServiceDeactivationStatus(paramAuth)
        End Function

        ''' <summary>
        ''' Like the operations above, it adds nothing beyond forwarding to Channel.
        ''' </summary>
        Public Function GetElectronicInvoiceLegalStorageCounters(ByVal paramAuth As FatturaPaWS.DorvoRoWS.Auth) As FatturaPaWS.DorvoRoWS.GetElectronicInvoiceLegalStorageCountersResponse Implements FatturaPaWS.DorvoRoWS.IFatturaPassivaPA.GetElectronicInvoiceLegalStorageCounters
            Return MyBase.Channel.GetElectronicInvoiceLegalStorageCounters(paramAuth)
        End Function
    End Class

End Namespace
