Friend NotInheritable Class SharedHolder46
    Friend Shared Sub Apply(target As Object, color As Color)
        target.BackColor = color
    End Sub
End Class
