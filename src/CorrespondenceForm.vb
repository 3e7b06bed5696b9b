' Correspondence window that MainForm's "Yazışmalar" ribbon item opens as an MDI child; the source holds no more of it.
Public NotInheritable Class CorrespondenceForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Name = "CorrespondenceForm"
        Text = "Yazışmalar"
    End Sub
End Class
