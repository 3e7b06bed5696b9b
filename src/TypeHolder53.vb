Friend NotInheritable Class TypeHolder53
    Friend Shared Function GetMdiParent(form As Form) As Form
        Return form.MdiParent
    End Function
    Friend Shared Function Invoke(form As Form) As Form
        Return form.MdiParent
    End Function
End Class
