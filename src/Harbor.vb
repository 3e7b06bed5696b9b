Friend NotInheritable Class Harbor
    Public Shared Function Create() As ToolStripMenuItem
        Return New ToolStripMenuItem()
    End Function
End Class
