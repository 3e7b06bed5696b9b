Friend NotInheritable Class ProtectedInstanceHolder071
    Public Shared Function GetText(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function Apply(control As Control) As String
        Return control.Text
    End Function
End Class
