Friend NotInheritable Class DisposableTryCaster
    Public Shared Function TryAsDisposable(value As Object) As IDisposable
        Return TryCast(value, IDisposable)
    End Function
End Class
