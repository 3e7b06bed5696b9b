Friend NotInheritable Class ProtectedHolder24
    Public Shared Sub Apply(item As ToolStripItem, text As String)
        item.Text = text
    End Sub
    Public Shared Sub Invoke(item As ToolStripItem, text As String)
        item.Text = text
    End Sub
End Class
