' Counts the running instances of the program.
Public NotInheritable Class InstanceCounter
    Public Shared Function CountRunning() As Integer
        Return Process.GetProcessesByName(Process.GetCurrentProcess().ProcessName).Length
    End Function
End Class
