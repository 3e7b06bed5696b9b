Imports DevExpress.XtraGrid.Views.Grid

Friend NotInheritable Class Tansy
    Friend Shared Sub Apply(view As GridView, height As Integer)
        view.ColumnPanelRowHeight = height
    End Sub
    Friend Shared Sub Invoke(view As GridView, height As Integer)
        view.ColumnPanelRowHeight = height
    End Sub
End Class
