Friend NotInheritable Class InstanceHolder0342
    Public Shared Function Invoke() As Process
        Return Process.GetCurrentProcess()
    End Function
End Class
