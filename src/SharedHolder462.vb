Friend NotInheritable Class SharedHolder462
    Friend Shared Sub Invoke(message As String)
        Debug.WriteLine(message)
    End Sub
End Class
