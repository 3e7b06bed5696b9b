Friend NotInheritable Class TypeHolder85
    Friend Shared Function Create(red As Integer, green As Integer, blue As Integer) As Color
        Return Color.FromArgb(red, green, blue)
    End Function
End Class
