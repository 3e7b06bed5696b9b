Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class ViewBoundsSetter
    Friend Shared Sub Apply(view As GridView, bounds As Rectangle)
        view.CustomizationFormBounds = bounds
    End Sub
End Class
