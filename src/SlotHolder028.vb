Imports DevExpress.XtraEditors

Friend NotInheritable Class SlotHolder028
    Friend Shared Sub Invoke(edit As CheckEdit, checked As Boolean)
        edit.Checked = checked
    End Sub
    Friend Shared Sub SetValue(edit As CheckEdit, checked As Boolean)
        edit.Checked = checked
    End Sub
End Class
