Imports DevExpress.XtraRichEdit.API.Native

Friend NotInheritable Class Shoal
    Friend Shared Sub Apply(document As Document, stream As System.IO.Stream)
        document.AppendDocumentContent(stream)
    End Sub
End Class
