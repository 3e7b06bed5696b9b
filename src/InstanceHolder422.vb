Friend NotInheritable Class InstanceHolder422
    Public Shared Sub Apply(item As DevExpress.XtraBars.BarEditItem, edit As DevExpress.XtraEditors.Repository.RepositoryItem)
        item.Edit = edit
    End Sub
End Class
