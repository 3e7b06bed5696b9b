Friend NotInheritable Class ProtectedHolder149
    Public Shared Sub StartDownload(client As Net.WebClient, address As Uri, fileName As String)
        client.DownloadFileAsync(address, fileName)
    End Sub
End Class
