Friend NotInheritable Class ValueSetter
    Friend Shared Sub Run(target As Object, text As String)
        target.Tag = text
    End Sub
End Class
