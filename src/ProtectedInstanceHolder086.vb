Friend NotInheritable Class ProtectedInstanceHolder086
    Public Shared Sub Apply(rule As DevExpress.XtraGrid.GridFormatRule, column As DevExpress.XtraGrid.Columns.GridColumn)
        rule.Column = column
    End Sub
    Public Shared Sub Invoke(rule As DevExpress.XtraGrid.GridFormatRule, column As DevExpress.XtraGrid.Columns.GridColumn)
        rule.Column = column
    End Sub
End Class
