Imports FatturaPaWS
Imports FatturaPaWS.DorvoRoDocHubWS
Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>
''' ComClass gives the class its ClassId below. COM clients bind to these GUIDs, so changing any
''' of them breaks callers that are already registered.
''' </summary>
<ComClass(DorvoRoDocHubFpa.ClassId, DorvoRoDocHubFpa.InterfaceId, DorvoRoDocHubFpa.EventsId)>
Public Class DorvoRoDocHubFpa

    '#### GUID #############################################################################################
    Public Const ClassId As String = "963E5D03-5AC4-4415-BDF9-758296961431"
    ''' <summary>
    ''' The interface and events GUIDs identify the COM interface that ComClass generates. Keep them
    ''' fixed once the component has been deployed.
    ''' </summary>
    Public Const InterfaceId As String = "BA58D763-600A-4946-ACB2-A7693CD970CD"
    Public Const EventsId As String = "EA86C0DA-2B2D-46D3-8264-9803021B42B7"
    '#######################################################################################################

    'VARIABILI PUBBLICHE###################################

    Private mUsaServerDiTest As Boolean = False

    ''' <summary>
    ''' False=Produzione; True=TestCompatibility (Utilizzare per ambiente di test)
    ''' </summary>
    ''' <remarks></remarks>
    Public Property UsaServerDiTest() As Boolean
        Get
            ' This is read every time a client is built, so a change applies from the next service
            ' call.
            Return mUsaServerDiTest
        End Get
        Set(ByVal Value As Boolean)
            mUsaServerDiTest = Value
        End Set
    End Property

    Private mCodiceCliente As String

    ''' <summary>
    ''' Codice cliente SolutionDOC
    ''' </summary>
    Public Property CodiceCliente As String
        Get
            Return mCodiceCliente
        End Get
        Set(ByVal value As String)
            mCodiceCliente = value
        End Set
    End Property

    Private mPasswordServizi As String

    ''' <summary>
    ''' Password servizi
    ''' </summary>
    Public Property PasswordServizi As String
        Get
            Return mPasswordServizi
        End Get
        Set(ByVal value As String)
            mPasswordServizi = value
        End Set
    End Property

    Private mLogXML As Boolean = False

    '#####################################################
    Private Function GetWSclient() As DorvoRoDocHubWS.SolutionDOC_HubSoapClient
        ' This runs before every client is built, so every service call goes through it.
        Utils.ForceTls12_13()

        ' The binding is created with None and switched to Transport two lines below. WCF rejects
        ' an https endpoint address when security mode is None.
        Dim fatturaPaWsBinding As New System.ServiceModel.BasicHttpBinding(System.ServiceModel.BasicHttpSecurityMode.None)
        ' The name is only a label and plays no part in routing.
        fatturaPaWsBinding.Name = "BasicHttpsBinding_IFatturaPassivaPA"
        fatturaPaWsBinding.Security.Mode = System.ServiceModel.BasicHttpSecurityMode.Transport
        ' The limit is 100,000,000 bytes, about 95 MB, so large invoice zips and outcome files
        ' fit. In buffered transfer mode WCF requires MaxBufferSize to equal
        ' MaxReceivedMessageSize.
        fatturaPaWsBinding.MaxBufferSize = 100000000
        fatturaPaWsBinding.MaxReceivedMessageSize = 100000000
        fatturaPaWsBinding.MaxBufferPoolSize = 100000000
        ' Byte-array payloads such as uploaded or downloaded files count against this reader
        ' quota. The default of 16384 would reject almost any file.
        fatturaPaWsBinding.ReaderQuotas.MaxArrayLength = 100000000
        ' Both timeouts are 15 minutes, to allow for slow uploads and large responses.
        fatturaPaWsBinding.SendTimeout = New TimeSpan(0, 15, 0)
        fatturaPaWsBinding.ReceiveTimeout = New TimeSpan(0, 15, 0)

        'TEST COMPATIBILITY o LAVORAZIONE
        If UsaServerDiTest = True Then
            Dim fatturaPAEndpoint As New System.ServiceModel.EndpointAddress(Utils.TestServerUrl("DORVORODOCHUBFPA_TEST_URL", "https://testfe.solutiondocondemand.com/solutiondoc_hub.asmx"))
            ' A new client is built on every call. Changes to UsaServerDiTest or LogXML therefore
            ' take effect on the next call.
            Dim wsclient = New SolutionDOC_HubSoapClient(fatturaPaWsBinding, fatturaPAEndpoint)
            If mLogXML = True Then
                ' The inspector is attached only if LogXML was true when this client was built.
                wsclient.Endpoint.Behaviors.Add(New WsXmBehaviorInspector())
            End If

            Return wsclient
        Else
            Dim fatturaPAEndpoint As New System.ServiceModel.EndpointAddress("https://update.solutiondocondemand.com/solutiondoc_hub.asmx")
            Dim wsclient = New SolutionDOC_HubSoapClient(fatturaPaWsBinding, fatturaPAEndpoint)
            If mLogXML = True Then
                wsclient.Endpoint.Behaviors.Add(New WsXmBehaviorInspector())
            End If

            Return wsclient
        End If

    End Function

    Private Function ChiamaWS(Of T)(ByVal chiamata As System.Func(Of SolutionDOC_HubSoapClient, T)) As T
        Return Utils.ChiamaWS(GetWSclient(), chiamata)
    End Function

    ''' <summary>
    ''' The password is re-encoded on every call, so it must be set before any authenticated method
    ''' runs.
    ''' </summary>
    Private Function GetPasswordServiziWs() As Byte()
        ' Characters outside ASCII are replaced with '?', so a password containing them is sent
        ' altered. A Nothing password makes GetBytes throw ArgumentNullException.
        Return System.Text.Encoding.ASCII.GetBytes(PasswordServizi)
    End Function

    Public Sub New()
        MyBase.New()
        ' ServicePointManager is static, so this callback replaces any previous one for the whole
        ' process, not just this instance. It accepts only certificates with no SSL policy errors.
        Net.ServicePointManager.ServerCertificateValidationCallback = Function(sender, certificate, chain, sslPolicyErrors) sslPolicyErrors = Net.Security.SslPolicyErrors.None
    End Sub

	'10) CONTROLLO CONNESSIONE
	'La funzione Contatto è del tutto autonoma rispetto all'architettura dell'applicazione e non richiede le credenziali di autenticazione. 
	'Il suo scopo è quello di verificare che il web service sia raggiungibile e se il codice cliente o la partita iva specificati sono correttamente censiti nell'HUB. 
	'La sua invocazione, inoltre, comporta anche l'aggiornamento delle informazioni con l'HUB e quindi, di fatto, l'inizializzazione della piattaforma. Si ricorda che l'aggiornamento avviene anche durante qualsiasi operazione vada invocata.
    Function Contatto() As String
        ' This needs no credentials, so it works before CodiceCliente and PasswordServizi are set.
        Return ChiamaWS(Function(c) c.ContattoHub())
    End Function

    '20) FatturaPA - CONTROLLA SE IL CLIENTE è AUTORIZZATO
    Function CheckClienteFatturaPA() As String
        Return ChiamaWS(Function(c) c.CheckClienteFatturaPA(CodiceCliente, GetPasswordServiziWs()))
    End Function

    Function GetIdUnivocoFatturaPA(ByVal pCodicePAese As String, ByVal IdentificativoTrasmittente As String) As String
        'Restituisce un identificativo univoco a livello di identificativo trasmittente da assegnare a fatture, note di debito e 
        'note di credito ancora da processare attraverso il servizio di invio. L'identificativo suggerito segue queste regole:
        '
        'La stringa è composta da 5 campi tutti obbligatori, alfanumerici e separati da un trattino basso. La lunghezza massima è 28 caratteri
        '    codice paese ex art. 3 del D.M. 55/2013 sulla fatturazione elettronica (prefisso su base ISO 3166-1 alpha-2 code)
        '    identificativo trasmittente GEFA (prefisso fiscale in lettere univoco a livello Hub, max 6 caratteri)
        '    identificativo univoco progressivo (alfanumerico univoco a livello Hub, max 7 caratteri)
        '    uso libero (max 5 caratteri)
        '    codice paese consegna (prefisso su base ISO 3166-1 alpha-2 code)

        '    Esempio: IT_COMLU_0000001_LIBERO_IT

        '    Note:
        '        Il codice paese è come quello trasmesso nell'XML ed è quello del trasmittente
        '        L'identificativo trasmittente è quello assegnato al cliente nel Sistema di Interscambio
        '        Si consiglia di tenere insieme il prefisso del paese da quello dell'identificativo del trasmittente 
        '        e non utilizzare l'underscore nel campo "uso libero".
        '        Il codice del paese di consegna viene letto dal file xml ed inserito negli ultimi 2 caratteri dell'id. univoco
        Return ChiamaWS(Function(c) c.GetIdUnivocoFatturaPA(CodiceCliente, GetPasswordServiziWs(), pCodicePAese, IdentificativoTrasmittente))
    End Function

    Function GetNomeFileZipFatturaPA() As String
        'Restituisce un nome suggerito per il file zip da caricare in successive chiamate al servizio di upload
        Return ChiamaWS(Function(c) c.GetNomeFileZipFatturaPA(CodiceCliente, GetPasswordServiziWs()))
    End Function

    'Carica un nuovo file sulla piattaforma
    Function UploadFileFatturaPA(ByVal pNomeFile As String, ByVal pFileFullPathName As String) As String
        ' The whole file is read into memory and sent as one message, so its size must stay within
        ' the binding quotas. A missing path throws before any service call is made.
        Return ChiamaWS(Function(c) c.UploadFileFatturaPA(CodiceCliente, GetPasswordServiziWs(), pNomeFile, File.ReadAllBytes(pFileFullPathName), 0))
    End Function

    'Invia il file al sistema di interscambio
    Function InvioSdiFatturaPA(ByVal pNomeFile As String, ByVal pCodicePAese As String, ByVal IdentificativoTrasmittente As String, ByVal pFirmaTerzoIntermediario As Boolean) As String()
        'Inizializzo l'array e popolo con i valori presenti nell'array Object[]
        Dim ws = ChiamaWS(Function(c) c.InvioSdiFatturaPA(CodiceCliente, GetPasswordServiziWs(), pNomeFile, pCodicePAese, IdentificativoTrasmittente, True, pFirmaTerzoIntermediario))

        ' An upper bound of Length - 1 gives an array of the same length. An empty response gives
        ' an empty array.
        Dim arrayFattureAlloggiate(ws.Length - 1) As String
        For myIndex As Integer = 0 To ws.Length - 1
            ' Each element is converted with ToString so COM callers get a plain string array
            ' instead of objects.
            arrayFattureAlloggiate(myIndex) = ws(myIndex).ToString
        Next

        Return arrayFattureAlloggiate

    End Function

    Public Function EsitoInvioSdiFatturaPA(ByVal pIdentificativoSdi As String, ByVal pNomeFileFatturaPA As String) As String()
        'Inviare uno dei 2 filtri: pIdentificativoSdi, pNomeFileFatturaPrivata
        Dim ws = ChiamaWS(Function(c) c.EsitoInvioSdiFatturaPA(CodiceCliente, GetPasswordServiziWs(), pIdentificativoSdi, pNomeFileFatturaPA))

        ' The sizing works as in InvioSdiFatturaPA: one string per returned element, and an empty
        ' array when nothing is returned.
        Dim arrayFattureAlloggiate(ws.Length - 1) As String
        For myIndex As Integer = 0 To ws.Length - 1
            arrayFattureAlloggiate(myIndex) = ws(myIndex).ToString
        Next

        Return arrayFattureAlloggiate
    End Function

    Function GetTransazioniSdiFatturaPA(ByVal pIdentificativoSdi As String, ByVal pNomeFileZip As String, ByVal pNomeFileFatturaPaUploadato As String) As ADODB.Recordset()
        'Restituisce il dataset con le informazioni registrate dal sistema durante la fornitura del servizio. Ogni parametro contiene un valore predefinito null.
        'Fornire almeno un parametro di input per filtrare le informazioni ricercate negli oggetti. Il confronto tra i parametri viene effettuato in AND, se vengono forniti più parametri vengono ricercati nel sistema gli oggetti che soddisfano tutte le condizioni specificate. 
        'Verrà restituito un errore in caso non venga fornito alcun parametro tra quelli predefiniti.
        '- pFilename Permette di filtrare l'elenco per file inviato da SendElectronicInvoice
        '- pIdSdi Permette di filtrare l'elenco per id assegnato dal Sistema di Interscambio (es. 1234567890123)
        '        - pDateStart Permette di filtrare l'elenco per la data indicata o successiva inserita nel sistema
        '        - pDateEnd Permette di filtrare l'elenco per la data indicata o precedente inserita nel sistema
        'Ogni risposta è formadata dai seguenti campi (NOTA: alcuni campi verranno valorizzati in base alla tipoligia del file e dell'esito):
        '        - DateLastControl Data di inserimento del file nella piattaforma 
        '        - Filename Nome del file ZIP della fattura
        '        - XMLFilename Nome del file Fattura PA allegato nel file ZIP
        '- SdiIdNotifica Identificativo dell'evento trasmessa dal Sistema di Interscambio

        Dim ws = ChiamaWS(Function(c) c.GetTransazioniSdiFatturaPA(CodiceCliente, GetPasswordServiziWs(), pIdentificativoSdi, pNomeFileZip, pNomeFileFatturaPaUploadato, Nothing, Nothing))
        ' Each DataTable becomes one recordset, in the same order as ws.Tables. A dataset with no
        ' tables gives an empty array.
        Dim cData As List(Of ADODB.Recordset) = New List(Of ADODB.Recordset)()
        For Each tabellaDati As DataTable In ws.Tables
            Dim rs As ADODB.Recordset = DatatableToRecordset.DtToRecordset(tabellaDati)
            cData.Add(rs)
        Next
        Return cData.ToArray()

    End Function

    Function GetTransazioniSdiFatturaPaFiltroDate(ByVal pIdentificativoSdi As String, ByVal pNomeFileZip As String, ByVal pNomeFileFatturaPaUploadato As String, ByVal pDataDa As DateTime, ByVal pDataA As DateTime) As ADODB.Recordset()
        ' DateTime is a value type here, so both dates are always sent, unlike
        ' GetTransazioniSdiFatturaPA, which passes Nothing for them.
        Dim ws = ChiamaWS(Function(c) c.GetTransazioniSdiFatturaPA(CodiceCliente, GetPasswordServiziWs(), pIdentificativoSdi, pNomeFileZip, pNomeFileFatturaPaUploadato, pDataDa, pDataA))
        Dim cData As List(Of ADODB.Recordset) = New List(Of ADODB.Recordset)()
        For Each tabellaDati As DataTable In ws.Tables
            Dim rs As ADODB.Recordset = DatatableToRecordset.DtToRecordset(tabellaDati)
            cData.Add(rs)
        Next
        Return cData.ToArray()
    End Function

    Public Function GetEsitiSdiFatturaPA(ByVal pIdTransazione As String, ByVal pIdentificativoSdi As String, ByVal pNomeFileFatturaPA As String) As ADODB.Recordset()
        'Permette di recuperare gli esiti (ricevute con segnalazione di scarto, pec del sistema, ricevute di consegna del sistema, ricevute di impossibilità, ecc.) degli invii al Sistema di Interscambio. Ogni parametro contiene un valore predefinito null.
        'Fornire obbligatoriamente un parametro di input per filtrare le informazioni ricercate negli esiti. 
        'Se vengono forniti più parametri il confronto viene effettuato in AND, verranno quindi restituiti gli oggetti che soddisfano tutte le condizioni specificate. 
        'Verrà restituito un errore in caso non venga fornito alcun parametro tra quelli predefiniti.
        '- pIdTransazioneInvio Permette di filtrare l'elenco per id transazione inviata dalla funzione GetTransazioniSdi
        '        - pIdentificativoSdi Permette di filtrare l'elenco per identificativo dello SDI
        '        - pNomeFileFatturaPA Permette di filtrare l'elenco per nome del file Fattura PA
        'Ogni esito è formadata dai seguenti campi (NOTA: alcuni campi verranno valorizzati in base alla tipoligia del file e dell'esito):
        '        - SdiDataRicezione Data di comunicazione dell'evento verso il Sistema di Interscambio
        '        - CustomerDateComunication Data di inserimento dell'evento nella piattaforma
        '        - SdiFilename Nome assegnato dal Sistema di Interscambio al file elaborato
        '        - FilenameXml Nome del file Fattura PA
        '        - SdiIdentificativo Identificativo dell'evento dato dal Sistema di Interscambio
        '        - SdiIdNotifica Identificativo dell'evento trasmessa dal Sistema di Interscambio
        '        - SdiTipoControllo Tipo di controllo
        '        - SdiDataComunicazione Data di comunicazione dell'evento
        '        - SdiIdSDI Identificativo dell'evento dello SDI
        '        - SdiProgressivoInvio Progressivo univoco di invio dell'evento
        '        - SdiFormatoTrasmissione Formato della trasmissione
        '        - SdiMessageIdTrasmissione Protocollo di trasmissione.
        '        - SdiCodiceTrasmittente Codifica del partecipante all'interscambio che ha provveduto alla trasmissione
        '        - SdiPrognessivoInvio Progressivo univoco di invio dell'evento
        '        - SdiDescrizioneErrore Descrizione dell'errore
        '        - SdiTipoElemento Elemento che ha originato lo scarto
        '        - SdiPathElemento Percorso dell'elemento che ha originato lo scarto in notazione XPath
        '        - SdiTipoControllo Tipo di controllo
        '        - SdiDescrizioneControllo  Elenco delle operazioni che verranno svolte dal Sistema di Interscambio in caso di trasmissione non andata a buon fine


        Dim ws = ChiamaWS(Function(c) c.GetEsitiSdiFatturaPA(CodiceCliente, GetPasswordServiziWs(), pIdTransazione, pIdentificativoSdi, pNomeFileFatturaPA))
        ' Each DataTable becomes one recordset, kept in table order.
        Dim cData As List(Of ADODB.Recordset) = New List(Of ADODB.Recordset)()
        For Each tabellaDati As DataTable In ws.Tables
            Dim rs As ADODB.Recordset = DatatableToRecordset.DtToRecordset(tabellaDati)
            cData.Add(rs)
        Next
        Return cData.ToArray()
    End Function


    Function GetLogFatturaPA(ByVal pIdentificativoSdi As String, ByVal pNomeFileZip As String, ByVal pNomeServizio As String, ByVal pMessaggio As String) As ADODB.Recordset()

        'Restituisce il log del server che ha effettuato la chiamate al Sistema di Interscambio. Estrae gli errori tecnici comunicati del Sistema di Interscambio e le attività invocate direttamente dalla piattaforma. 
        'I parametri obbligatori dipendono strettamente dal servizio invocato e dalle informazioni disponibili. Ogni parametro contiene un valore predefinito null.
        'Fornire uno dei parametri per effettuare la ricerca sul log. L'utilizzo del confronto OR tra i parametri disponibili non è a carico del servizio. 
        'Verrà restituito un errore in caso non venga fornito almeno un parametro di input. 
        '- pFilename Permette di filtrare la ricerca per file.
        '        - pIdSdi Permette di filtrare la ricerca per id del Sistema di Interscambio del file.
        '        - pDateStart Permette di filtrare l'elenco per la data indicata o successiva inserita nel sistema
        '        - pDateEnd Permette di filtrare l'elenco per la data indicata o precedente inserita nel sistema
        'Ogni log è formato dai seguenti campi (NOTA: alcuni campi verranno valorizzati in base alla tipoligia del file e dell'esito):
        '        - Message Descrizione dello stato del file
        '        - DateLog Data del log
        '        -Service Servizio invocato
        '        - Filename Nome del file

        Dim ws = ChiamaWS(Function(c) c.GetLogFatturaPA(CodiceCliente, GetPasswordServiziWs(), pIdentificativoSdi, pNomeFileZip, pNomeServizio, pMessaggio, Nothing, Nothing))
        ' The date filters are passed as Nothing here. GetLogFatturaPaDate is the overload that
        ' sends them.
        Dim cData As List(Of ADODB.Recordset) = New List(Of ADODB.Recordset)()
        For Each tabellaDati As DataTable In ws.Tables
            Dim rs As ADODB.Recordset = DatatableToRecordset.DtToRecordset(tabellaDati)
            cData.Add(rs)
        Next
        Return cData.ToArray()

    End Function

    Function GetLogFatturaPaDate(ByVal pIdentificativoSdi As String, ByVal pNomeFileZip As String, ByVal pNomeServizio As String, ByVal pMessaggio As String, ByVal pDataDa As DateTime, ByVal pDataA As DateTime) As ADODB.Recordset()
        ' Both dates are always sent, because DateTime parameters cannot be Nothing.
        Dim ws = ChiamaWS(Function(c) c.GetLogFatturaPA(CodiceCliente, GetPasswordServiziWs(), pIdentificativoSdi, pNomeFileZip, pNomeServizio, pMessaggio, pDataDa, pDataA))
        Dim cData As List(Of ADODB.Recordset) = New List(Of ADODB.Recordset)()
        For Each tabellaDati As DataTable In ws.Tables
            Dim rs As ADODB.Recordset = DatatableToRecordset.DtToRecordset(tabellaDati)
            cData.Add(rs)
        Next
        Return cData.ToArray()
    End Function

    ''' <summary>
    ''' pElencoDestinarariEmail is ByRef but never written back. It is read only when
    ''' pInviaFatturePerEmail is true.
    ''' </summary>
    Function SendElectronicInvoice(ByVal pFilename As String, ByVal pFirmaTerzoIntermediario As Boolean, ByVal pInviaFatturePerEmail As Boolean, ByRef pElencoDestinarariEmail() As String) As DorvoRoDocHub_SendInvoiceResponse
        'Vedere documentazione HUB

        Dim myAuth = New DorvoRoDocHubWS.Auth()
        myAuth.CustomerCode = CodiceCliente
        myAuth.Password = GetPasswordServiziWs()

        Dim myInvoice = New DorvoRoDocHubWS.SendInvoice()
        myInvoice.Filename = pFilename
        myInvoice.ToSign = pFirmaTerzoIntermediario

        ' When email is off, paramEmail stays unset and the address list is ignored.
        If pInviaFatturePerEmail Then
            Dim myEmail As New DorvoRoDocHubWS.Email
            myEmail.Send = pInviaFatturePerEmail
            myEmail.Address = pElencoDestinarariEmail
            myInvoice.paramEmail = myEmail
        End If

        Dim myResponse = ChiamaWS(Function(c) c.SendElectronicInvoice(myAuth, myInvoice))

        ' The service response is wrapped so that COM callers see a COM-visible type.
        Return New DorvoRoDocHub_SendInvoiceResponse(myResponse)
    End Function


    Function GetElectronicInvoiceOutcomes(ByVal pFilenameInvoice_Opzionale As String, pIdInvoice_Opzionale As String, pIdSdi_Long64bit_Opzionale As String _
                                          , pStatusLegalStorage_Integer_Opzionale As Object, pDataFullOutcomes As Boolean) As DorvoRoDocHub_ElectronicInvoiceOutcomeResponse
        'Vedere documentazione HUB

        Dim myAuth = New DorvoRoDocHubWS.Auth()
        myAuth.CustomerCode = CodiceCliente
        myAuth.Password = GetPasswordServiziWs()

        Dim myFilter = New DorvoRoDocHubWS.ElectronicInvoiceOutcomeFilter()
        myFilter.DataFullOutcomes = pDataFullOutcomes
        myFilter.FilenameInvoice = pFilenameInvoice_Opzionale
        myFilter.IdInvoice = pIdInvoice_Opzionale
        ' The Sdi id arrives as a string so that COM callers can pass a 64-bit value. Utils
        ' converts it to the filter's nullable Long.
        myFilter.IdSdi = Utils.NullToNullableLong(pIdSdi_Long64bit_Opzionale, True)

        ' StatusLegalStorage is assigned only when Utils.NullToInt yields zero or more, as that
        ' integer, so a COM Integer or Long variant both give the enum value.
        If Utils.NullToInt(pStatusLegalStorage_Integer_Opzionale, -1) >= 0 Then
            myFilter.StatusLegalStorage = CType(Utils.NullToInt(pStatusLegalStorage_Integer_Opzionale), DorvoRoDocHubWS.StatoArchiviazione)
        End If

        Dim myResponse = ChiamaWS(Function(c) c.GetElectronicInvoiceOutcomes(myAuth, myFilter))

        Return New DorvoRoDocHub_ElectronicInvoiceOutcomeResponse(myResponse)
    End Function

    Function GetElectronicInvoices(pDataCustomerServicesConsumption As Boolean, pDataFullInvoices As Boolean, pIdSdi_Long64bit_Opzionale As String _
                                  , pFilenameZip_Opzionale As String, pFilenameInvoice_Opzionale As String, pStatusLegalStorage_Integer_Opzionale As Object _
                                  , pDateStart_Opzionale As Object, pDateEnd_Opzionale As Object) As DorvoRoDocHub_ElectronicInvoiceResponse
        'Vedere documentazione HUB

        Dim myAuth = New DorvoRoDocHubWS.Auth()
        myAuth.CustomerCode = CodiceCliente
        myAuth.Password = GetPasswordServiziWs()

        Dim myFilter = New DorvoRoDocHubWS.ElectronicInvoiceFilter()

        myFilter.DataCustomerServicesConsumption = pDataCustomerServicesConsumption
        myFilter.DataFullInvoices = pDataFullInvoices
        ' The dates are taken as Object and converted by Utils to the filter's nullable dates.
        myFilter.DateStart = Utils.NullToNullableDate(pDateStart_Opzionale, True)
        myFilter.DateEnd = Utils.NullToNullableDate(pDateEnd_Opzionale, True)
        myFilter.IdSdi = Utils.NullToNullableLong(pIdSdi_Long64bit_Opzionale, True)
        myFilter.FilenameZip = pFilenameZip_Opzionale
        myFilter.FilenameInvoice = pFilenameInvoice_Opzionale

        ' This is the same rule as in GetElectronicInvoiceOutcomes: the status filter is set only
        ' when its conversion yields zero or more.
        If Utils.NullToInt(pStatusLegalStorage_Integer_Opzionale, -1) >= 0 Then
            myFilter.StatusLegalStorage = CType(Utils.NullToInt(pStatusLegalStorage_Integer_Opzionale), DorvoRoDocHubWS.StatoArchiviazione)
        End If


        Dim myResponse = ChiamaWS(Function(c) c.GetElectronicInvoices(myAuth, myFilter))

        Return New DorvoRoDocHub_ElectronicInvoiceResponse(myResponse)
    End Function

    Function GetElectronicInvoiceLogs(pIdSdi_Long64bit_Opzionale As String, pFilename_Opzionale As String _
                                              , pService_Opzionale As String, pMessage_Opzionale As String _
                                              , pDateStart_Opzionale As Object, pDateEnd_Opzionale As Object) As DorvoRoDocHub_ElectronicInvoiceLogResponse
        'Vedere documentazione HUB

        Dim myAuth = New DorvoRoDocHubWS.Auth()
        myAuth.CustomerCode = CodiceCliente
        myAuth.Password = GetPasswordServiziWs()

        Dim myFilter = New DorvoRoDocHubWS.ElectronicInvoiceLogFilter()
        myFilter.DateStart = Utils.NullToNullableDate(pDateStart_Opzionale, True)
        myFilter.DateEnd = Utils.NullToNullableDate(pDateEnd_Opzionale, True)
        myFilter.IdSdi = Utils.NullToNullableLong(pIdSdi_Long64bit_Opzionale, True)

        myFilter.Filename = pFilename_Opzionale
        myFilter.Message = pMessage_Opzionale
        myFilter.Service = pService_Opzionale

        Dim myLogResponse As New DorvoRoDocHubWS.ElectronicInvoiceLogResponse

        ' The service reply replaces the instance created above.
        myLogResponse = ChiamaWS(Function(c) c.GetElectronicInvoiceLogs(myAuth, myFilter))

        Return New DorvoRoDocHub_ElectronicInvoiceLogResponse(myLogResponse)
    End Function


    Public Function GetFileElectronicInvoiceOutcome(ByVal pIdOutcome As String, ByRef pRetFilename As String) As DorvoRoDocHub_FileResponse

        Dim myAuth = New DorvoRoDocHubWS.Auth()
        myAuth.CustomerCode = CodiceCliente
        myAuth.Password = GetPasswordServiziWs()

        Dim myOutcome = New DorvoRoDocHubWS.FileOutcome()
        myOutcome.IdOutcome = pIdOutcome
        Dim myLogResponse As DorvoRoDocHubWS.FileResponse = ChiamaWS(Function(c) c.GetFileElectronicInvoiceOutcome(myAuth, myOutcome))

        'Salvo il file ottenuto come byte() all'interno di path temp
        Dim PATH_FILE_OUTCOME As String = ""
        PATH_FILE_OUTCOME = System.IO.Path.GetTempPath
        ' Without a trailing separator, the prefix test below could match a sibling folder whose
        ' name starts with the temp folder's name.
        If (Not PATH_FILE_OUTCOME.EndsWith("\")) Then PATH_FILE_OUTCOME = PATH_FILE_OUTCOME & "\"
        Dim cartellaTemp As String = System.IO.Path.GetFullPath(PATH_FILE_OUTCOME)
        PATH_FILE_OUTCOME = PATH_FILE_OUTCOME & myLogResponse.Filename
        Dim percorsoCompleto As String = System.IO.Path.GetFullPath(PATH_FILE_OUTCOME)
        ' The server-supplied file name must resolve to a path inside the temp folder. For
        ' example, with a temp folder of C:\Temp\, the name "..\x.xml" resolves to C:\x.xml and is
        ' rejected. An empty name resolves to the folder itself, fails the length test and is also
        ' rejected.
        If Not percorsoCompleto.StartsWith(cartellaTemp, StringComparison.OrdinalIgnoreCase) OrElse percorsoCompleto.Length <= cartellaTemp.Length Then
            Throw New InvalidOperationException("Nome file esito non valido: " & myLogResponse.Filename)
        End If
        ' An existing file with the same name in the temp folder is overwritten.
        System.IO.File.WriteAllBytes(PATH_FILE_OUTCOME, myLogResponse.File)
        ' pRetFilename is set only after the write succeeds. If the name is rejected or the write
        ' fails, it is left unchanged.
        pRetFilename = PATH_FILE_OUTCOME

        Return New DorvoRoDocHub_FileResponse(myLogResponse)
    End Function

    Public Property LogXML As Boolean
        Get
            ' This is read when each client is built, so it must be set before the call that is to
            ' be logged.
            Return mLogXML
        End Get
        Set(value As Boolean)
            mLogXML = value
        End Set
    End Property

End Class
