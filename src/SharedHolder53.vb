Friend NotInheritable Class SharedHolder53
    Friend Shared Sub Apply(target As Control, text As String)
        target.Text = text
    End Sub
    Friend Shared Sub Invoke(target As Control, text As String)
        target.Text = text
    End Sub
    Friend Shared Sub SetText(target As Control, text As String)
        target.Text = text
    End Sub
End Class
