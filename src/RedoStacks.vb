Friend NotInheritable Class RedoStacks
    Public Shared Function Map() As Color
        Return Color.Red
    End Function
End Class
