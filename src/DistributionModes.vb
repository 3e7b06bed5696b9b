Friend NotInheritable Class DistributionModes
    Public Shared Sub Invoke(context As ApplicationContext)
        Application.Run(context)
    End Sub
End Class
