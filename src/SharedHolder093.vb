Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class SharedHolder093
    Friend Shared Sub Invoke(view As GridView, height As Integer)
        view.RowHeight = height
    End Sub
End Class
