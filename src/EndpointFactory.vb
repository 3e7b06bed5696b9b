Friend NotInheritable Class EndpointFactory
    Public Shared Function Create(uri As String) As System.ServiceModel.EndpointAddress
        Return New System.ServiceModel.EndpointAddress(uri)
    End Function
End Class
