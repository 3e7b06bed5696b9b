Friend NotInheritable Class SingletonHolder31
    Friend Shared Function Create(familyName As String, emSize As Single) As Font
        Return New Font(familyName, emSize)
    End Function
End Class
