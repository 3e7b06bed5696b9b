Imports System.Text

''' <summary>The program's hidden texts; each read goes through ResourceDecoder.</summary>
Friend NotInheritable Class TextStore

    Friend Shared Function Read(id As Integer) As String
        Return Encoding.UTF8.GetString(ResourceDecoder.Decode(id, Nothing))
    End Function
End Class
