Friend NotInheritable Class EditReader
    Public Shared Function GetText(control As Control) As String
        Return control.Text
    End Function
End Class
