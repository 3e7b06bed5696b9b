' Writes an exception to the program's error log.
Public NotInheritable Class ErrorLog
    Public Shared Function Write(ex As Exception, Optional mode As CommandKind.ImportMode = CommandKind.ImportMode.Normal, Optional subject As String = "", Optional body As String = "", Optional commands As String() = Nothing, Optional source As String = "") As Boolean
        Return CommandKind.WriteLog(subject, body, source, mode, commands, ex)
    End Function
End Class
