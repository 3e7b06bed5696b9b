Friend NotInheritable Class ProtectedHolder37
    Public Shared Sub SetMultiselect(dialog As DevExpress.XtraEditors.XtraOpenFileDialog, value As Boolean)
        dialog.Multiselect = value
    End Sub
    Public Shared Sub SetFlag(dialog As DevExpress.XtraEditors.XtraOpenFileDialog, value As Boolean)
        dialog.Multiselect = value
    End Sub
    Public Shared Sub Invoke(dialog As DevExpress.XtraEditors.XtraOpenFileDialog, value As Boolean)
        dialog.Multiselect = value
    End Sub
End Class
