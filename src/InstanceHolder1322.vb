Friend NotInheritable Class InstanceHolder1322
    Public Shared Sub Apply(editor As DevExpress.XtraRichEdit.RichEditControl, stream As IO.Stream, format As DevExpress.XtraRichEdit.DocumentFormat)
        editor.LoadDocument(stream, format)
    End Sub
End Class
