Friend NotInheritable Class ProtectedInstanceHolder049
    Public Shared Sub Apply(form As Form, icon As Icon)
        form.Icon = icon
    End Sub
    Public Shared Sub Invoke(control As Control, cursor As Cursor)
        control.Cursor = cursor
    End Sub
End Class
