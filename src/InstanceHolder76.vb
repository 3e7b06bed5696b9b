Friend NotInheritable Class InstanceHolder76
    Public Shared Sub Apply(control As Control, top As Integer)
        control.Top = top
    End Sub
End Class
