Friend NotInheritable Class ToolStripMenuItemCaster
    Friend Shared Function [TryCast](value As Object) As ToolStripMenuItem
        Return TryCast(value, ToolStripMenuItem)
    End Function
End Class
