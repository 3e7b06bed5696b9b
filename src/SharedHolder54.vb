Friend NotInheritable Class SharedHolder54
    Friend Shared Function Invoke() As System.Threading.Thread
        Return System.Threading.Thread.CurrentThread
    End Function
End Class
