Friend NotInheritable Class TypeHolder49
    Friend Shared Function Invoke(target As Object) As Boolean
        Return target.Visible
    End Function
    Friend Shared Function IsVisible(target As Object) As Boolean
        Return target.Visible
    End Function
End Class
