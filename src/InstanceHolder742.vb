Friend NotInheritable Class InstanceHolder742
    Public Shared Function Invoke(e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) As Object
        Return e.Value
    End Function
    Public Shared Function Execute(e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) As Object
        Return e.Value
    End Function
End Class
