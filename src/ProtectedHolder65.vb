Friend NotInheritable Class ProtectedHolder65
    Public Shared Function ShowDialog(dialog As DevExpress.XtraEditors.XtraFileDialogBase) As DialogResult
        Return dialog.ShowDialog()
    End Function
    Public Shared Function Invoke(dialog As DevExpress.XtraEditors.XtraFileDialogBase) As DialogResult
        Return dialog.ShowDialog()
    End Function
End Class
