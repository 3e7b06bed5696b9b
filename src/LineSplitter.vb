Friend NotInheritable Class LineSplitter
    Public Shared Function Split(text As String) As String()
        Return Strings.Split(text, vbCrLf)
    End Function
End Class
