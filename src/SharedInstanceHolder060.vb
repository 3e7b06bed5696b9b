Friend NotInheritable Class SharedInstanceHolder060
    Friend Shared Function GetUrl(e As WebBrowserDocumentCompletedEventArgs) As Uri
        Return e.Url
    End Function
End Class
