Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder1032
    Friend Shared Function Invoke(value As String) As Single
        Return Conversions.ToSingle(value)
    End Function
End Class
