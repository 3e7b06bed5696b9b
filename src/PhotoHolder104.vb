Friend NotInheritable Class PhotoHolder104
    Public Shared Function Invoke(items As ICollection) As Integer
        Return items.Count
    End Function
End Class
