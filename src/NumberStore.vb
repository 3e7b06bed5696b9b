''' <summary>The program's hidden numbers; each read goes through ResourceDecoder.</summary>
Friend NotInheritable Class NumberStore

    Friend Shared Function Read(id As Integer) As Integer
        Return BitConverter.ToInt32(ResourceDecoder.Decode(id, Nothing), 0)
    End Function
End Class
