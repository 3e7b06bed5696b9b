Friend NotInheritable Class SharedInstanceHolder143
    Friend Shared Function Invoke(e As System.Net.DownloadProgressChangedEventArgs) As Long
        Return e.TotalBytesToReceive
    End Function
End Class
