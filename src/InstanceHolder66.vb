Friend NotInheritable Class InstanceHolder66
    Public Shared Sub Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView)
        view.BestFitColumns()
    End Sub
End Class
