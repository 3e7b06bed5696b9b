Friend NotInheritable Class SharedHolder67
    Friend Shared Sub Invoke(dialog As Object, filter As String)
        dialog.Filter = filter
    End Sub
    Friend Shared Sub SetFilter(dialog As Object, filter As String)
        dialog.Filter = filter
    End Sub
    Friend Shared Sub SetFilter(dialog As DevExpress.XtraEditors.XtraFileDialogBase, filter As String)
        dialog.Filter = filter
    End Sub
End Class
