Friend NotInheritable Class InstanceHolder332
    Public Shared Sub Assign(control As Control, text As String)
        control.Text = text
    End Sub
    Public Shared Sub Invoke(control As Control, text As String)
        control.Text = text
    End Sub
    Public Shared Sub SetText(control As Control, text As String)
        control.Text = text
    End Sub
    Public Shared Sub Apply(control As Control, text As String)
        control.Text = text
    End Sub
    Public Shared Sub Run(control As Control, text As String)
        control.Text = text
    End Sub
End Class
