Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Friend NotInheritable Class SharedHolder108
    Friend Shared Function Apply(editor As RichEditControl) As Document
        Return editor.Document
    End Function
End Class
