Friend NotInheritable Class InstanceHolder073
    Public Shared Sub Apply(properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit, caption As String)
        properties.Caption = caption
    End Sub
    Public Shared Sub Invoke(properties As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit, caption As String)
        properties.Caption = caption
    End Sub
End Class
