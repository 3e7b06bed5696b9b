Friend NotInheritable Class GridViewFactory
    Public Shared Function Create() As DevExpress.XtraGrid.Views.Grid.GridView
        Return New DevExpress.XtraGrid.Views.Grid.GridView()
    End Function
End Class
