' Ends the program.
Public NotInheritable Class DialogHost
    Public Shared Sub EndSession()
        Environment.Exit(0)
    End Sub
End Class
