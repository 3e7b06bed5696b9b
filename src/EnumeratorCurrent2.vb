Friend NotInheritable Class EnumeratorCurrent2
    Public Shared Function Invoke(enumerator As IEnumerator) As Object
        Return enumerator.Current
    End Function
End Class
