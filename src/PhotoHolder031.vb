Friend NotInheritable Class PhotoHolder031
    Public Shared Function GetTag(item As ToolStripItem) As Object
        Return item.Tag
    End Function
End Class
