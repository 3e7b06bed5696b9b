' The WCF binding the program's service clients use.
Imports System.ServiceModel

Public NotInheritable Class PathHost
    Public Shared Function CreateBinding() As BasicHttpBinding
        Return New BasicHttpBinding() With {.MaxReceivedMessageSize = Integer.MaxValue, .MaxBufferSize = Integer.MaxValue}
    End Function

    Public Shared Function Invoke() As BasicHttpBinding
        Return CreateBinding()
    End Function
End Class
