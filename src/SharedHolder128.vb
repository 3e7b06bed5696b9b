Friend NotInheritable Class SharedHolder128
    Friend Shared Sub Invoke(e As Object, text As String)
        e.ErrorText = text
    End Sub
    Friend Shared Sub SetErrorText(e As Object, text As String)
        e.ErrorText = text
    End Sub
End Class
