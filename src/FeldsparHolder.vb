Friend NotInheritable Class FeldsparHolder
    Public Shared Sub Invoke(dialog As DevExpress.XtraEditors.XtraFileDialogBase, fileName As String)
        dialog.FileName = fileName
    End Sub
    Public Shared Sub SetFileName(dialog As DevExpress.XtraEditors.XtraFileDialogBase, fileName As String)
        dialog.FileName = fileName
    End Sub
End Class
