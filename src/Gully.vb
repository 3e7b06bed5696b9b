Friend NotInheritable Class Gully
    Public Shared Sub Invoke(rule As DevExpress.XtraGrid.GridFormatRule, value As Boolean)
        rule.ApplyToRow = value
    End Sub
    Public Shared Sub Apply(rule As DevExpress.XtraGrid.GridFormatRule, value As Boolean)
        rule.ApplyToRow = value
    End Sub
End Class
