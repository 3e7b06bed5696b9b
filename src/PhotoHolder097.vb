Friend NotInheritable Class PhotoHolder097
    Public Shared Sub SetCheckState(item As DevExpress.XtraEditors.Controls.CheckedListBoxItem, state As CheckState)
        item.CheckState = state
    End Sub
    Public Shared Sub Invoke(item As DevExpress.XtraEditors.Controls.CheckedListBoxItem, state As CheckState)
        item.CheckState = state
    End Sub
End Class
