' The WCF endpoint address of a service URL.
Imports System.ServiceModel

Public NotInheritable Class EndpointAddressFactory
    Public Shared Function Create(url As String) As EndpointAddress
        Return New EndpointAddress(url)
    End Function

    Public Shared Function Invoke(url As String) As EndpointAddress
        Return Create(url)
    End Function
End Class
