Friend NotInheritable Class ProgressBytesReader
    Public Shared Function Invoke(e As Net.DownloadProgressChangedEventArgs) As Long
        Return e.BytesReceived
    End Function
End Class
