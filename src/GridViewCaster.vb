Friend NotInheritable Class GridViewCaster
    Public Shared Function [TryCast](value As Object) As DevExpress.XtraGrid.Views.Grid.GridView
        Return TryCast(value, DevExpress.XtraGrid.Views.Grid.GridView)
    End Function
End Class
