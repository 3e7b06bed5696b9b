Friend NotInheritable Class ProtectedInstanceHolder013
    Public Shared Sub Apply(control As Control, width As Integer)
        control.Width = width
    End Sub
    Public Shared Sub Invoke(control As Control, width As Integer)
        control.Width = width
    End Sub
    Public Shared Sub Run(control As Control, width As Integer)
        control.Width = width
    End Sub
    Public Shared Sub SetValue(control As Control, width As Integer)
        control.Width = width
    End Sub
End Class
