Friend NotInheritable Class SharedHolder085
    Friend Shared Function Invoke(info As Object) As String
        Return info.Caption
    End Function
End Class
