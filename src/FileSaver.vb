Friend NotInheritable Class FileSaver
    Public Shared Sub Apply(editor As DevExpress.XtraRichEdit.RichEditControl, fileName As String, format As DevExpress.XtraRichEdit.DocumentFormat)
        editor.SaveDocument(fileName, format)
    End Sub
End Class
