Friend NotInheritable Class InstanceHolder118
    Public Shared Function Apply(manager As DevExpress.XtraBars.BarManager) As DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Return manager.RepositoryItems
    End Function
End Class
