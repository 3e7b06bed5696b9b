Friend NotInheritable Class ContextMenuFactory
    Public Shared Function Create(container As System.ComponentModel.IContainer) As ContextMenuStrip
        Return New ContextMenuStrip(container)
    End Function
End Class
