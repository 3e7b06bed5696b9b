Friend NotInheritable Class InstanceHolder702
    Public Shared Function Invoke(control As Control) As Image
        Return control.BackgroundImage
    End Function
End Class
