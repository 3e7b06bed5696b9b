Friend NotInheritable Class SharedHolder154
    Friend Shared Function Create(type As Type) As System.ComponentModel.ComponentResourceManager
        Return New System.ComponentModel.ComponentResourceManager(type)
    End Function
End Class
