' Status window of the notifier mode: AppStartup.Main prepares it (My.Forms.StatusForm), NotifierContext shows it.
Public NotInheritable Class StatusForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        Me.Name = "StatusForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub
End Class
