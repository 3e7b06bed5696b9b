Friend NotInheritable Class BindingContexts
    Friend Shared Function Invoke(value As Object) As Cursor
        Return CType(value, Cursor)
    End Function
End Class
