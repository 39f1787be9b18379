' Exposes a service invoice record to COM as its DatiFattura, kept as the service type itself,
' together with the invoice file as raw bytes. The conversion constructor takes both references
' from p, and the properties only read or replace them.
Imports System.Runtime.InteropServices
Imports FatturaPaWS.DorvoRoWS

<ComClass(DorvoRo_Fattura.ClassId, DorvoRo_Fattura.InterfaceId, DorvoRo_Fattura.EventsId)>
Public Class DorvoRo_Fattura

  Public Const ClassId As String = "8584D366-D47C-4675-8C11-D4621BAD7EEE"
  Public Const InterfaceId As String = "F19F8701-A663-462A-B4CD-5EF932203F3B"
  Public Const EventsId As String = "424E9F9B-23C0-4B81-80D9-13A338B7AAD0"

  Private DatiFatturaField As FatturaPaWS.DorvoRoWS.DatiFattura
  Private FileFatturaField As Byte()

  Public Sub New()

  End Sub

  ''' <summary>
  ''' p must not be Nothing. The byte array reference is shared with p, so changes to its contents
  ''' through either object show in both.
  ''' </summary>
  Public Sub New(ByVal p As FatturaPaWS.DorvoRoWS.Fattura)
    DatiFatturaField = p.DatiFattura
    FileFatturaField = p.FileFattura
  End Sub

  <DispId(1)>
  Public Property DatiFattura() As FatturaPaWS.DorvoRoWS.DatiFattura
    Get
      Return Me.DatiFatturaField
    End Get
    Set(ByVal value As FatturaPaWS.DorvoRoWS.DatiFattura)
      If Not Object.ReferenceEquals(Me.DatiFatturaField, value) Then
        Me.DatiFatturaField = value
      End If
    End Set
  End Property

  <DispId(2)>
  Public Property FileFattura() As Byte()
    Get
      Return Me.FileFatturaField
    End Get
    Set(ByVal value As Byte())
      If Not Object.ReferenceEquals(Me.FileFatturaField, value) Then
        Me.FileFatturaField = value
      End If
    End Set
  End Property
End Class
