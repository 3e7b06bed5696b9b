Friend NotInheritable Class ZoomLevels
    Friend Shared Sub Launch(form As Form, parent As Form)
        form.MdiParent = parent
    End Sub
End Class
