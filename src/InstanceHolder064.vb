Friend NotInheritable Class InstanceHolder064
    Public Shared Function Invoke(text As String, totalWidth As Integer, paddingChar As Char) As String
        Return text.PadLeft(totalWidth, paddingChar)
    End Function
End Class
