Friend NotInheritable Class SharedHolder128
    Friend Shared Sub Invoke(e As Object, text As String)
        e.ErrorText = text
    End Sub
    Friend Shared Sub SetErrorText(e As Object, text As String)
        e.ErrorText = text
    End Sub
    Friend Shared Sub c10979748b38de911641157d6c7fb43f4(e As Object, text As String)
        e.ErrorText = text
    End Sub
End Class
