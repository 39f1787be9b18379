' These classes turn invoice data returned by the FatturaPaWS.DorvoRoWS service into COM-visible
' objects that COM clients can read by property name or dispatch id. DorvoRo_DatiFattura's service
' constructor copies the scalar fields and then converts each of its three nested arrays element
' by element into DorvoRo_CorpoFattura, DorvoRo_EsitoFattura and DorvoRo_LogFattura wrappers, so
' one call translates the whole result tree. Nullable service dates become Object properties that
' stay Nothing when the service sent no value. Objects made with the parameterless constructors
' keep default values until a client sets properties.
Imports System.Runtime.InteropServices

''' <summary>
''' The three GUIDs fix the COM identity of the class, its default interface and its events
''' interface; registered clients locate the type by them, so changing any of them breaks clients
''' built against the current values.
''' </summary>
<ComClass(DorvoRo_CorpoFattura.ClassId, DorvoRo_CorpoFattura.InterfaceId, DorvoRo_CorpoFattura.EventsId)>
Public Class DorvoRo_CorpoFattura
    Public Const ClassId As String = "B5D97190-5051-48A3-9300-035C9367A058"
    Public Const InterfaceId As String = "27052FC2-3F68-4BEB-A185-02706B433C5B"
    Public Const EventsId As String = "BF03061C-FB1C-4EC9-BA8F-B34D2B49362B"

    ''' <summary>
    ''' A public parameterless constructor is required for COM creation; an instance made this way
    ''' has Nothing strings and dates, a zero amount and zero status until properties are assigned.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' p must not be Nothing, or the first line throws. The two nullable dates are copied only when
    ''' HasValue is true; otherwise their Object fields stay Nothing and reach a COM client as an
    ''' empty variant rather than a zero date.
    ''' </summary>
    Public Sub New(p As FatturaPaWS.DorvoRoWS.CorpoFattura)
        If p.DataProtocollo.HasValue Then Me.DataProtocolloField = p.DataProtocollo.Value
        If p.DataRegistrazione.HasValue Then Me.DataRegistrazioneField = p.DataRegistrazione.Value

        ' These values are copied as they are; strings keep the service's references, which is
        ' harmless because .NET strings are immutable.
        Me.DataFatturaField = p.DataFattura
        Me.NumeroFatturaField = p.NumeroFattura
        Me.NumeroProtocolloField = p.NumeroProtocollo
        Me.NumeroRegistrazioneField = p.NumeroRegistrazione
        Me.SezionaleField = p.Sezionale
        Me.StatoEsitiField = p.StatoEsiti
        Me.ImportoPagamentoField = p.ImportoPagamento
    End Sub

    ''' <summary>
    ''' Holds the date as a non-nullable Date, so an object built without a value reports 1 January
    ''' year 1 rather than an empty value.
    ''' </summary>
    Private DataFatturaField As Date
    <DispId(1)>
    Public Property DataFattura As Date
        Get
            Return Me.DataFatturaField
        End Get
        Set(value As Date)
            ' Comparing before assigning gives the same end state as a plain assignment; the check
            ' only skips a write of an equal value.
            If Not Date.Equals(Me.DataFatturaField, value) Then
                Me.DataFatturaField = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Typed as Object rather than Date so that it can hold Nothing for an absent date; the setter
    ''' does no type check, so a client can store any value here.
    ''' </summary>
    Private DataProtocolloField As Object
    <DispId(2)>
    Public Property DataProtocollo As Object
        Get
            Return Me.DataProtocolloField
        End Get
        Set(value As Object)
            Me.DataProtocolloField = value
        End Set
    End Property

    Private DataRegistrazioneField As Object
    <DispId(3)>
    Public Property DataRegistrazione As Object
        Get
            Return Me.DataRegistrazioneField
        End Get
        Set(value As Object)
            Me.DataRegistrazioneField = value
        End Set
    End Property

    Private NumeroFatturaField As String
    <DispId(4)>
    Public Property NumeroFattura As String
        Get
            Return Me.NumeroFatturaField
        End Get
        Set(value As String)
            ' ReferenceEquals compares instances, not text, so an equal string held in a different
            ' instance is still assigned; the resulting value is the same either way.
            If Not Object.ReferenceEquals(Me.NumeroFatturaField, value) Then
                Me.NumeroFatturaField = value
            End If
        End Set
    End Property

    Private NumeroProtocolloField As String
    <DispId(5)>
    Public Property NumeroProtocollo As String
        Get
            Return Me.NumeroProtocolloField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.NumeroProtocolloField, value) Then
                Me.NumeroProtocolloField = value
            End If
        End Set
    End Property

    Private NumeroRegistrazioneField As String
    <DispId(6)>
    Public Property NumeroRegistrazione As String
        Get
            Return Me.NumeroRegistrazioneField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.NumeroRegistrazioneField, value) Then
                Me.NumeroRegistrazioneField = value
            End If
        End Set
    End Property

    Private SezionaleField As String
    <DispId(7)>
    Public Property Sezionale As String
        Get
            Return Me.SezionaleField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.SezionaleField, value) Then
                Me.SezionaleField = value
            End If
        End Set
    End Property

    Private StatoEsitiField As Integer
    <DispId(8)>
    Public Property StatoEsiti As Integer
        Get
            Return Me.StatoEsitiField
        End Get
        Set(value As Integer)
            If Not Integer.Equals(Me.StatoEsitiField, value) Then
                Me.StatoEsitiField = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The MarshalAs(Currency) on the property makes COM clients see this Decimal as the Currency
    ''' type, a 64-bit integer scaled by 10000, so 125.5 travels as 1255000 and only four decimal
    ''' places are carried.
    ''' </summary>
    Private ImportoPagamentoField As Decimal
    <DispId(9)>
    Public Property ImportoPagamento() As <MarshalAs(UnmanagedType.Currency)> Decimal
        Get
            Return Me.ImportoPagamentoField
        End Get
        Set(value As Decimal)
            Me.ImportoPagamentoField = value
        End Set
    End Property
End Class

''' <summary>
''' Separate GUID set from DorvoRo_CorpoFattura; each COM class needs its own identity, so these
''' must not be shared or reused.
''' </summary>
<ComClass(DorvoRo_DatiFattura.ClassId, DorvoRo_DatiFattura.InterfaceId, DorvoRo_DatiFattura.EventsId)>
Public Class DorvoRo_DatiFattura
    Public Const ClassId As String = "72D84506-A9B3-4691-BA5F-12873E483EAB"
    Public Const InterfaceId As String = "DEFC72AA-13C2-464B-8DB7-60CCCBC12882"
    Public Const EventsId As String = "96006227-3D86-4A2A-85FF-3E89F7960720"

    ''' <summary>
    ''' Needed for COM creation; the three list arrays stay Nothing here, unlike after the service
    ''' constructor, which always sets them to arrays, possibly empty.
    ''' </summary>
    Sub New()

    End Sub

    ''' <summary>
    ''' p and its three list arrays must be non-Nothing, because each loop reads Length directly.
    ''' Optional dates are copied only when present, as in DorvoRo_CorpoFattura, leaving Nothing
    ''' otherwise.
    ''' </summary>
    Public Sub New(p As FatturaPaWS.DorvoRoWS.DatiFattura)
        If p.DataPdA.HasValue Then Me.DataPdAField = p.DataPdA.Value
        If p.DataPdV.HasValue Then Me.DataPdVField = p.DataPdV.Value
        If p.DataRdV.HasValue Then Me.DataRdVField = p.DataRdV.Value

        Me.CodiceFiscaleMittenteField = p.CodiceFiscaleMittente
        Me.CodiceUfficioField = p.CodiceUfficio
        Me.DataPredisposizioneSupportoField = p.DataPredisposizioneSupporto
        Me.DataSdiField = p.DataSdi
        Me.FormatoField = p.Formato
        Me.IdDocumentoField = p.IdDocumento
        Me.IdPdVField = p.IdPdV
        Me.IdRdVField = p.IdRdV
        Me.IdSdiField = p.IdSdi
        Me.MittenteFatturaField = p.MittenteFattura
        Me.NomeFileField = p.NomeFile
        Me.PartitaIvaMittenteField = p.PartitaIvaMittente
        Me.StatoArchiviazioneField = p.StatoArchiviazione
        Me.StatoEsitiField = p.StatoEsiti
        Me.CanaleSdiField = p.CanaleSdi

        ' Each service element is wrapped through its class's constructor, so the nested objects
        ' are converted recursively along with the parent.
        Dim corpi As New List(Of DorvoRo_CorpoFattura)
        ' The bound is Length - 1, so for a three-element array t runs 0, 1, 2 and the wrappers
        ' keep the service's order; for an empty array the range 0 To -1 runs no iterations and
        ' yields an empty array.
        For t As Integer = 0 To p.ListaCorpiFattura.Length - 1
            corpi.Add(New DorvoRo_CorpoFattura(p.ListaCorpiFattura(t)))
        Next

        ' ToArray creates a new array owned by this object; the service's array is not kept, so
        ' later changes to the service object do not show up here.
        Me.ListaCorpiFatturaField = corpi.ToArray

        ' Same conversion pattern as the bodies: one wrapper per outcome entry, in the original
        ' order.
        Dim esiti As New List(Of DorvoRo_EsitoFattura)
        For t As Integer = 0 To p.ListaEsitiFattura.Length - 1
            esiti.Add(New DorvoRo_EsitoFattura(p.ListaEsitiFattura(t)))
        Next

        Me.ListaEsitiFatturaField = esiti.ToArray

        ' Same conversion pattern for the log entries.
        Dim logs As New List(Of DorvoRo_LogFattura)
        For t As Integer = 0 To p.ListaLogFattura.Length - 1
            logs.Add(New DorvoRo_LogFattura(p.ListaLogFattura(t)))
        Next

        Me.ListaLogFatturaField = logs.ToArray
    End Sub

    Private CodiceUfficioField As String
    <DispId(1)>
    Public Property CodiceUfficio As String
        Get
            Return Me.CodiceUfficioField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.CodiceUfficioField, value) Then
                Me.CodiceUfficioField = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Object so the property can be Nothing when the service value had no date.
    ''' </summary>
    Private DataPdAField As Object
    <DispId(2)>
    Public Property DataPdA As Object
        Get
            Return Me.DataPdAField
        End Get
        Set(value As Object)
            Me.DataPdAField = value
        End Set
    End Property

    Private DataPdVField As Object
    <DispId(3)>
    Public Property DataPdV As Object
        Get
            Return Me.DataPdVField
        End Get
        Set(value As Object)
            Me.DataPdVField = value
        End Set
    End Property

    ''' <summary>
    ''' Non-nullable on both sides, so it is copied without a HasValue check.
    ''' </summary>
    Private DataPredisposizioneSupportoField As Date
    <DispId(4)>
    Public Property DataPredisposizioneSupporto As Date
        Get
            Return Me.DataPredisposizioneSupportoField
        End Get
        Set(value As Date)
            If Not Date.Equals(Me.DataPredisposizioneSupportoField, value) Then
                Me.DataPredisposizioneSupportoField = value
            End If
        End Set
    End Property

    Private DataRdVField As Object
    <DispId(5)>
    Public Property DataRdV As Object
        Get
            Return Me.DataRdVField
        End Get
        Set(value As Object)
            Me.DataRdVField = value
        End Set
    End Property

    Private DataSdiField As Date
    <DispId(6)>
    Public Property DataSdi As Date
        Get
            Return Me.DataSdiField
        End Get
        Set(value As Date)
            If Not Date.Equals(Me.DataSdiField, value) Then
                Me.DataSdiField = value
            End If
        End Set
    End Property

    Private FormatoField As String
    <DispId(7)>
    Public Property Formato As String
        Get
            Return Me.FormatoField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.FormatoField, value) Then
                Me.FormatoField = value
            End If
        End Set
    End Property

    Private IdDocumentoField As String
    <DispId(8)>
    Public Property IdDocumento As String
        Get
            Return Me.IdDocumentoField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.IdDocumentoField, value) Then
                Me.IdDocumentoField = value
            End If
        End Set
    End Property

    Private IdPdVField As String
    <DispId(9)>
    Public Property IdPdV As String
        Get
            Return Me.IdPdVField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.IdPdVField, value) Then
                Me.IdPdVField = value
            End If
        End Set
    End Property

    Private IdRdVField As String
    <DispId(10)>
    Public Property IdRdV As String
        Get
            Return Me.IdRdVField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.IdRdVField, value) Then
                Me.IdRdVField = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Stored as Double, so whole numbers above 2^53 (9,007,199,254,740,992) cannot all be
    ''' represented exactly and neighbouring identifiers in that range may read back equal.
    ''' </summary>
    Private IdSdiField As Double
    <DispId(11)>
    Public Property IdSdi As Double
        Get
            Return Me.IdSdiField
        End Get
        Set(value As Double)
            If Not Double.Equals(Me.IdSdiField, value) Then
                Me.IdSdiField = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' The getter returns this same array instance and the setter stores the caller's array without
    ''' copying, so changes made through either reference affect this object's contents.
    ''' </summary>
    Private ListaCorpiFatturaField() As DorvoRo_CorpoFattura
    <DispId(12)>
    Public Property ListaCorpiFattura As DorvoRo_CorpoFattura()
        Get
            Return Me.ListaCorpiFatturaField
        End Get
        Set(value As DorvoRo_CorpoFattura())
            If (Not Object.ReferenceEquals(Me.ListaCorpiFatturaField, value)) Then
                Me.ListaCorpiFatturaField = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same sharing rule as ListaCorpiFattura: the array is handed out and stored by reference.
    ''' </summary>
    Private ListaEsitiFatturaField() As DorvoRo_EsitoFattura
    <DispId(13)>
    Public Property ListaEsitiFattura As DorvoRo_EsitoFattura()
        Get
            Return Me.ListaEsitiFatturaField
        End Get
        Set(value As DorvoRo_EsitoFattura())
            If (Not Object.ReferenceEquals(Me.ListaEsitiFatturaField, value)) Then
                Me.ListaEsitiFatturaField = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Same sharing rule as ListaCorpiFattura for the log wrappers.
    ''' </summary>
    Private ListaLogFatturaField() As DorvoRo_LogFattura
    <DispId(14)>
    Public Property ListaLogFattura As DorvoRo_LogFattura()
        Get
            Return Me.ListaLogFatturaField
        End Get
        Set(value As DorvoRo_LogFattura())
            If (Not Object.ReferenceEquals(Me.ListaLogFatturaField, value)) Then
                Me.ListaLogFatturaField = value
            End If
        End Set
    End Property

    Private MittenteFatturaField As String
    <DispId(15)>
    Public Property MittenteFattura As String
        Get
            Return Me.MittenteFatturaField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.MittenteFatturaField, value) Then
                Me.MittenteFatturaField = value
            End If
        End Set
    End Property

    Private NomeFileField As String
    <DispId(16)>
    Public Property NomeFile As String
        Get
            Return Me.NomeFileField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.NomeFileField, value) Then
                Me.NomeFileField = value
            End If
        End Set
    End Property

    Private StatoArchiviazioneField As Integer
    <DispId(17)>
    Public Property StatoArchiviazione As Integer
        Get
            Return Me.StatoArchiviazioneField
        End Get
        Set(value As Integer)
            If Not Integer.Equals(Me.StatoArchiviazioneField, value) Then
                Me.StatoArchiviazioneField = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Copied from the service's invoice-level value; each body in ListaCorpiFattura carries its
    ''' own StatoEsiti, set separately from its own service object.
    ''' </summary>
    Private StatoEsitiField As Integer
    <DispId(18)>
    Public Property StatoEsiti As Integer
        Get
            Return Me.StatoEsitiField
        End Get
        Set(value As Integer)
            If Not Integer.Equals(Me.StatoEsitiField, value) Then
                Me.StatoEsitiField = value
            End If
        End Set
    End Property

    Private CodiceFiscaleMittenteField As String
    <DispId(19)>
    Public Property CodiceFiscaleMittente As String
        Get
            Return Me.CodiceFiscaleMittenteField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.CodiceFiscaleMittenteField, value) Then
                Me.CodiceFiscaleMittenteField = value
            End If
        End Set
    End Property

    Private PartitaIvaMittenteField As String
    <DispId(20)>
    Public Property PartitaIvaMittente As String
        Get
            Return Me.PartitaIvaMittenteField
        End Get
        Set(value As String)
            If Not Object.ReferenceEquals(Me.PartitaIvaMittenteField, value) Then
                Me.PartitaIvaMittenteField = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Placed last with the highest dispatch id; clients that call by id depend on these numbers,
    ''' so inserting a property must not renumber the existing ones.
    ''' </summary>
    Private CanaleSdiField As Integer
    <DispId(21)>
    Public Property CanaleSdi As Integer
        Get
            Return Me.CanaleSdiField
        End Get
        Set(value As Integer)
            If Not Integer.Equals(Me.CanaleSdiField, value) Then
                Me.CanaleSdiField = value
            End If
        End Set
    End Property
End Class
