''' <summary>
''' Appends messages and errors to FatturaPaDtoNetCOM.log in the temp folder.
''' </summary>
<System.Runtime.InteropServices.ComVisible(False)>
Friend Class ErrorLog

    ''' <summary>
    ''' All callers in the process append to this one file in the temp folder; AppendAllText creates
    ''' it when it is missing.
    ''' </summary>
    Private Shared ReadOnly LogFile As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "FatturaPaDtoNetCOM.log")
    ''' <summary>
    ''' Serializes writers within this process, so each concurrent message is appended whole rather
    ''' than interleaved with another.
    ''' </summary>
    Private Shared ReadOnly LogLock As New Object

    Public Shared Sub LogMessage(pString As String, pIncludeDateTime As Boolean)
        SyncLock LogLock
            System.IO.File.AppendAllText(LogFile, If(pIncludeDateTime, Now.ToString("yyyy-MM-dd HH:mm:ss") & " ", "") & pString & vbNewLine)
        End SyncLock
    End Sub

    Public Shared Sub Log(ex As Exception, ErrorDescription As String, LogAllStack As Boolean)
        LogMessage(ErrorDescription & " " & ex.Message & If(LogAllStack, vbNewLine & ex.ToString, ""), True)
    End Sub
End Class
