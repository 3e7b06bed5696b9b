Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SlotHolder110
    Friend Shared Function Apply(left As Object, right As Object, textCompare As Boolean) As Boolean
        Return Operators.ConditionalCompareObjectGreater(left, right, textCompare)
    End Function
End Class
