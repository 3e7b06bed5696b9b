Friend NotInheritable Class TargetHost
    Friend Shared Sub Apply(target As Object, member As String)
        target.ValueMember = member
    End Sub
    Friend Shared Sub Invoke(target As Object, member As String)
        target.ValueMember = member
    End Sub
    Friend Shared Sub SetValue(target As Object, member As String)
        target.ValueMember = member
    End Sub
End Class
