Friend NotInheritable Class SharedHolder1392
    Friend Shared Function Invoke(items As ToolStripItemCollection, index As Integer) As ToolStripItem
        Return items(index)
    End Function
End Class
