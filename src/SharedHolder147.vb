Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

Friend NotInheritable Class SharedHolder147
    Friend Shared Function Apply(view As ColumnView) As GridFormatRuleCollection
        Return view.FormatRules
    End Function
    Friend Shared Function Invoke(view As ColumnView) As GridFormatRuleCollection
        Return view.FormatRules
    End Function
End Class
