Friend NotInheritable Class PhotoHolder099
    Public Shared Function Apply(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.GridSummaryItemCollection
        Return view.GroupSummary
    End Function
    Public Shared Function Invoke(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.GridSummaryItemCollection
        Return view.GroupSummary
    End Function
End Class
