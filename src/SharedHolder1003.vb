Friend NotInheritable Class SharedHolder1003
    Friend Shared Function IsExpanded(element As Object) As Boolean
        Return element.Expanded
    End Function
End Class
