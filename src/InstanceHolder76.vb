Friend NotInheritable Class InstanceHolder76
    Public Shared Sub Apply(control As Control, width As Integer)
        control.Width = width
    End Sub
End Class
