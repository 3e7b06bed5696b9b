Friend NotInheritable Class PhotoHolder085
    Public Shared Function Invoke(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function ToText(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function GetText(control As Control) As String
        Return control.Text
    End Function
End Class
