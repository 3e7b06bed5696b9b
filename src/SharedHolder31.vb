Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Friend NotInheritable Class SharedHolder31
    Friend Shared Function CalcHitInfo(view As GridView, point As Point) As GridHitInfo
        Return view.CalcHitInfo(point)
    End Function
    Friend Shared Function Calculate(view As GridView, point As Point) As GridHitInfo
        Return view.CalcHitInfo(point)
    End Function
    Friend Shared Function GetHitInfo(view As GridView, point As Point) As GridHitInfo
        Return view.CalcHitInfo(point)
    End Function
    Friend Shared Function Invoke(view As GridView, point As Point) As GridHitInfo
        Return view.CalcHitInfo(point)
    End Function
End Class
