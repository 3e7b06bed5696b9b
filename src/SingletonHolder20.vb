Friend NotInheritable Class SingletonHolder20
    Friend Shared Function Apply(e As System.Threading.ThreadExceptionEventArgs) As Exception
        Return e.Exception
    End Function
End Class
