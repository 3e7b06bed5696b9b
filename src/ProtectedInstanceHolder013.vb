Friend NotInheritable Class ProtectedInstanceHolder013
    Public Shared Sub Apply(control As Control, height As Integer)
        control.Height = height
    End Sub
    Public Shared Sub Invoke(control As Control, height As Integer)
        control.Height = height
    End Sub
    Public Shared Sub Run(control As Control, height As Integer)
        control.Height = height
    End Sub
    Public Shared Sub SetValue(control As Control, height As Integer)
        control.Height = height
    End Sub
End Class
