' Stand-in for DURU_Helper.Utility: the identity of this machine sent with a licence request.
Namespace DURU_Helper
    Public Module Utility
        Public Function xdef_Server_ID() As String
            Return Environment.MachineName
        End Function
    End Module
End Namespace
