Friend NotInheritable Class SharedHolder1003
    Friend Shared Function IsActive(element As Object) As Boolean
        Return element.Expanded
    End Function
    Friend Shared Function c10979748b38de911641157d6c7fb43f4(element As Object) As Boolean
        Return element.Expanded
    End Function
End Class
