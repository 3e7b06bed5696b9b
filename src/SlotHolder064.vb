Friend NotInheritable Class SlotHolder064
    Friend Shared Sub Apply(item As ToolStripItem, text As String)
        item.Text = text
    End Sub
    Friend Shared Sub Invoke(item As ToolStripItem, text As String)
        item.Text = text
    End Sub
    Friend Shared Sub SetCaption(item As ToolStripItem, text As String)
        item.Text = text
    End Sub
End Class
