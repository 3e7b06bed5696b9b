Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SingletonHolder45
    Friend Shared Sub UpdateTotalSummary(view As GridView)
        view.UpdateTotalSummary()
    End Sub
End Class
