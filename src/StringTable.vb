Imports System.Text

''' <summary>The program's hidden strings; each read goes through ResourceDecoder.</summary>
Friend NotInheritable Class StringTable

    Friend Shared Function GetString(id As Integer) As String
        Return Encoding.UTF8.GetString(ResourceDecoder.Decode(id, Nothing))
    End Function

    Friend Shared Function GetString2(id As Integer) As String
        Return Encoding.UTF8.GetString(ResourceDecoder.Decode(id, Nothing))
    End Function
End Class
