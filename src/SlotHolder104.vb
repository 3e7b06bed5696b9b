Friend NotInheritable Class SlotHolder104
    Friend Shared Function Invoke(processName As String) As Process()
        Return Process.GetProcessesByName(processName)
    End Function
End Class
