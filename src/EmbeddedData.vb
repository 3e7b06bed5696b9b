Imports System.IO
Imports System.Reflection
Imports System.Text

Friend NotInheritable Class EmbeddedData
    Friend Shared ReadOnly _data As Byte()
    Friend ReadOnly _baseOffset As Integer

    Shared Sub New()
        If _data Is Nothing Then
            Dim resourceName As String = "WWFwRGVuVVlEUyU="
            Dim nameBytes As Byte() = Convert.FromBase64String(resourceName)
            resourceName = Encoding.UTF8.GetString(nameBytes, 0, nameBytes.Length)
            Dim stream As Stream = Assembly.GetExecutingAssembly().GetManifestResourceStream(resourceName)
            _data = ResourceDecoder.Decode(97L, stream)
        End If
    End Sub

    Public Sub New()
    End Sub

    Friend Shared Function ReadInt32(offset As Integer) As Integer
        Return BitConverter.ToInt32(_data, offset)
    End Function

    Friend Shared Function ReadInt64(offset As Integer) As Long
        Return BitConverter.ToInt64(_data, offset)
    End Function

    Friend Shared Function ReadSingle(offset As Integer) As Single
        Return BitConverter.ToSingle(_data, offset)
    End Function

    Friend Shared Function ReadDouble(offset As Integer) As Double
        Return BitConverter.ToDouble(_data, offset)
    End Function

    Friend Shared Sub ReadBlockInto(target As Array, offset As Integer)
        Dim length As Integer = 0
        If (_data(offset) And 128) = 0 Then
            length = _data(offset)
            offset += 1
        ElseIf (_data(offset) And 64) = 0 Then
            length = (_data(offset) And -129) << 8
            length = length Or _data(offset + 1)
            offset += 2
        Else
            length = (_data(offset) And -193) << 24
            length = length Or (CInt(_data(offset + 1)) << 16)
            length = length Or (CInt(_data(offset + 2)) << 8)
            length = length Or _data(offset + 3)
            offset += 4
        End If
        If length < 1 Then Return
        Buffer.BlockCopy(_data, offset, target, 0, length)
    End Sub
End Class
