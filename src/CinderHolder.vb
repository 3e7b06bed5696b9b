Friend NotInheritable Class CinderHolder
    Public Shared Sub Invoke(rule As DevExpress.XtraEditors.FormatConditionRuleExpression, expression As String)
        rule.Expression = expression
    End Sub
    Public Shared Sub Apply(rule As DevExpress.XtraEditors.FormatConditionRuleExpression, expression As String)
        rule.Expression = expression
    End Sub
End Class
