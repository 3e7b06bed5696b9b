' Stands in for DevExpress.XtraEditors format condition rules that the grid's format rules hold (plain properties).
Namespace DevExpress.XtraEditors
    Public Enum FormatCondition
        None
        Equal
        NotEqual
        Between
        NotBetween
        Less
        Greater
        GreaterOrEqual
        LessOrEqual
        Expression
    End Enum

    Public MustInherit Class FormatConditionRuleBase
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class FormatConditionRuleValue
        Inherits FormatConditionRuleBase
        Public Property Condition As FormatCondition
        Public Property Value1 As Object
        Public Property Value2 As Object
    End Class

    Public Class FormatConditionRuleExpression
        Inherits FormatConditionRuleBase
        Public Property Expression As String = ""
    End Class
End Namespace
