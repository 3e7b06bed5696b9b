' Settings dialog opened by MainForm's settings button and DataEntryForm; its callers set ListControl before showing it.
Public NotInheritable Class SettingsDialog
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ListControl As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        ListControl = New DevExpress.XtraEditors.TextEdit() With {.Name = "ListControl", .Location = New Point(12, 12), .Size = New Size(270, 20)}
        OkButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Tamam", .DialogResult = DialogResult.OK, .Location = New Point(126, 44), .Size = New Size(75, 24)}
        CloseButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Vazgeç", .DialogResult = DialogResult.Cancel, .Location = New Point(207, 44), .Size = New Size(75, 24)}
        Controls.AddRange(New Control() {ListControl, OkButton, CloseButton})
        AcceptButton = OkButton
        CancelButton = CloseButton
        ClientSize = New Size(294, 80)
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        StartPosition = FormStartPosition.CenterParent
        Name = "SettingsDialog"
        Text = "Ayarlar"
    End Sub
End Class
