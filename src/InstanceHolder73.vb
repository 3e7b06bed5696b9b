Friend NotInheritable Class InstanceHolder73
    Public Shared Sub Configure(binding As ServiceModel.BasicHttpBinding, size As Integer)
        binding.MaxReceivedMessageSize = size
    End Sub
End Class
