Friend NotInheritable Class CloverHolder
    Public Shared Function Apply(process As Process) As String
        Return process.ProcessName
    End Function
End Class
