Imports DevExpress.XtraRichEdit

Friend NotInheritable Class TypeHolder92
    Friend Shared Sub Apply(editor As RichEditControl, fileName As String, format As DocumentFormat)
        editor.SaveDocument(fileName, format)
    End Sub
End Class
