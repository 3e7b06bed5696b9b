Friend NotInheritable Class SharedHolder91
    Friend Shared Function Invoke() As Date
        Return DateTime.Now
    End Function
End Class
