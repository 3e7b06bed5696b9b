Friend NotInheritable Class SharedHolder119
    Friend Shared Sub Apply(cell As Object, value As Object)
        cell.Value = value
    End Sub
End Class
