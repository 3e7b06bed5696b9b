' The dialog that asks the new company password; OK confirms it.
Public NotInheritable Class EntryDialog2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NewPasswordEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelEntryButton As DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        NewPasswordEdit = New DevExpress.XtraEditors.TextEdit()
        OkButton = New DevExpress.XtraEditors.SimpleButton()
        CancelEntryButton = New DevExpress.XtraEditors.SimpleButton()
        NewPasswordEdit.SetBounds(12, 12, 260, 22)
        NewPasswordEdit.UseSystemPasswordChar = True
        OkButton.SetBounds(116, 44, 75, 24)
        OkButton.Text = "Tamam"
        OkButton.DialogResult = DialogResult.OK
        CancelEntryButton.SetBounds(197, 44, 75, 24)
        CancelEntryButton.Text = "İptal"
        CancelEntryButton.DialogResult = DialogResult.Cancel
        Controls.AddRange(New Control() {NewPasswordEdit, OkButton, CancelEntryButton})
        AcceptButton = OkButton
        CancelButton = CancelEntryButton
        ClientSize = New Size(284, 80)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
