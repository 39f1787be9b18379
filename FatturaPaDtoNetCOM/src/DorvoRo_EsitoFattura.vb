' Wraps a result record from the FatturaPaWS.DorvoRoWS service in a COM-registered class with
' fixed class, interface and events GUIDs, so COM clients can read and set its values. The
' conversion constructor copies each value from the service object once. Nullable dates and the
' Accettazione and Consegna values are stored as Object and stay Nothing when the source has no
' value, so a COM client gets an empty Variant instead of a default. The two enum values are
' flattened to Integer codes. Properties only read and replace the copied fields, and nothing is
' written back to the service object.
Imports System.Runtime.InteropServices
Imports FatturaPaWS.DorvoRoWS

<ComClass(DorvoRo_EsitoFattura.ClassId, DorvoRo_EsitoFattura.InterfaceId, DorvoRo_EsitoFattura.EventsId)>
Public Class DorvoRo_EsitoFattura

  ''' <summary>
  ''' ComClass uses these three GUIDs to register the class, its default interface and its events
  ''' interface. Changing them breaks COM clients already bound to the old identifiers.
  ''' </summary>
  Public Const ClassId As String = "6F0B9AFF-8D0B-4CE8-849B-9046C21F0F06"
  Public Const InterfaceId As String = "A5960C33-3760-4A90-A4FB-923CB0710669"
  Public Const EventsId As String = "2E5A8442-FD5A-4983-9AE0-E7195D5E6712"

#Region "Custom properties"
  Private ContenutoEsitoField As String
  Private DataEsitoField As Date
  ''' <summary>
  ''' This is Object rather than Date so that a missing date can be held as Nothing. The constructor
  ''' stores a boxed Date here, but the property setter accepts any value.
  ''' </summary>
  Private DataPdAField As Object
  Private DataPdvField As Object
  Private DataRdVField As Object
  Private IdDocumentoField As String
  Private IdEsitoField As String
  Private IdPdvField As String
  Private IdRdVField As String
  ''' <summary>
  ''' Holds the numeric value of the service enum, taken with CInt. The setter does not check that
  ''' the number matches an enum member.
  ''' </summary>
  Private StatoArchiviazioneField As Integer
  Private TipoEsitoField As Integer
  Private NomeFileField As String
  Private NumeroFatturaRiferimentoField As String
  Private AccettazioneField As Object
  Private ConsegnaField As Object
#End Region

#Region "New for conversion"

  ''' <summary>
  ''' COM creation needs a public parameterless constructor. With it, strings and Object fields stay
  ''' Nothing and DataEsito stays at the default Date.
  ''' </summary>
  Public Sub New()

  End Sub

  ''' <summary>
  ''' p must not be Nothing, because the first member access would throw.
  ''' </summary>
  Public Sub New(p As FatturaPaWS.DorvoRoWS.EsitoFattura)
    ' For example, when p.DataPdA has no value the field keeps Nothing; when it holds a date, that
    ' date is stored boxed.
    If p.DataPdA.HasValue Then
      Me.DataPdAField = p.DataPdA.Value
    End If

    If p.DataPdv.HasValue Then
      Me.DataPdvField = p.DataPdv.Value
    End If

    If p.DataRdV.HasValue Then
      Me.DataRdVField = p.DataRdV.Value
    End If

    Me.ContenutoEsitoField = p.ContenutoEsito
    Me.DataEsitoField = p.DataEsito
    Me.IdDocumentoField = p.IdDocumento
    Me.IdEsitoField = p.IdEsito
    Me.IdPdvField = p.IdPdv
    Me.IdRdVField = p.IdRdV

    Me.NomeFileField = p.NomeFile
    Me.NumeroFatturaRiferimentoField = p.NumeroFatturaRiferimento

    ' CInt yields the enum's underlying number, so an enum member whose value is 2 is stored as 2.
    Me.StatoArchiviazioneField = CInt(p.StatoArchiviazione)
    Me.TipoEsitoField = CInt(p.TipoEsito)

    Me.ContenutoEsitoField = p.ContenutoEsito

    If p.Accettazione.HasValue Then
      Me.AccettazioneField = p.Accettazione.Value
    End If

    If p.Consegna.HasValue Then
      Me.ConsegnaField = p.Consegna.Value
    End If
  End Sub
#End Region

#Region "property"

  ''' <summary>
  ''' DispId fixes the dispatch number that late-bound clients call. Numbers 1 to 15 follow the
  ''' declaration order.
  ''' </summary>
  <DispId(1)>
  Public Property ContenutoEsito() As String
    Get
      Return Me.ContenutoEsitoField
    End Get
    Set(ByVal value As String)
      ' ReferenceEquals skips the assignment only when the same string instance is passed. An
      ' equal but distinct string is still assigned, so the result matches a plain assignment.
      If Not Object.ReferenceEquals(Me.ContenutoEsitoField, value) Then
        Me.ContenutoEsitoField = value
      End If
    End Set
  End Property

  <DispId(2)>
  Public Property DataEsito() As Date
    Get
      Return Me.DataEsitoField
    End Get
    Set(ByVal value As Date)
      ' Date.Equals compares the stored ticks, so setting an equal date leaves the field
      ' unchanged.
      If Not Me.DataEsitoField.Equals(value) Then
        Me.DataEsitoField = value
      End If
    End Set
  End Property

  <DispId(3)>
  Public Property DataPdA() As Object
    Get
      Return Me.DataPdAField
    End Get
    Set(ByVal value As Object)
      ' The value is stored without any check, so a COM client may set any Variant here, not only
      ' a date.
      Me.DataPdAField = value
    End Set
  End Property

  <DispId(4)>
  Public Property DataPdv() As Object
    Get
      Return Me.DataPdvField
    End Get
    Set(ByVal value As Object)
      Me.DataPdvField = value
    End Set
  End Property

  <DispId(5)>
  Public Property DataRdV() As Object
    Get
      Return Me.DataRdVField
    End Get
    Set(ByVal value As Object)
      Me.DataRdVField = value
    End Set
  End Property

  <DispId(6)>
  Public Property IdDocumento() As String
    Get
      Return Me.IdDocumentoField
    End Get
    Set(ByVal value As String)
      If Not Object.ReferenceEquals(Me.IdDocumentoField, value) Then
        Me.IdDocumentoField = value
      End If
    End Set
  End Property

  <DispId(7)>
  Public Property IdEsito() As String
    Get
      Return Me.IdEsitoField
    End Get
    Set(ByVal value As String)
      If Not Object.ReferenceEquals(Me.IdEsitoField, value) Then
        Me.IdEsitoField = value
      End If
    End Set
  End Property

  <DispId(8)>
  Public Property IdPdv() As String
    Get
      Return Me.IdPdvField
    End Get
    Set(ByVal value As String)
      If Not Object.ReferenceEquals(Me.IdPdvField, value) Then
        Me.IdPdvField = value
      End If
    End Set
  End Property

  <DispId(9)>
  Public Property IdRdV() As String
    Get
      Return Me.IdRdVField
    End Get
    Set(ByVal value As String)
      If Not Object.ReferenceEquals(Me.IdRdVField, value) Then
        Me.IdRdVField = value
      End If
    End Set
  End Property

  <DispId(10)>
  Public Property StatoArchiviazione() As Integer
    Get
      Return Me.StatoArchiviazioneField
    End Get
    Set(ByVal Value As Integer)
      Me.StatoArchiviazioneField = Value
    End Set
  End Property

  <DispId(11)>
  Public Property TipoEsito() As Integer
    Get
      Return Me.TipoEsitoField
    End Get
    Set(ByVal Value As Integer)
      Me.TipoEsitoField = Value
    End Set
  End Property

  <DispId(12)>
  Public Property NomeFile() As String
    Get
      Return Me.NomeFileField
    End Get
    Set(ByVal value As String)
      If Not Object.ReferenceEquals(Me.NomeFileField, value) Then
        Me.NomeFileField = value
      End If
    End Set
  End Property

  <DispId(13)>
  Public Property NumeroFatturaRiferimento() As String
    Get
      Return Me.NumeroFatturaRiferimentoField
    End Get
    Set(ByVal value As String)
      If Not Object.ReferenceEquals(Me.NumeroFatturaRiferimentoField, value) Then
        Me.NumeroFatturaRiferimentoField = value
      End If
    End Set
  End Property

  <DispId(14)>
  Public Property Accettazione() As Object
    Get
      Return Me.AccettazioneField
    End Get
    Set(ByVal Value As Object)
      ' Object.Equals compares the boxed values by value, and Nothing equals Nothing. An equal
      ' value therefore keeps the instance already stored.
      If Not Object.Equals(Me.AccettazioneField, Value) Then
        Me.AccettazioneField = Value
      End If
    End Set
  End Property

  <DispId(15)>
  Public Property Consegna() As Object
    Get
      Return Me.ConsegnaField
    End Get
    Set(ByVal Value As Object)
      If Not Object.Equals(Me.ConsegnaField, Value) Then
        Me.ConsegnaField = Value
      End If
    End Set
  End Property

#End Region

End Class
