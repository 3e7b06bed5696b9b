Friend NotInheritable Class SharedHolder124
    Friend Shared Function Create() As ToolStripSeparator
        Return New ToolStripSeparator()
    End Function
End Class
