Friend NotInheritable Class PhotoHolder146
    Public Shared Sub Apply(rule As DevExpress.XtraGrid.GridFormatRule, ruleExpression As DevExpress.XtraEditors.FormatConditionRuleExpression)
        rule.Rule = ruleExpression
    End Sub
    Public Shared Sub Invoke(rule As DevExpress.XtraGrid.GridFormatRule, ruleExpression As DevExpress.XtraEditors.FormatConditionRuleExpression)
        rule.Rule = ruleExpression
    End Sub
End Class
