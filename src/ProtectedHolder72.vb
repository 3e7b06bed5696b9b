Friend NotInheritable Class ProtectedHolder72
    Public Shared Function GetDocument(browser As WebBrowser) As HtmlDocument
        Return browser.Document
    End Function
    Public Shared Function Run(browser As WebBrowser) As HtmlDocument
        Return browser.Document
    End Function
End Class
