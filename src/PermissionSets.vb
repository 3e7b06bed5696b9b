Friend NotInheritable Class PermissionSets
    Public Shared Sub Invoke(e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs, valid As Boolean)
        e.Valid = valid
    End Sub
End Class
