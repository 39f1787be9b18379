Imports Microsoft.VisualBasic
Imports System
Imports System.Runtime.InteropServices

<ComClass("535A0952-539F-4CC9-A09B-2DEB8043A779", _
          "ABC5D8FE-6BB7-4699-BB40-0268BC6434EF", _
          "E6E3DE75-FB1D-4E59-87ED-88398328475E")> _
Public Class DorvoRoDocHub_FileResponse


    'These  GUIDs provide the COM identity for this class
    'and its COM interfaces. If you change them, existing
    'clients will no longer be able to access the class.
    Public Const ClassId As String = "535A0952-539F-4CC9-A09B-2DEB8043A779"
    Public Const InterfaceId As String = "ABC5D8FE-6BB7-4699-BB40-0268BC6434EF"
    Public Const EventsId As String = "E6E3DE75-FB1D-4E59-87ED-88398328475E"


    ''' <summary>
    ''' COM can only create the class through a public parameterless constructor.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByVal p As FatturaPaWS.DorvoRoDocHubWS.FileResponse)

        ' Any ResultCode other than Success gives False. The exact code is not
        ' exposed.
        Me.ResultOk = (p.ResultCode = FatturaPaWS.DorvoRoDocHubWS.ResultCode.Success)
        Me.ResultMessage = p.ResultMessage
        Me.Filename = p.Filename

    End Sub

    ''' <summary>
    ''' DispIds are the COM call identity, so never renumber or reuse them.
    ''' </summary>
    <DispId(1)>
    Public Property ResultOk() As Boolean

    <DispId(2)>
    Public Property ResultMessage() As String

    <DispId(3)>
    Public Property Filename() As String


End Class
