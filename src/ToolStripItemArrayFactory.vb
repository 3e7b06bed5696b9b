Friend NotInheritable Class ToolStripItemArrayFactory
    Friend Shared Function CreateArray(length As Integer) As ToolStripItem()
        Return New ToolStripItem(length - 1) {}
    End Function
End Class
