Friend NotInheritable Class Garnet
    Public Shared Function Apply(item As DevExpress.XtraBars.BarEditItem) As DevExpress.XtraEditors.Repository.RepositoryItem
        Return item.Edit
    End Function
End Class
