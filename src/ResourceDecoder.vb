Imports System.IO

''' <summary>
''' Reads the program's hidden constants and strings. Their data and scheme are not part of the
''' program's source, so this decodes nothing: every read stops here.
''' </summary>
Friend NotInheritable Class ResourceDecoder

    Friend Shared Function Decode(key As Long, source As Stream) As Byte()
        Throw New NotSupportedException("The program's hidden constants and strings (key " & key & ") are not part of its source.")
    End Function
End Class
