Friend NotInheritable Class ReaderHost
    Public Shared Function GetValue(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function Invoke(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function ReadPath(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function Run(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function GetCurrent(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function Apply(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function ToText(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function GetText(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function ReadText(control As Control) As String
        Return control.Text
    End Function
    Public Shared Function Resolve(control As Control) As String
        Return control.Text
    End Function
End Class
