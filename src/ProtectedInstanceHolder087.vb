Friend NotInheritable Class ProtectedInstanceHolder087
    Public Shared Function Invoke(e As System.ComponentModel.AsyncCompletedEventArgs) As Exception
        Return e.Error
    End Function
End Class
