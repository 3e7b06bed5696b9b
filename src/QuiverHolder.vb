Friend NotInheritable Class QuiverHolder
    Public Shared Function Invoke(items As ToolStripItemCollection) As Integer
        Return items.Count
    End Function
End Class
