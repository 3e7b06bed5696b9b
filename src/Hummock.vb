Friend NotInheritable Class Hummock
    Public Shared Function Apply(e As UnhandledExceptionEventArgs) As Object
        Return e.ExceptionObject
    End Function
End Class
