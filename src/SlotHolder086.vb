Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SlotHolder086
    Friend Shared Function ToText(value As Single) As String
        Return Conversions.ToString(value)
    End Function
End Class
