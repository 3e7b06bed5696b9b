Friend NotInheritable Class PhotoHolder045
    Public Shared Sub Invoke(control As Control, width As Integer)
        control.Width = width
    End Sub
    Public Shared Sub Execute(control As Control, width As Integer)
        control.Width = width
    End Sub
End Class
