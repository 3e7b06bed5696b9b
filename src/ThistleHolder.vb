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
    Friend Shared Function c8a1ec3a5ce87197b4fd0b30211f1ec4e() As Date
        Return DateTime.Now
    End Function
    Friend Shared Function CurrentMethod() As Date
        Return DateTime.Now
    End Function
End Class
