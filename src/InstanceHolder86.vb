Friend NotInheritable Class InstanceHolder86
    Public Shared Sub Invoke(item As ToolStripItem, font As Font)
        item.Font = font
    End Sub
End Class
