Imports DevExpress.XtraEditors

Friend NotInheritable Class SharedHolder1422
    Friend Shared Function Create() As FormatConditionRuleExpression
        Return New FormatConditionRuleExpression()
    End Function
End Class
