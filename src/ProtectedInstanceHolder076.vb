Friend NotInheritable Class ProtectedInstanceHolder076
    Public Shared Sub SetSort(view As DataView, sort As String)
        view.Sort = sort
    End Sub
End Class
