Friend NotInheritable Class PhotoHolder106
    Public Shared Sub Apply(properties As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit, view As DevExpress.XtraGrid.Views.Grid.GridView)
        properties.View = view
    End Sub
End Class
