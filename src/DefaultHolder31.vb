Friend NotInheritable Class DefaultHolder31
    Public Shared Function Create(familyName As String, emSize As Single, style As FontStyle) As Font
        Return New Font(familyName, emSize, style)
    End Function
End Class
