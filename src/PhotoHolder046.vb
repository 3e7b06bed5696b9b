Friend NotInheritable Class PhotoHolder046
    Public Shared Function IsDebuggerAttached() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function GetValue() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function Invoke() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function Check() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function GetFlag() As Boolean
        Return Debugger.IsAttached
    End Function
    Public Shared Function IsInteractive() As Boolean
        Return Debugger.IsAttached
    End Function
End Class
