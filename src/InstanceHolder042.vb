Friend NotInheritable Class InstanceHolder042
    Public Shared Function Invoke(pair As KeyValuePair(Of String, String)) As String
        Return pair.Value
    End Function
End Class
