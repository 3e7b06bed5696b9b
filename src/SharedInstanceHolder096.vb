Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns

Friend NotInheritable Class SharedInstanceHolder096
    Friend Shared Sub Apply(rule As GridFormatRule, column As GridColumn)
        rule.ColumnApplyTo = column
    End Sub
    Friend Shared Sub Invoke(rule As GridFormatRule, column As GridColumn)
        rule.ColumnApplyTo = column
    End Sub
End Class
