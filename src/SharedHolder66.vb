Imports DevExpress.XtraRichEdit.API.Native

Friend NotInheritable Class SharedHolder66
    Friend Shared Sub Apply(document As Document)
        document.Unprotect()
    End Sub
End Class
