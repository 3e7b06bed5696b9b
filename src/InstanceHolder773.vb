Friend NotInheritable Class InstanceHolder773
    Public Shared Function SplitText(text As String, separators As Char()) As String()
        Return text.Split(separators)
    End Function
    Public Shared Function Invoke(text As String, separators As Char()) As String()
        Return text.Split(separators)
    End Function
    Public Shared Function Execute(text As String, separators As Char()) As String()
        Return text.Split(separators)
    End Function
    Public Shared Function InvokeOn(text As String, separators As Char()) As String()
        Return text.Split(separators)
    End Function
    Public Shared Function Run(text As String, separators As Char()) As String()
        Return text.Split(separators)
    End Function
    Public Shared Function Split(text As String, separators As Char()) As String()
        Return text.Split(separators)
    End Function
End Class
