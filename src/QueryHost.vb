Friend NotInheritable Class QueryHost
    Public Shared Sub Apply(document As DevExpress.XtraRichEdit.API.Native.Document, password As String)
        document.Protect(password)
    End Sub
End Class
