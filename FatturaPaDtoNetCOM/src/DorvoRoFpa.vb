' Wraps the operations of a FatturaPassivaPA web service client for COM callers. Each public
' method converts its COM-friendly arguments (Double ids, Object dates, Integer enums), then runs
' one operation through ChiamaWS, which builds a fresh client with GetWSclient and hands it to
' Utils.ChiamaWS. Every operation sends CodiceCliente and the ASCII bytes of PasswordServizi, both
' read when the operation runs, so callers must set them before the first call. UsaServerDiTest,
' AttivaFixReaderQuotaExtension and LogXML are read only while a client is being built, so a
' change applies from the next operation on. Results are returned raw or wrapped in DorvoRo_
' types.
Imports Microsoft.VisualBasic
Imports FatturaPaWS.DorvoRoWS
Imports System.Net
Imports System.Net.Security
Imports System.Security.Cryptography.X509Certificates
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.ServiceModel.Description
Imports System.Text

'-----------------------------------------------------------------------------

<ComClass(DorvoRoFpa.ClassId, DorvoRoFpa.InterfaceId, DorvoRoFpa.EventsId)>
Public Class DorvoRoFpa

    ''' <summary>
    ''' These GUIDs give the COM class, its interface and its events interface fixed identities for
    ''' registration; changing them breaks COM clients already bound to them.
    ''' </summary>
    Public Const ClassId As String = "0BCB2C9E-7A2E-4D72-98FE-72B823E588BA"
    Public Const InterfaceId As String = "810A82D0-62DD-4C19-B47A-60AEA2C01788"
    Public Const EventsId As String = "C206A0ED-F24A-4339-BDBB-3F7AD205088E"

    ''' <summary>
    ''' False selects the production address in GetWSclient until the caller sets UsaServerDiTest.
    ''' </summary>
    Private mUsaServerDiTest As Boolean = False
    ''' <summary>
    ''' Sent as the first argument of every operation; the constructor fills it with the GetVersion
    ''' string, so callers must assign the real value afterwards.
    ''' </summary>
    Private mCodiceCliente As String
    Private mPasswordServizi As String
    ''' <summary>
    ''' Both flags are checked only in GetWSclient, once per operation.
    ''' </summary>
    Private mAttivaFixReaderQuotaExtension As Boolean = False
    Private mLogXML As Boolean = False

    '-----------------------------------------------------------------------------

    Protected Function GetWSclient() As FatturaPaWS.DorvoRoWS.FatturaPassivaPAclient
        ' ormai da qualche settimana, infatti, tutti i webservices moderni rifiutavano chiamate effettuate con protocolli di sicurezza sotto il TLS 1.2, come impostato di default nel framework 2.0
        ' quindi nel progetto e' stata inserita una classe che forza il client WS ad utilizzare 1.2 o successivo, questo aggira il problema
        Call Utils.ForceTls12_13()

        Dim mBinding As BasicHttpBinding

        mBinding = New BasicHttpBinding(BasicHttpSecurityMode.None)
        mBinding.Name = "BasicHttpsBinding_IFatturaPassivaPA"
        ' Transport security replaces the None passed to the constructor, so the binding needs
        ' https addresses, which both endpoints below use.
        mBinding.Security.Mode = BasicHttpSecurityMode.Transport
        ' 100000000 bytes replaces the 65536-byte defaults so large responses, such as the byte
        ' arrays GetEsito returns, are not rejected; MaxArrayLength is raised for arrays inside
        ' messages in the same way.
        mBinding.MaxBufferSize = 100000000
        mBinding.MaxReceivedMessageSize = 100000000
        mBinding.MaxBufferPoolSize = 100000000
        mBinding.ReaderQuotas.MaxArrayLength = 100000000
        ' Non voglio il Timeout ai 60 secondi di deafult 
        mBinding.SendTimeout = New TimeSpan(0, 15, 0)
        mBinding.ReceiveTimeout = New TimeSpan(0, 15, 0)

        Dim addressConnectionST As EndpointAddress

        ' For the test server, Utils.TestServerUrl gets a key name and a fallback address;
        ' production uses a fixed address.
        If UsaServerDiTest Then
            addressConnectionST = New EndpointAddress(Utils.TestServerUrl("DORVOROFPA_TEST_URL", "https://testfppa.solutiondocondemand.com/CustomerTest/FatturaPassivaPA.svc"))
        Else
            addressConnectionST = New EndpointAddress("https://fppa.solutiondocondemand.com/FatturaPassivaPA.svc")
        End If

        ' A new client is built for every operation, so no channel or session state is shared
        ' between calls.
        Dim mClient As FatturaPaWS.DorvoRoWS.FatturaPassivaPAClient = New FatturaPaWS.DorvoRoWS.FatturaPassivaPAClient(mBinding, addressConnectionST)

        ' Behaviors must be added before the client opens; because the flags are read on each
        ' build, toggling them affects the next operation.
        If mAttivaFixReaderQuotaExtension Then mClient.Endpoint.Behaviors.Add(New ReaderQuotaExtension)
        If mLogXML Then mClient.Endpoint.Behaviors.Add(New WsXmBehaviorInspector)

        Return mClient

    End Function

    ''' <summary>
    ''' Generic path: the fresh client and the operation delegate both go to Utils.ChiamaWS, and its
    ''' result is returned unchanged.
    ''' </summary>
    Private Function ChiamaWS(Of T)(ByVal chiamata As Func(Of FatturaPaWS.DorvoRoWS.FatturaPassivaPAClient, T)) As T
        Return Utils.ChiamaWS(GetWSclient(), chiamata)
    End Function

    ''' <summary>
    ''' For operations with no result, the Action is wrapped in a function returning True so one
    ''' Utils.ChiamaWS path serves both kinds; the True is discarded.
    ''' </summary>
    Private Sub ChiamaWS(ByVal chiamata As Action(Of FatturaPaWS.DorvoRoWS.FatturaPassivaPAClient))
        Utils.ChiamaWS(GetWSclient(), Function(c)
                                          chiamata(c)
                                          Return True
                                      End Function)
    End Sub

    '-----------------------------------------------------------------------------

    Public Sub New()
        MyBase.New()

        ' aggiunge ad ogni connessione il controllo del certificato del server: sono accettati solo certificati validi
        ServicePointManager.ServerCertificateValidationCallback = AddressOf ServerCertificateValidationCallback

        ' CodiceCliente starts out holding the version string, not a customer code, until the
        ' caller sets the property.
        Me.CodiceCliente = GetVersion()

    End Sub

    ''' <summary>
    ''' ServicePointManager.ServerCertificateValidationCallback is static, so the constructor's
    ''' assignment applies to every HTTPS connection in the AppDomain and each new instance assigns
    ''' it again. A certificate is accepted only when the policy check reports no errors; an expired
    ''' or name-mismatched certificate yields a non-None value and the connection fails.
    ''' </summary>
    Private Function ServerCertificateValidationCallback(sender As Object, certificate As X509Certificate, chain As X509Chain, sslPolicyErrors As SslPolicyErrors) As Boolean
        Return sslPolicyErrors = SslPolicyErrors.None
    End Function

    '-----------------------------------------------------------------------------

    Public Property UsaServerDiTest As Boolean
        Get
            Return mUsaServerDiTest
        End Get
        Set(value As Boolean)
            mUsaServerDiTest = value
        End Set
    End Property

    Public Property CodiceCliente As String
        Get
            Return mCodiceCliente
        End Get
        Set(value As String)
            mCodiceCliente = value
        End Set
    End Property

    Public Property PasswordServizi As String
        Get
            Return mPasswordServizi
        End Get
        Set(value As String)
            mPasswordServizi = value
        End Set
    End Property

    Public Property Pluto As String

    Public Function Contatto() As Boolean
        ' Only the credentials are sent; the Boolean the service returns reaches the caller
        ' unchanged.
        Return ChiamaWS(Function(c) c.Contatto(CodiceCliente, GetPasswordServiziWs()))
    End Function

    Public Sub CreaEsitoCommittente(ByVal pCodiceUfficio As String, ByVal pIdSdi As Double, ByVal pEsitoCommittente As Integer, ByVal pNote As String)
        ' CLng rounds pIdSdi half to even, so 7.5 becomes 8 and 6.5 becomes 6, and a value outside
        ' the Long range throws OverflowException inside the delegate before anything is sent. The
        ' Integer outcome is cast to TipoEsitoCommittenteEnum with no range check, so numbers the
        ' enum does not define are sent as they are.
        ChiamaWS(Sub(c) c.CreaEsitoCommittente(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi), CType(pEsitoCommittente, FatturaPaWS.DorvoRoWS.TipoEsitoCommittenteEnum), pNote))
    End Sub

    Public Function GetAutorizzazioni() As DorvoRo_Autorizzazione
        ' The raw Autorizzazione is handed to the DorvoRo_Autorizzazione constructor rather than
        ' returned directly.
        Dim retObj As Autorizzazione = ChiamaWS(Function(c) c.GetAutorizzazioni(CodiceCliente, GetPasswordServiziWs))
        Return New DorvoRo_Autorizzazione(retObj)
    End Function

    Public Function GetEsito(ByVal pCodiceUfficio As String, ByVal pIdSdi As Double, ByVal pIdEsito As String) As Byte()
        ' Unlike most getters, the service's byte array is returned directly, with no wrapper.
        Return ChiamaWS(Function(c) c.GetEsito(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi), pIdEsito))
    End Function

    Public Function GetFattura(ByVal pCodiceUfficio As String, ByVal pIdSdi As Double) As DorvoRo_Fattura
        Dim retObj As Fattura

        retObj = ChiamaWS(Function(c) c.GetFattura(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi)))
        Return New DorvoRo_Fattura(retObj)
    End Function


    Public Function GetFatture(ByVal pCodiceUfficio As String) As DorvoRo_DatiFattura()
        Dim retObj() As DatiFattura = ChiamaWS(Function(c) c.GetFatture(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio))
        ' An empty result declares RetArr(-1), which VB creates as a zero-length array, and the
        ' loop body never runs, so the caller gets an empty array.
        Dim RetArr(retObj.Length - 1) As DorvoRo_DatiFattura
        For i As Integer = 0 To retObj.Length - 1
            RetArr(i) = New DorvoRo_DatiFattura(retObj(i))
        Next
        Return RetArr
    End Function

    Public Function GetFattureParam(ByVal pCodiceUfficio As String, ByVal pDataInizio As Object, ByVal pDataFinie As Object, ByVal pStatoEsitiEnum As Object, ByVal pStatoProtocolloEnum As Integer) As DorvoRo_DatiFattura()

        Dim request As GetFattureRequest = New GetFattureRequest
        ' The date bounds arrive as Object from COM and are converted to DateTime? by
        ' Utils.NullToNullableDate before going into the request.
        request.DataInizio = Utils.NullToNullableDate(pDataInizio, True)
        request.DataFine = Utils.NullToNullableDate(pDataFinie, True)
        ' StatoEsiti is set only when Utils.IsNullOrNothingOrEmptyString finds a value; otherwise
        ' the request keeps its own default. CInt accepts a number or a numeric string, so "3"
        ' becomes 3, while a non-numeric string throws InvalidCastException.
        If Not Utils.IsNullOrNothingOrEmptyString(pStatoEsitiEnum) Then request.StatoEsiti = CType(CInt(pStatoEsitiEnum), StatoEsitiEnum)
        ' StatoProtocollo is always sent; StatoRegistrazione is never set here and keeps the
        ' request default, unlike GetFattureParamStatoReg and GetFattureParamBis.
        request.StatoProtocollo = CType(pStatoProtocolloEnum, FatturaPaWS.DorvoRoWS.StatoProtocolloEnum)

        ' The lambda captures the finished request; the credentials are read only when the
        ' delegate runs.
        Dim retObj() As DatiFattura = ChiamaWS(Function(c) c.GetFattureParam(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, request))

        Dim RetArr(retObj.Length - 1) As DorvoRo_DatiFattura
        For i As Integer = 0 To retObj.Length - 1
            RetArr(i) = New DorvoRo_DatiFattura(retObj(i))
        Next
        Return RetArr

    End Function

    Public Sub SetProtocollo(ByVal pCodiceUfficio As String,
                             ByVal pIdSdi As Double,
                             ByVal pNumeroFattura As String,
                             ByVal pNumeroProtocollo As String,
                             ByVal pDataProtocollo As Object,
                             ByVal pNumeroRegistrazione As String,
                             ByVal pDataRegistrazione As Object)

        ' Both dates are converted before ChiamaWS, so a conversion error surfaces before any
        ' client is built.
        Dim DataProto As DateTime? = Utils.NullToNullableDate(pDataProtocollo, True)
        Dim DataRegis As DateTime? = Utils.NullToNullableDate(pDataRegistrazione, True)
        ChiamaWS(Sub(c) c.SetProtocollo(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi), pNumeroFattura, pNumeroProtocollo, DataProto, pNumeroRegistrazione, DataRegis))

    End Sub


    Public Sub ResetData()
        ChiamaWS(Sub(c) c.ResetData(CodiceCliente, GetPasswordServiziWs))
    End Sub

    Protected Function GetPasswordServiziWs() As Byte()
        ' ASCII encoding turns each character outside the ASCII range into "?", so such passwords
        ' reach the service altered; a Nothing password makes GetBytes throw
        ' ArgumentNullException.
        Return ASCIIEncoding.ASCII.GetBytes(PasswordServizi)
    End Function

    ''' <summary>
    ''' Always throws, so a COM caller can exercise its error handling; no value is ever returned.
    ''' </summary>
    Public Function GeneraErrore() As Boolean
        Throw New Exception("Errore di test generato per testatre la gestione degli errori")
    End Function

    Public Sub CreaEsitoCommittenteSingolaFattura(ByVal pCodiceUfficio As String, ByVal pIdSdi As Double,
    ByVal pNumeroFattura As String, ByVal pEsitoCommittente As Integer, ByVal pNote As String)
        ' Same conversions as CreaEsitoCommittente, with pNumeroFattura sent between the id and
        ' the outcome.
        ChiamaWS(Sub(c) c.CreaEsitoCommittenteSingolaFattura(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi),
            pNumeroFattura, CType(pEsitoCommittente, FatturaPaWS.DorvoRoWS.TipoEsitoCommittenteEnum), pNote))
    End Sub

    Public Function GetFatturaDisinbustata(ByVal pCodiceUfficio As String, ByVal pIdSdi As Double) As DorvoRo_Fattura
        Dim retObj As Fattura

        ' Calls the GetFatturaDisinbustata operation instead of GetFattura; the result gets the
        ' same DorvoRo_Fattura wrapper.
        retObj = ChiamaWS(Function(c) c.GetFatturaDisinbustata(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi)))
        Return New DorvoRo_Fattura(retObj)
    End Function

    Public Function GetFattureParamStatoReg(ByVal pCodiceUfficio As String, ByVal pDataInizio As Object, ByVal pDataFinie As Object,
     ByVal pStatoEsitiEnum As Object, ByVal pStatoProtocolloEnum As Integer, ByVal pStatoRegistrazioneEnum As Integer) As DorvoRo_DatiFattura()
        ' Builds the same filter as GetFattureParam and also sends StatoRegistrazione, cast from
        ' Integer without a range check.
        Dim request As GetFattureRequest = New GetFattureRequest
        request.DataInizio = Utils.NullToNullableDate(pDataInizio, True)
        request.DataFine = Utils.NullToNullableDate(pDataFinie, True)
        If Not Utils.IsNullOrNothingOrEmptyString(pStatoEsitiEnum) Then request.StatoEsiti = CType(CInt(pStatoEsitiEnum), StatoEsitiEnum)
        request.StatoProtocollo = CType(pStatoProtocolloEnum, FatturaPaWS.DorvoRoWS.StatoProtocolloEnum)
        request.StatoRegistrazione = CType(pStatoRegistrazioneEnum, FatturaPaWS.DorvoRoWS.StatoRegistrazioneEnum)

        Dim retObj() As DatiFattura = ChiamaWS(Function(c) c.GetFattureParam(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, request))

        Dim RetArr(retObj.Length - 1) As DorvoRo_DatiFattura
        For i As Integer = 0 To retObj.Length - 1
            RetArr(i) = New DorvoRo_DatiFattura(retObj(i))
        Next
        Return RetArr

    End Function

    Public Sub SetProtocolloSezionale(ByVal pCodiceUfficio As String,
                             ByVal pIdSdi As Double,
                             ByVal pNumeroFattura As String,
                             ByVal pNumeroProtocollo As String,
                             ByVal pDataProtocollo As Object,
                             ByVal pNumeroRegistrazione As String,
                             ByVal pDataRegistrazione As Object, ByVal pSezionale As String)

        ' Same conversions as SetProtocollo, with pSezionale passed as the last argument.
        Dim DataProto As DateTime? = Utils.NullToNullableDate(pDataProtocollo, True)
        Dim DataRegis As DateTime? = Utils.NullToNullableDate(pDataRegistrazione, True)
        ChiamaWS(Sub(c) c.SetProtocolloSezionale(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi), pNumeroFattura, pNumeroProtocollo, DataProto, pNumeroRegistrazione, DataRegis, pSezionale))
    End Sub

    Public Sub SetDatiProtocollo(ByVal pCodiceUfficio As String, ByVal pIdSdi As Double, ByVal pNumeroFattura As String, ByVal pNumeroProtocollo As String, ByVal pDataProtocollo As Object)
        ' Only the protocol number and date are sent here, with no registration fields.
        Dim DataProto As DateTime? = Utils.NullToNullableDate(pDataProtocollo, True)
        ChiamaWS(Sub(c) c.SetDatiProtocollo(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi), pNumeroFattura,
            pNumeroProtocollo, DataProto))
    End Sub

    Public Sub SetDatiProtocolloLottoIntero(ByVal pCodiceUfficio As String,
ByVal pIdSdi As Double, ByVal pNumeroProtocollo As String, ByVal pDataProtocollo As Object)
        ' No invoice number is passed; the protocol data is sent against the id alone.
        Dim DataProto As DateTime? = Utils.NullToNullableDate(pDataProtocollo, True)
        ChiamaWS(Sub(c) c.SetDatiProtocolloLottoIntero(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi),
            pNumeroProtocollo, DataProto))
    End Sub

    Public Sub SetDatiRegistrazione(ByVal pCodiceUfficio As String, ByVal pIdSdi As Double, ByVal pNumeroFattura As String, ByVal pNumeroRegistrazione As String, ByVal pDataRegistrazione As Object, ByVal pSezionale As String)
        ' DataProto holds the registration date here and is sent in the registration date
        ' position.
        Dim DataProto As DateTime? = Utils.NullToNullableDate(pDataRegistrazione, True)
        ChiamaWS(Sub(c) c.SetDatiRegistrazione(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi), pNumeroFattura, pNumeroRegistrazione, DataProto, pSezionale))
    End Sub

    Public Function GetFattura2(ByVal pCodiceUfficio As String, ByVal pIdSdi As Double) As DorvoRo_Fattura2
        Dim retObj As Fattura
        ' Same GetFattura operation as GetFattura; only the wrapper type, DorvoRo_Fattura2,
        ' differs.
        retObj = ChiamaWS(Function(c) c.GetFattura(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi)))
        Return New DorvoRo_Fattura2(retObj)
    End Function

    ''' <summary>
    ''' This uses the same service operation as GetFatturaDisinbustata, returned in the
    ''' DorvoRo_Fattura2 wrapper.
    ''' </summary>
    Public Function GetFatturaDisinbustata2(ByVal pCodiceUfficio As String, ByVal pIdSdi As Double) As DorvoRo_Fattura2
        Dim retObj As Fattura

        retObj = ChiamaWS(Function(c) c.GetFatturaDisinbustata(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, CLng(pIdSdi)))
        Return New DorvoRo_Fattura2(retObj)
    End Function

    Public Function GetVersion() As String
        ' Fixed string; the constructor also copies it into CodiceCliente.
        Return "1.0.0.5"
    End Function

    Public Property AttivaFixReaderQuotaExtension As Boolean
        Get
            Return mAttivaFixReaderQuotaExtension
        End Get
        Set(value As Boolean)
            mAttivaFixReaderQuotaExtension = value
        End Set
    End Property

    Public Function GetFattureParam3(ByVal pCodiceUfficio As String, ByVal pDataInizio As Object, ByVal pDataFinie As Object, ByVal pStatoEsitiEnum As Object, ByVal pStatoProtocolloEnum As Integer, ByVal pStatoRegistrazioneEnum As Integer, ByVal pDataProtocolloInizio As DateTime, ByVal pDataProtocolloFine As DateTime, ByVal pDataRegistrazioneInizio As DateTime, ByVal pDataRegistrazioneFine As DateTime, ByVal pNumeroProtocollo As String, ByVal pNumeroRegistrazione As String, ByVal pSezionale As String, ByVal pStatoArchiviazioneEnum As Object) As DorvoRo_DatiFattura()
        MsgBox("DLL FatturaPaDtoNetCOM, Classe DorvoRoFpa, Metodo GetFattureParam3: Metodo non attivo, contattare l'assistenza.")
    End Function

    Public Property LogXML As Boolean
        Get
            Return mLogXML
        End Get
        Set(value As Boolean)
            mLogXML = value
        End Set
    End Property

    Public Function GetFattureParamBis(ByVal pCodiceUfficio As String, ByVal pDataInizio As Object, ByVal pDataFinie As Object, ByVal pStatoEsitiEnum As Object, ByVal pStatoProtocolloEnum As Integer, ByVal pStatoRegistrazioneEnum As Integer) As DorvoRo_DatiFattura()
        ' Builds the same request and calls the same GetFattureParam operation as
        ' GetFattureParamStatoReg, so both give the same result for the same arguments.
        Dim request As GetFattureRequest = New GetFattureRequest
        request.DataInizio = Utils.NullToNullableDate(pDataInizio, True)
        request.DataFine = Utils.NullToNullableDate(pDataFinie, True)
        If Not Utils.IsNullOrNothingOrEmptyString(pStatoEsitiEnum) Then request.StatoEsiti = CType(CInt(pStatoEsitiEnum), StatoEsitiEnum)
        request.StatoProtocollo = CType(pStatoProtocolloEnum, FatturaPaWS.DorvoRoWS.StatoProtocolloEnum)
        request.StatoRegistrazione = CType(pStatoRegistrazioneEnum, FatturaPaWS.DorvoRoWS.StatoRegistrazioneEnum)

        Dim retObj() As DatiFattura = ChiamaWS(Function(c) c.GetFattureParam(CodiceCliente, GetPasswordServiziWs, pCodiceUfficio, request))

        ' As in the other list methods, an empty result yields a zero-length array.
        Dim RetArr(retObj.Length - 1) As DorvoRo_DatiFattura
        For i As Integer = 0 To retObj.Length - 1
            RetArr(i) = New DorvoRo_DatiFattura(retObj(i))
        Next
        Return RetArr
    End Function

End Class
