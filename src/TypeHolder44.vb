Friend NotInheritable Class TypeHolder44
    Friend Shared Sub Invoke(mode As UnhandledExceptionMode)
        Application.SetUnhandledExceptionMode(mode)
    End Sub
End Class
