Friend NotInheritable Class HazelHolder
    Public Shared Function GetItem(items As ToolStripItemCollection, index As Integer) As ToolStripItem
        Return items(index)
    End Function
End Class
