Friend NotInheritable Class InstanceHolder125
    Public Shared Function Apply(rules As DevExpress.XtraGrid.GridFormatRuleCollection, rule As DevExpress.XtraGrid.GridFormatRule) As Integer
        Return DirectCast(rules, System.Collections.IList).Add(rule)
    End Function
    Public Shared Function Invoke(rules As DevExpress.XtraGrid.GridFormatRuleCollection, rule As DevExpress.XtraGrid.GridFormatRule) As Integer
        Return DirectCast(rules, System.Collections.IList).Add(rule)
    End Function
End Class
