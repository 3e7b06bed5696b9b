Friend NotInheritable Class SharedHolder1003
    Friend Shared Function IsActive(element As Object) As Boolean
        Return element.Expanded
    End Function
    Friend Shared Function IsExpanded(element As Object) As Boolean
        Return element.Expanded
    End Function
End Class
