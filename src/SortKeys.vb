Friend NotInheritable Class SortKeys
    Friend Shared Function Invoke() As String()
        Return Environment.GetCommandLineArgs()
    End Function
End Class
