Friend NotInheritable Class ProtectedHolder87
    Public Shared Function Invoke(e As Net.DownloadProgressChangedEventArgs) As Integer
        Return e.ProgressPercentage
    End Function
End Class
