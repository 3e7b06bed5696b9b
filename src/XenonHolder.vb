Friend NotInheritable Class XenonHolder
    Friend Shared Sub Invoke(target As Control, text As String)
        target.Text = text
    End Sub
End Class
