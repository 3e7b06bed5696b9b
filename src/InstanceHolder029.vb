Friend NotInheritable Class InstanceHolder029
    Public Shared Sub Invoke(handler As Threading.ThreadExceptionEventHandler)
        AddHandler Application.ThreadException, handler
    End Sub
End Class
