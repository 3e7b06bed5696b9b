' Tells whether another instance of the program is already at work.
Public NotInheritable Class ImportQueue
    Public Shared Function IsBusy(mode As CommandKind.ImportMode, folder As String) As Boolean
        Return InstanceCounter.CountRunning() > 1
    End Function
End Class
