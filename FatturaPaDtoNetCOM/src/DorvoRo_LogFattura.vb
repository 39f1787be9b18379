' Copies a service log entry's text, timestamp and KeyS3 string into a COM-registered class so COM
' clients can read or set them. The conversion constructor takes p's three values once, so later
' changes to p do not show here. The properties only read and replace these fields.
Imports System.Runtime.InteropServices
Imports FatturaPaWS.DorvoRoWS

<ComClass(DorvoRo_LogFattura.ClassId, DorvoRo_LogFattura.InterfaceId, DorvoRo_LogFattura.EventsId)>
Public Class DorvoRo_LogFattura

  Public Const ClassId As String = "E4A4BBE2-2E24-42D2-9FF4-FD9CC037D314"
  Public Const InterfaceId As String = "0F8051BC-AAF4-4D23-AC35-F1C66AB11732"
  Public Const EventsId As String = "F6D260D2-CED3-4C0B-A33E-707ADF06288D"

#Region "Custom properties"
  Private ContenutoField As String
  Private DataField As Date
  Private KeyS3Field As String
#End Region

#Region "New for conversion"

  ''' <summary>
  ''' COM needs this constructor. Afterward Contenuto and KeyS3 stay Nothing and Data stays at the
  ''' default Date.
  ''' </summary>
  Public Sub New()

  End Sub

  ''' <summary>
  ''' p must not be Nothing, because the first member access would throw.
  ''' </summary>
  Public Sub New(p As FatturaPaWS.DorvoRoWS.LogFattura)
    Me.ContenutoField = p.Contenuto
    Me.DataField = p.Data
    Me.KeyS3Field = p.KeyS3
  End Sub
#End Region

#Region "property"
  <DispId(1)>
  Public Property Contenuto() As String
    Get
      Return Me.ContenutoField
    End Get
    Set(ByVal value As String)
      If Not Object.ReferenceEquals(Me.ContenutoField, value) Then
        Me.ContenutoField = value
      End If
    End Set
  End Property

  <DispId(2)>
  Public Property Data() As Date
    Get
      Return Me.DataField
    End Get
    Set(ByVal value As Date)
      ' An equal Date leaves the field as it is, which has the same effect as assigning it.
      If Not Me.DataField.Equals(value) Then
        Me.DataField = value
      End If
    End Set
  End Property

  <DispId(3)>
  Public Property KeyS3() As String
    Get
      Return Me.KeyS3Field
    End Get
    Set(ByVal value As String)
      If Not Object.ReferenceEquals(Me.KeyS3Field, value) Then
        Me.KeyS3Field = value
      End If
    End Set
  End Property

#End Region

End Class
