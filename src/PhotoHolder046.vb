Friend NotInheritable Class PhotoHolder046
    Public Shared Function IsEnabled() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function IsActive() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function GetValue() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function Invoke() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function IsSilent() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function Check() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function IsSilentMode() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function IsQuiet() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function IsReady() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function IsChecked() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function IsInteractive() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function GetFlag() As Boolean
        Return Debugger.IsAttached
    End Function
End Class
