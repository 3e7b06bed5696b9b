Friend NotInheritable Class Xanthe
    Friend Shared Sub Invoke(milliseconds As Integer)
        System.Threading.Thread.Sleep(milliseconds)
    End Sub
End Class
