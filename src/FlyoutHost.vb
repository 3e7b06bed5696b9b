Friend NotInheritable Class FlyoutHost
    Public Shared Function Run(control As Control) As String
        Return control.Text
    End Function
End Class
