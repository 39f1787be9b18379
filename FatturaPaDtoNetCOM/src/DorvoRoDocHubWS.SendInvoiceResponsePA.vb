Imports Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices

<ComClass("78A417F3-79FC-4266-B9EA-4FC73451AECB", _
          "EA1B65E0-A4EB-4E13-86E3-74D2E207CC0B", _
          "CA86FAB7-288E-46C3-9EDE-514E24245FEA")> _
Public Class DorvoRoDocHub_SendInvoiceResponse


    'These  GUIDs provide the COM identity for this class
    'and its COM interfaces. If you change them, existing
    'clients will no longer be able to access the class.
    Public Const ClassId As String = "78A417F3-79FC-4266-B9EA-4FC73451AECB"
    Public Const InterfaceId As String = "EA1B65E0-A4EB-4E13-86E3-74D2E207CC0B"
    Public Const EventsId As String = "CA86FAB7-288E-46C3-9EDE-514E24245FEA"

    Public Sub New()

    End Sub

    Public Sub New(ByVal p As FatturaPaWS.DorvoRoDocHubWS.SendInvoiceResponse)

        Me.ResultOk = (p.ResultCode = FatturaPaWS.DorvoRoDocHubWS.ResultCode.Success)
        ' The clone gives this object its own array, separate from the service response. When the
        ' source is Nothing, ResultMessage stays Nothing.
        If p.ResultMessage IsNot Nothing Then
            Me.ResultMessage = CType(p.ResultMessage.Clone(), String())
        End If
        ' IdSdi is given "" as its fallback.
        Me.IdSdi = Utils.NullToString(p.IdSdi, "")
        ' DateSdi is a non-nullable Date, so #1/1/1900# is the fallback. Callers should read it as
        ' no SDI date.
        Me.DateSdi = Utils.NullToDate(p.DateSdi, #1/1/1900#)
        Me.StatusEmail = p.StatusEmail

    End Sub

    <DispId(1)>
    Public Property ResultOk() As Boolean

    <DispId(2)>
    Public Property ResultMessage() As String()

    <DispId(3)>
    Public Property IdSdi() As String

    <DispId(4)>
    Public Property DateSdi() As Date

    <DispId(5)>
    Public Property StatusEmail() As Integer

End Class
