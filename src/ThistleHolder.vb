Friend NotInheritable Class ThistleHolder
    Friend Shared Function Apply() As Date
        Return DateTime.Now
    End Function
    Friend Shared Function Capture() As Date
        Return DateTime.Now
    End Function
    Friend Shared Function Current() As Date
        Return DateTime.Now
    End Function
    Friend Shared Function GetNow() As Date
        Return DateTime.Now
    End Function
    Friend Shared Function GetValue() As Date
        Return DateTime.Now
    End Function
    Friend Shared Function Invoke() As Date
        Return DateTime.Now
    End Function
    Friend Shared Function Run() As Date
        Return DateTime.Now
    End Function
End Class
