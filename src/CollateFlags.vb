Friend NotInheritable Class CollateFlags
    Public Shared Function Invoke(enumerator As IEnumerator) As Boolean
        Return enumerator.MoveNext()
    End Function
End Class
