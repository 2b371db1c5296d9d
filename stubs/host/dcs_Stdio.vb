' Stand-in for the host's dcs_Stdio assembly (the data-collection host is not in this
' repository): the status log that every plug-in writes to.
Public Module dcs_Stdio

    ''' <summary>
    ''' Appends one time-stamped line to the log file; nothing when no log file is given.
    ''' </summary>
    Public Sub AddStatusLog(ByVal Status As String, ByVal LogFile As String, Optional ByVal Level As Integer = 0)
        If String.IsNullOrEmpty(LogFile) Then Return
        System.IO.File.AppendAllText(LogFile, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & Status & Environment.NewLine)
    End Sub

End Module
