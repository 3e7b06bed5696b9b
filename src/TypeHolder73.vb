Friend NotInheritable Class TypeHolder73
    Friend Shared Function Apply(cells As Object, reference As String) As Object
        Return cells(reference)
    End Function
End Class
