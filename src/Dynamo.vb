Friend NotInheritable Class Dynamo
    Public Shared Function Invoke(e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) As Boolean
        Return e.Valid
    End Function
End Class
