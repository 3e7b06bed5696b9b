Imports DevExpress.XtraEditors.Repository

Friend NotInheritable Class SharedInstanceHolder120
    Friend Shared Sub Apply(item As RepositoryItem, autoHeight As Boolean)
        item.AutoHeight = autoHeight
    End Sub
End Class
