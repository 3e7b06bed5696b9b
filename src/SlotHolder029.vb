Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Friend NotInheritable Class SlotHolder029
    Friend Shared Function Apply(rule As FormatConditionRuleExpression) As AppearanceObject
        Return rule.Appearance
    End Function
    Friend Shared Function Invoke(rule As FormatConditionRuleExpression) As AppearanceObject
        Return rule.Appearance
    End Function
End Class
