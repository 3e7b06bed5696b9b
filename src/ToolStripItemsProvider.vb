Friend NotInheritable Class ToolStripItemsProvider
    Friend Shared Function Apply(strip As ToolStrip) As ToolStripItemCollection
        Return strip.Items
    End Function
    Friend Shared Function Invoke(strip As ToolStrip) As ToolStripItemCollection
        Return strip.Items
    End Function
End Class
