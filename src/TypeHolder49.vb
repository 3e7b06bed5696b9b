Friend NotInheritable Class TypeHolder49
    Friend Shared Function Invoke(target As Object) As Boolean
        Return target.Visible
    End Function
    Friend Shared Function IsSelected(target As Object) As Boolean
        Return target.Visible
    End Function
End Class
