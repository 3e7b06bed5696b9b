Friend NotInheritable Class InstanceHolder014
    Public Shared Function Invoke(item As ToolStripItem) As String
        Return item.Text
    End Function
End Class
