Friend NotInheritable Class SharedHolder663
    Friend Shared Function Invoke(pair As KeyValuePair(Of String, String)) As String
        Return pair.Key
    End Function
End Class
