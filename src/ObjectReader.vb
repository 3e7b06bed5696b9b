Friend NotInheritable Class ObjectReader
    Public Shared Function Invoke(control As Control) As Object
        Return control.Tag
    End Function
    Public Shared Function Read(control As Control) As Object
        Return control.Tag
    End Function
    Public Shared Function Execute(edit As Object) As Object
        Return edit.EditValue
    End Function
    Public Shared Function Resolve(control As Control) As Object
        Return control.Tag
    End Function
    Public Shared Function ReadValue(control As Control) As Object
        Return control.Tag
    End Function
End Class
