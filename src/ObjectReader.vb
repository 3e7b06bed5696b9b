Friend NotInheritable Class ObjectReader
    Public Shared Function Invoke(control As Control) As Object
        Return control.Tag
    End Function
    Public Shared Function Read(control As Control) As Object
        Return control.Tag
    End Function
    Public Shared Function Execute(control As Control) As Object
        Return control.Tag
    End Function
    Public Shared Function Resolve(control As Control) As Object
        Return control.Tag
    End Function
    Public Shared Function GetTag(control As Control) As Object
        Return control.Tag
    End Function
End Class
