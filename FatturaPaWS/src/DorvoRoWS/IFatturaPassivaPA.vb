Imports System.ServiceModel

Namespace DorvoRoWS
''' <summary>
''' Servizi di gestione delle fatture passive
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("System.ServiceModel", "4.0.0.0")>
<ServiceContract(
    [Namespace]:="http://www.zalvovo.it/FatturaPassivaPA/V1.0",
    ConfigurationName:="DorvoRoWS.IFatturaPassivaPA"
)> Public Interface IFatturaPassivaPA

    ''' <summary>
    ''' Test connessione al server, verifica codice cliente e password servizi
    ''' </summary>
    ''' <param name="codiceCliente">Codice associato al singolo cliente</param>
    ''' <param name="passwordServizi">Password associata per l'uso dei servizi</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/Contatto", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/ContattoResponse")> Function Contatto(ByVal codiceCliente As String, ByVal passwordServizi As Byte()) As Boolean

    ''' <summary>
    ''' Ottiene la versione
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetVersion", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetVersionResponse")> Function GetVersion(ByVal codiceCliente As String, ByVal passwordServizi As Byte()) As String

    ''' <summary>
    ''' Ritorna l'autorizzazione associata al codice cliente
    ''' </summary>
    ''' <param name="codiceCliente">Codice associato al singolo cliente</param>
    ''' <param name="passwordServizi">Password associata per l'uso dei servizi</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetAutorizzazioni", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetAutorizzazioniResponse")> Function GetAutorizzazioni(ByVal codiceCliente As String, ByVal passwordServizi As Byte()) As Autorizzazione

    ''' <summary>
    ''' Ottiene le fatture passive dell'ufficio indicato
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFatture", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFattureResponse")> Function GetFatture(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String) As DatiFattura()

    ''' <summary>
    ''' Ottiene le fatture passive esprimendo un filtraggio dei risultati
    ''' </summary>
    ''' <param name="request">Indica la modalità con cui le risultanze devono essere filtrate</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFattureParam", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFattureParamResponse")> Function GetFattureParam(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal request As GetFattureRequest) As DatiFattura()

    ''' <summary>
    ''' Ottiene le fatture passive filtrando inoltre in base alle date
    ''' </summary>
    ''' <param name="request">Indica la modalità con cui le risultanze devono essere filtrate</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFattureFilter", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFattureFilterResponse")> Function GetFattureFilter(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal start As DateTime?, ByVal [end] As DateTime?, ByVal request As GetFattureRequest) As DatiFattura()

    ''' <summary>
    ''' Ottiene una fattura passiva
    ''' </summary>
    ''' <param name="idSdi">Id dello SdI della fattura richiesta</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFattura", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFatturaResponse")> Function GetFattura(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long) As Fattura

    ''' <summary>
    ''' Ottiene una fattura passiva disinbustata
    ''' </summary>
    ''' <param name="idSdi">Id dello SdI della fattura richiesta</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFatturaDisinbustata", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFatturaDisinbustataResponse")> Function GetFatturaDisinbustata(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long) As Fattura

    ''' <summary>
    ''' Ottiene il documento di esito relativo alla fattura
    ''' </summary>
    ''' <param name="idSdi">Id dello SdI della fattura</param>
    ''' <param name="idEsito">Id dell'esito in questione</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetEsito", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetEsitoResponse")> Function GetEsito(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal idEsito As String) As Byte()

    ''' <summary>
    ''' Inserisce i dati di protocollo e di registrazione sulla fattura in questione
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetProtocollo", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetProtocolloResponse")> Sub SetProtocollo(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal numeroProtocollo As String, ByVal dataProtocollo As Nullable(Of DateTime), ByVal numeroRegistrazione As String, ByVal dataRegistrazione As Nullable(Of DateTime))

    ''' <summary>
    ''' Inserisce i dati di protocollo e di registrazione sulla fattura in questione, con il sezionale
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetProtocolloSezionale", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetProtocolloSezionaleResponse")> Sub SetProtocolloSezionale(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal numeroProtocollo As String, ByVal dataProtocollo As Nullable(Of DateTime), ByVal numeroRegistrazione As String, ByVal dataRegistrazione As Nullable(Of DateTime), ByVal sezionale As String)

    ''' <summary>
    ''' Inserisce il numero di protocollo e la data di protocollo sulla fattura in questione
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetDatiProtocollo", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetDatiProtocolloResponse")> Sub SetDatiProtocollo(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal numeroProtocollo As String, ByVal dataProtocollo As Nullable(Of DateTime))

    ''' <summary>
    ''' Inserisce il numero e la data di protocollo per tutte le fatture di un intero lotto
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetDatiProtocolloLottoIntero", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetDatiProtocolloLottoInteroResponse")> Sub SetDatiProtocolloLottoIntero(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroProtocollo As String, ByVal dataProtocollo As Nullable(Of DateTime))

    ''' <summary>
    ''' Inserisce il numero e la data di registrazione della fattura in questione
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetDatiRegistrazione", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetDatiRegistrazioneResponse")> Sub SetDatiRegistrazione(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal numeroRegistrazione As String, ByVal dataRegistrazione As Nullable(Of DateTime), ByVal sezionale As String)

    ''' <summary>
    ''' Crea l'esito committente per la fattura in questione
    ''' </summary>
    ''' <param name="idSdi">Id dello SdI della fattura richiesta</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/CreaEsitoCommittente", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/CreaEsitoCommittenteResponse")> Sub CreaEsitoCommittente(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal esitoCommittente As TipoEsitoCommittenteEnum, ByVal note As String)

    ''' <summary>
    ''' Crea l'esito committente per una singola fattura
    ''' </summary>
    ''' <param name="idSdi">Id dello SdI della fattura richiesta</param>
    ''' <param name="numeroFattura">Numero della fattura elettronica</param>
    ''' <param name="esitoCommittente">Indica se accettata o rifiutata</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/CreaEsitoCommittenteSingolaFattura", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/CreaEsitoCommittenteSingolaFatturaResponse")> Sub CreaEsitoCommittenteSingolaFattura(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal codiceUfficio As String, ByVal idSdi As Long, ByVal numeroFattura As String, ByVal esitoCommittente As TipoEsitoCommittenteEnum, ByVal note As String)

    ''' <summary>
    ''' Resetta i dati
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/ResetData", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/ResetDataResponse")> Sub ResetData(ByVal codiceCliente As String, ByVal passwordServizi As Byte())

    ''' <summary>
    ''' Assegna un nuovo stato alla fattura passiva
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetStatePassiveElectronicInvoice", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetStatePassiveElectronicInvoiceResponse")> Function SetStatePassiveElectronicInvoice(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal idSdi As Long, ByVal newstate As String) As Boolean

    ''' <summary>
    ''' Ricerca degli stati delle fatture passive
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetStatesPassiveElectronicInvoice", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetStatesPassiveElectronicInvoiceResponse")> Function GetStatesPassiveElectronicInvoice(ByVal codiceCliente As String, ByVal passwordServizi As Byte()) As ElectronicInvoiceState()

    ''' <summary>
    ''' Upload di un file .zip da importare nel sistema
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetUploadImport", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetUploadImportResponse")> Function SetUploadImport(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal zipFile As Byte()) As PassiveInvoiceUploadResponse

    ''' <summary>
    ''' Recupera lo stato del processamento degli upload
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetStateImport", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetStateImportResponse")> Function GetStateImport(ByVal customerCode As String, ByVal servicePassword As Byte(), ByVal uploadId As Nullable(Of Guid), ByVal statesToInclude As ePassiveInvoiceUploadState()) As PassiveInvoiceUploadResponse()

    ''' <summary>
    ''' Ottiene le informazioni sui limiti di upload
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetUploadLimits", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetUploadLimitsResponse")> Function GetUploadLimits(ByVal codiceCliente As String, ByVal passwordServizi As Byte()) As PassiveInvoiceUploadLimit

    ''' <summary>
    ''' Ottiene il pdf associato ad una fattura
    ''' </summary>
    ''' <param name="paramFilter">Param filtro</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoiceToPdf", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoiceToPdfResponse")> Function GetElectronicInvoiceToPdf(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal paramFilter As ElectronicInvoiceFilterPdf) As ElectronicInvoicePdfResponse

    ''' <summary>
    ''' Effettua una ricerca di fatture
    ''' </summary>
    ''' <param name="auth">Credenziali</param>
    ''' <param name="paramFilter">Param filtro</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoices", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoicesResponse")> Function GetElectronicInvoices(ByVal auth As Auth, ByVal paramFilter As GetElectronicInvoicesFilter) As DatiFattura()

    ''' <summary>
    ''' Restituisce gli stati di lavorazione gestiti
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetStatesDataProcessingPassiveElectronicInvoice", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetStatesDataProcessingPassiveElectronicInvoiceResponse")> Function GetStatesDataProcessingPassiveElectronicInvoice(ByVal auth As Auth) As ElectronicInvoiceStateDataProcessing()

    ''' <summary>
    ''' Assegna un nuovo stato di lavorazione alle fatture indicate
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetStatesDataProcessingPassiveElectronicInvoice", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetStatesDataProcessingPassiveElectronicInvoiceResponse")> Function SetStatesDataProcessingPassiveElectronicInvoice(ByVal auth As Auth, ByVal idSdiList As Long(), ByVal newStateDataProcessing As String) As Boolean

    ''' <summary>
    ''' Ottiene i rapporti di versamento indicati
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetRapportoVersamentoUA", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetRapportoVersamentoUAResponse")> Function GetRapportoVersamentoUA(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal listaIdRdV As String()) As Byte()

    ''' <summary>
    ''' Ottiene il pacchetto di distribuzione delle fatture e degli esiti indicati
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetPacchettoDistribuzioneUA", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetPacchettoDistribuzioneUAResponse")> Function GetPacchettoDistribuzioneUA(ByVal codiceCliente As String, ByVal passwordServizi As Byte(), ByVal listaIdFattura As String(), ByVal listaIdEsito As String(), ByVal nomeUtente As String, ByVal cognomeUtente As String, ByVal codiceFiscalePaese As String, ByVal codiceFiscale As String, ByVal partitaIvaPaese As String, ByVal partitaIva As String) As Byte()

    ''' <summary>
    ''' Verifica l'autorizzazione all'uso delle note di contabilizzazione
    ''' </summary>
    ''' <param name="auth">Param Credenziali</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetAuthorizationAccountingNotes", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetAuthorizationAccountingNotesResponse")> Function GetAuthorizationAccountingNotes(ByVal auth As Auth) As Boolean

    ''' <summary>
    ''' Restituisce la configurazione per le note di contabilizzazione
    ''' </summary>
    ''' <param name="auth">Param Credenziali</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetConfigurationAccountingNotes", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetConfigurationAccountingNotesResponse")> Function GetConfigurationAccountingNotes(ByVal auth As Auth) As ConfigurationAccountingNotes

    ''' <summary>
    ''' Imposta la configurazione per le note di contabilizzazione
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetConfigurationAccountingNotes", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetConfigurationAccountingNotesResponse")> Sub SetConfigurationAccountingNotes(ByVal auth As Auth, ByVal request As ConfigurationAccountingNotes)

    ''' <summary>
    ''' Imposta le note di contabilizzazione della fattura passiva
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetPassiveInvoiceAccountingNotes", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetPassiveInvoiceAccountingNotesResponse")> Sub SetPassiveInvoiceAccountingNotes(ByVal auth As Auth, ByVal param As PassiveInvoiceAccountingNotesRequest)

    ''' <summary>
    ''' Inserisce un documento allegato ad una fattura elettronica già nel sistema
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetAttachment", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetAttachmentResponse")> Sub SetAttachment(ByVal auth As Auth, ByVal request As AttachmentRequest)

    ''' <summary>
    ''' Ricerca gli allegati associati ad una fattura
    ''' </summary>
    ''' <param name="auth">Credenziali d'accesso</param>
    ''' <param name="request">filtro informativo</param>
    ''' <returns>Lista degli allegati</returns>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetListAttachments", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetListAttachmentsResponse")> Function GetListAttachments(ByVal auth As Auth, ByVal request As AttachmentsRequest) As AttachmentsResponse()

    ''' <summary>
    ''' Identifica l'allegato univoco ad una fattura elettronica e lo restituisce sotto forma di file
    ''' </summary>
    ''' <param name="auth">Credenziali</param>
    ''' <param name="request">Modello che racchiude il filtro di ricerca</param>
    ''' <returns>File ritornato</returns>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFileAttachment", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetFileAttachmentResponse")> Function GetFileAttachment(ByVal auth As Auth, ByVal request As AttachmentIdentifier) As ElectronicInvoiceResponseFile

    ''' <summary>
    ''' Elimina l'allegato indicato
    ''' </summary>
    ''' <param name="auth">Credenziali di accesso</param>
    ''' <param name="request">filtro necessario ai fini identificativi</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/DeleteFileAttachment", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/DeleteFileAttachmentResponse")> Sub DeleteFileAttachment(ByVal auth As Auth, ByVal request As AttachmentIdentifier)

    ''' <summary>
    ''' Aggiorna la descrizione degli allegati
    ''' </summary>
    ''' <param name="paramAuth">Credenziali di accesso</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/UpdateAttachmentDescription", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/UpdateAttachmentDescriptionResponse")> Sub UpdateAttachmentDescription(ByVal paramAuth As Auth, ByVal param As AttachmentDescriptionRequest)

    ''' <summary>
    ''' Ottiene i dati generali di una fattura in base all'idSdi
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetInvoiceByIdSdi", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetInvoiceByIdSdiResponse")> Function GetInvoiceByIdSdi(ByVal auth As Auth, ByVal idSdi As Long) As DatiFattura

    ''' <summary>
    ''' Ottiene i rapporti di versamento delle fatture in conservazione
    ''' </summary>
    ''' <param name="auth">Credenziali d'accesso al servizio</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoicesLegalStorageRdV", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoicesLegalStorageRdVResponse")> Function GetElectronicInvoicesLegalStorageRdV(ByVal auth As Auth, ByVal param As LegalStorageRdV) As FileResponse

    ''' <summary>
    ''' Ottiene il pacchetto di distribuzione delle fatture in conservazione
    ''' </summary>
    ''' <param name="auth">Credenziali d'accesso al servizio</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoicesLegalStoragePdD", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoicesLegalStoragePdDResponse")> Function GetElectronicInvoicesLegalStoragePdD(ByVal auth As Auth, ByVal param As LegalStoragePdD) As FileResponse

    ''' <summary>
    ''' Richiede il pacchetto di distribuzione della conservazione
    ''' </summary>
    ''' <returns>Esito della richiesta</returns>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetRequestLegalStoragePdd", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetRequestLegalStoragePddResponse")> Function SetRequestLegalStoragePdd(ByVal paramAuth As Auth, ByVal request As LegalStorageRequestPdd) As StandardResponse

    ''' <summary>
    ''' Restituisce lo storico delle richieste effettuate
    ''' </summary>
    ''' <param name="paramAuth">Credenziali di accesso</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetRequestLegalStoragePddHistory", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetRequestLegalStoragePddHistoryResponse")> Function GetRequestLegalStoragePddHistory(ByVal paramAuth As Auth) As GetRequestLegalStoragePddHistoryResponse

    ''' <summary>
    ''' Modifica il totale del documento
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetElectronicInvoiceTotal", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/SetElectronicInvoiceTotalResponse")> Function SetElectronicInvoiceTotal(ByVal auth As Auth, ByVal param As UpdateBodyTotalRequest) As StandardResponse

    ''' <summary>
    ''' Restituisce lo stato di disattivazione del servizio
    ''' </summary>
    ''' <param name="paramAuth">Credenziali di accesso</param>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetServiceDeactivationStatus", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetServiceDeactivationStatusResponse")> Function GetServiceDeactivationStatus(ByVal paramAuth As Auth) As GetServiceDeactivationStatusResponse

    ''' <summary>
    ''' Restituisce i contatori delle fatture in conservazione
    ''' </summary>
    <OperationContract(Action:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoiceLegalStorageCounters", ReplyAction:="http://www.zalvovo.it/FatturaPassivaPA/V1.0/IFatturaPassivaPA/GetElectronicInvoiceLegalStorageCountersResponse")> Function GetElectronicInvoiceLegalStorageCounters(ByVal paramAuth As Auth) As GetElectronicInvoiceLegalStorageCountersResponse

End Interface
End Namespace
