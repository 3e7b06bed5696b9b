Friend NotInheritable Class ValueSetter
    Friend Shared Sub Run(target As Control, text As String)
        target.Text = text
    End Sub
End Class
