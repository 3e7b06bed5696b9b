Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SingletonHolder45
    Friend Shared Sub c10979748b38de911641157d6c7fb43f4(view As GridView)
        view.UpdateTotalSummary()
    End Sub
End Class
