Friend NotInheritable Class ProtectedHolder125
    Public Shared Sub SetVisible(control As Control, value As Boolean)
        control.Visible = value
    End Sub
    Public Shared Sub SetState(control As Control, value As Boolean)
        control.Visible = value
    End Sub
    Public Shared Sub Invoke(control As Control, value As Boolean)
        control.Visible = value
    End Sub
    Public Shared Sub SetAllowClose(control As Control, value As Boolean)
        control.Visible = value
    End Sub
End Class
