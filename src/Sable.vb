Friend NotInheritable Class Sable
    Friend Shared Sub Invoke(message As String)
        Debug.WriteLine(message)
    End Sub
    Friend Shared Sub Log(message As String)
        Debug.WriteLine(message)
    End Sub
    Friend Shared Sub Run(message As String)
        Debug.WriteLine(message)
    End Sub
    Friend Shared Sub Trace(message As String)
        Debug.WriteLine(message)
    End Sub
    Friend Shared Sub Write(message As String)
        Debug.WriteLine(message)
    End Sub
    Friend Shared Sub ShowStatus(message As String)
        Debug.WriteLine(message)
    End Sub
End Class
