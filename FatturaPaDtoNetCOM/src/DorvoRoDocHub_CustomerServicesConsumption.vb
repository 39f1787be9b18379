''' <summary>
''' Exposes to COM clients a flat, read-write copy of one customer's service-consumption record
''' returned by the DorvoRoDocHubWS web service. The parameterless constructor leaves every field at
''' its type default. The other constructor copies the service object field by field: it turns Id
''' into a string and passes the used and remaining credit through Utils.NullToDecimal with zero as
''' the fallback. Each property then simply reads or writes its private backing field, with no
''' validation or cross-field logic.
''' </summary>
<ComClass(DorvoRoDocHub_CustomerServicesConsumption.ClassId, DorvoRoDocHub_CustomerServicesConsumption.InterfaceId, DorvoRoDocHub_CustomerServicesConsumption.EventsId)> _
Public Class DorvoRoDocHub_CustomerServicesConsumption

    ''' <summary>
    ''' The ComClass attribute takes these three GUIDs as the class, interface and events identities
    ''' that COM clients bind to, so changing any of them breaks already registered callers.
    ''' </summary>
    Public Const ClassId As String = "A0CF5E97-EB02-4EB5-8C0F-5C7009050C22"
    Public Const InterfaceId As String = "F38509D2-F26A-4994-BA96-7C635DC65ED0"
    Public Const EventsId As String = "25A1A2C5-304C-44DC-90BD-5E35F01B5C6C"

    ''' <summary>
    ''' COM activation needs a public parameterless constructor, so this one stays even though it is
    ''' empty.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' A Nothing argument throws NullReferenceException at the first member access, before any
    ''' field is set.
    ''' </summary>
    Public Sub New(p As FatturaPaWS.DorvoRoDocHubWS.CustomerServicesConsumption)
        ' Id is stored as text whatever its type on the service object, so callers compare it as a
        ' string.
        Me.Id = p.Id.ToString()
        Me.IdServizio = p.IdServizio
        Me.Descrizione = p.Descrizione
        Me.IdCliente = p.IdCliente
        Me.Costo = p.Costo
        Me.Credito = p.Credito
        ' Only these two credit values go through Utils.NullToDecimal with Decimal.Zero as the
        ' fallback; Costo and Credito above are copied as they are.
        Me.CreditoUsato = Utils.NullToDecimal(p.CreditoUsato, Decimal.Zero)
        Me.CreditoResiduo = Utils.NullToDecimal(p.CreditoResiduo, Decimal.Zero)
        Me.DataCredito = p.DataCredito
        Me.Attivo = p.Attivo
        Me.Note = p.Note
        Me.Utente = p.Utente
        Me.DataCreazione = p.DataCreazione
        Me.DataModifica = p.DataModifica
    End Sub

    ''' <summary>
    ''' Id is the only identifier kept as String; IdServizio and IdCliente stay Integer.
    ''' </summary>
    Private idField As String
    Public Property Id As String
        Get
            Return Me.idField
        End Get
        Set(value As String)
            Me.idField = value
        End Set
    End Property

    Private idServizioField As Integer
    Public Property IdServizio() As Integer
        Get
            Return Me.idServizioField
        End Get
        Set(value As Integer)
            Me.idServizioField = value
        End Set
    End Property

    Private descrizioneField As String
    Public Property Descrizione() As String
        Get
            Return Me.descrizioneField
        End Get
        Set(value As String)
            Me.descrizioneField = value
        End Set
    End Property

    Private idClienteField As Integer
    Public Property IdCliente() As Integer
        Get
            Return Me.idClienteField
        End Get
        Set(value As Integer)
            Me.idClienteField = value
        End Set
    End Property

    Private costoField As Decimal
    Public Property Costo() As Decimal
        Get
            Return Me.costoField
        End Get
        Set(value As Decimal)
            Me.costoField = value
        End Set
    End Property

    Private creditoField As Decimal
    Public Property Credito() As Decimal
        Get
            Return Me.creditoField
        End Get
        Set(value As Decimal)
            Me.creditoField = value
        End Set
    End Property

    Private creditoUsatoField As Decimal
    Public Property CreditoUsato() As Decimal
        Get
            Return Me.creditoUsatoField
        End Get
        Set(value As Decimal)
            Me.creditoUsatoField = value
        End Set
    End Property

    Private creditoResiduoField As Decimal
    ''' <summary>
    ''' The setters keep no relation between Credito, CreditoUsato and CreditoResiduo; each value is
    ''' stored exactly as given.
    ''' </summary>
    Public Property CreditoResiduo() As Decimal
        Get
            Return Me.creditoResiduoField
        End Get
        Set(value As Decimal)
            Me.creditoResiduoField = value
        End Set
    End Property

    Private dataCreditoField As Date
    Public Property DataCredito() As Date
        Get
            Return Me.dataCreditoField
        End Get
        Set(value As Date)
            Me.dataCreditoField = value
        End Set
    End Property

    Private attivoField As Boolean
    Public Property Attivo() As Boolean
        Get
            Return Me.attivoField
        End Get
        Set(value As Boolean)
            Me.attivoField = value
        End Set
    End Property

    Private noteField As String
    Public Property Note() As String
        Get
            Return Me.noteField
        End Get
        Set(value As String)
            Me.noteField = value
        End Set
    End Property

    Private utenteField As String
    Public Property Utente() As String
        Get
            Return Me.utenteField
        End Get
        Set(value As String)
            Me.utenteField = value
        End Set
    End Property

    Private dataCreazioneField As Date
    Public Property DataCreazione() As Date
        Get
            Return Me.dataCreazioneField
        End Get
        Set(value As Date)
            Me.dataCreazioneField = value
        End Set
    End Property

    Private dataModificaField As Date
    ''' <summary>
    ''' When built with the parameterless constructor and never set, this and the other Date
    ''' properties return the default Date value.
    ''' </summary>
    Public Property DataModifica() As Date
        Get
            Return Me.dataModificaField
        End Get
        Set(value As Date)
            Me.dataModificaField = value
        End Set
    End Property

End Class
