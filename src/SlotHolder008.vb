Friend NotInheritable Class SlotHolder008
    Friend Shared Sub Apply(form As Form, text As String)
        form.Text = text
    End Sub
    Friend Shared Sub Invoke(form As Form, text As String)
        form.Text = text
    End Sub
    Friend Shared Sub SetCaption(form As Form, text As String)
        form.Text = text
    End Sub
    Friend Shared Sub SetText(form As Form, text As String)
        form.Text = text
    End Sub
End Class
