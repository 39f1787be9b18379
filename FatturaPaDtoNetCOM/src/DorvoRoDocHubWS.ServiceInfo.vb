Imports Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices

<ComClass("DC98FAC0-1FB5-4193-AD26-C6393C8E5720", _
          "009DF282-1B42-440D-8E18-92437E410EBF", _
          "086DD711-4288-487F-ADDC-401A7B70D489")> _
Public Class DorvoRoDocHub_ServiceInfo

    'These  GUIDs provide the COM identity for this class
    'and its COM interfaces. If you change them, existing
    'clients will no longer be able to access the class.
    Public Const ClassId As String = "DC98FAC0-1FB5-4193-AD26-C6393C8E5720"
    Public Const InterfaceId As String = "009DF282-1B42-440D-8E18-92437E410EBF"
    Public Const EventsId As String = "086DD711-4288-487F-ADDC-401A7B70D489"

    Public Sub New()

    End Sub

    Public Sub New(ByVal p As FatturaPaWS.DorvoRoDocHubWS.ServiceInfo)

        ' Id is exposed as text, whatever its type on the service side.
        Me.Id = p.Id.ToString
        Me.Mode = p.Mode
        ' Mode keeps the numeric value, while Mode_Desc holds the ToString text. For an enum that
        ' is the member name, so renaming members changes what clients see.
        Me.Mode_Desc = p.Mode.ToString
        ' 1/1/1900 is the fallback date, since a COM Date cannot be empty.
        Me.ActivationDate = Utils.NullToDate(p.ActivationDate, #1/1/1900#)
        Me.ExpiryDate = Utils.NullToDate(p.ExpiryDate, #1/1/1900#)

    End Sub

    <DispId(1)>
    Public Property Id() As String

    <DispId(2)>
    Public Property Mode() As Integer

    <DispId(3)>
    Public Property Mode_Desc() As String

    <DispId(4)>
    Public Property ActivationDate() As Date

    <DispId(5)>
    Public Property ExpiryDate() As Date

End Class
