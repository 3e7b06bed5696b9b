Friend NotInheritable Class SharedInstanceHolder006
    Friend Shared Sub Configure(binding As System.ServiceModel.BasicHttpBinding, size As Integer)
        binding.MaxReceivedMessageSize = size
    End Sub
End Class
