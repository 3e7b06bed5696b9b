Friend NotInheritable Class SlateHolder
    Friend Shared Sub Apply(items As ToolStripItemCollection, values As ToolStripItem())
        items.AddRange(values)
    End Sub
    Friend Shared Sub Invoke(items As ToolStripItemCollection, values As ToolStripItem())
        items.AddRange(values)
    End Sub
End Class
