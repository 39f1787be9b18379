Imports Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices

''' <summary>
''' COM-visible wrapper for the read and write authorizations. The three GUIDs must match the
''' constants below.
''' </summary>
<ComClass("61C9E857-0D0C-449F-996E-7B472A87D7A3", _
          "2B81AD4B-60A9-45DF-94E0-A9824D289C26", _
          "D9869ADE-B8A0-4A97-8266-45D61EED8BE5")> _
Public Class DorvoRo_Autorizzazione


    'These  GUIDs provide the COM identity for this class
    'and its COM interfaces. If you change them, existing
    'clients will no longer be able to access the class.
    Public Const ClassId As String = "61C9E857-0D0C-449F-996E-7B472A87D7A3"
    Public Const InterfaceId As String = "2B81AD4B-60A9-45DF-94E0-A9824D289C26"
    Public Const EventsId As String = "D9869ADE-B8A0-4A97-8266-45D61EED8BE5"


    Public Sub New()

    End Sub

    ''' <summary>
    ''' The arrays are assigned by reference, not cloned, so they are shared with p. A Nothing p
    ''' throws.
    ''' </summary>
    Public Sub New(ByVal p As FatturaPaWS.DorvoRoWS.Autorizzazione)

        Me.CodiciIpaAutorizzatiLettura = p.CodiciIpaAutorizzatiLettura
        Me.CodiciIpaAutorizzatiScrittura = p.CodiciIpaAutorizzatiScrittura

    End Sub

    ''' <summary>
    ''' Late-bound clients call by DispId, so keep these numbers stable.
    ''' </summary>
    <DispId(1)>
    Public Property CodiciIpaAutorizzatiLettura() As String()

    <DispId(2)>
    Public Property CodiciIpaAutorizzatiScrittura() As String()


End Class
