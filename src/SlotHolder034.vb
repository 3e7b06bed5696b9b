Friend NotInheritable Class SlotHolder034
    Friend Shared Function CreateUri(uriString As String) As Uri
        Return New Uri(uriString)
    End Function
End Class
