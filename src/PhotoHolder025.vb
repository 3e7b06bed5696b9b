Friend NotInheritable Class PhotoHolder025
    Public Shared Sub Invoke(item As ToolStripMenuItem, value As Boolean)
        item.Checked = value
    End Sub
End Class
