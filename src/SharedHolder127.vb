Friend NotInheritable Class SharedHolder127
    Friend Shared Function GetText(target As Control) As String
        Return target.Text
    End Function
End Class
