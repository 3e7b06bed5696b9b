Friend NotInheritable Class ProtectedHolder93
    Public Shared Sub Apply(item As ToolStripItem, size As Size)
        item.Size = size
    End Sub
    Public Shared Sub Invoke(item As ToolStripItem, size As Size)
        item.Size = size
    End Sub
End Class
