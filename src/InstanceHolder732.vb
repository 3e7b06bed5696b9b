Friend NotInheritable Class InstanceHolder732
    Public Shared Sub Apply(control As Control, index As Integer)
        control.TabIndex = index
    End Sub
    Public Shared Sub Invoke(control As Control, index As Integer)
        control.TabIndex = index
    End Sub
End Class
