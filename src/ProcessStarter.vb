Friend NotInheritable Class ProcessStarter
    Public Shared Function Apply(fileName As String, arguments As String) As Process
        Return Process.Start(fileName, arguments)
    End Function
End Class
