Friend NotInheritable Class ZoomLevels
    Friend Shared Sub SetMdiParent(form As Form, parent As Form)
        form.MdiParent = parent
    End Sub
End Class
