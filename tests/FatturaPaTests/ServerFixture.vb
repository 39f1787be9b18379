''' <summary>
''' Starts the local replacement of the two services in this process, on the port that
''' stubs/setup.sh gave its certificate to, and points the library's test addresses at it.
''' </summary>
Public Class ServerFixture
    Implements IDisposable

    Public Const Port As Integer = 8443
    Public ReadOnly DataFolder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
    Private ReadOnly mHosts As ServiceHost()

    Public Sub New()
        mHosts = FatturaPaServer.Program.Start(Port, DataFolder)
        Environment.SetEnvironmentVariable("DORVOROFPA_TEST_URL", "https://localhost:" & Port & "/FatturaPassivaPA.svc")
        Environment.SetEnvironmentVariable("DORVORODOCHUBFPA_TEST_URL", "https://localhost:" & Port & "/solutiondoc_hub.asmx")
    End Sub

    ''' <summary>
    ''' A library class made as a COM client makes it, pointed at the test server with an account.
    ''' </summary>
    Public Shared Function Client(progId As String, Optional code As String = "CLI001", Optional password As String = "Segreta1") As Object
        Dim o As Object = CreateObject(progId)
        o.UsaServerDiTest = True
        o.CodiceCliente = code
        o.PasswordServizi = password
        Return o
    End Function

    ''' <summary>
    ''' What the library appends to its log file while action runs.
    ''' </summary>
    Public Shared Function LoggedDuring(action As Action) As String
        Dim log As String = Path.Combine(Path.GetTempPath(), "FatturaPaDtoNetCOM.log")
        Dim before As Long = If(File.Exists(log), New FileInfo(log).Length, 0)
        action()
        Using s As New FileStream(log, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            s.Seek(before, SeekOrigin.Begin)
            Return New StreamReader(s).ReadToEnd()
        End Using
    End Function

    ''' <summary>
    ''' Runs action, which must fault with a message that holds reason.
    ''' </summary>
    Public Shared Sub Faults(reason As String, action As Action)
        Assert.Contains(reason, Assert.ThrowsAny(Of FaultException)(action).Message)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each h As ServiceHost In mHosts
            h.Close()
        Next
    End Sub
End Class

<CollectionDefinition("server")>
Public Class ServerCollection
    Implements ICollectionFixture(Of ServerFixture)
End Class
