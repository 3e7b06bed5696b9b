Friend NotInheritable Class DialogTexts
    Public Shared Function Invoke(control As Control) As Integer
        Return control.Height
    End Function
    Public Shared Function Read(control As Control) As Integer
        Return control.Height
    End Function
    Public Shared Function Run(control As Control) As Integer
        Return control.Height
    End Function
End Class
