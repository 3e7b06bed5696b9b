' Note list window that MainForm's "Not Listesi" ribbon item opens as an MDI child; the source holds no more of it.
Public NotInheritable Class NotesForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Name = "NotesForm"
        Text = "Not Listesi"
    End Sub
End Class
