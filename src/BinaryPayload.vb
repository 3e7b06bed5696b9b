''' <summary>
''' Wraps a byte array, keeping the caller's array itself rather than a copy.
''' </summary>
Friend NotInheritable Class BinaryPayload
    Friend Sub New(ByVal data As Byte())
        Me.Bytes = data
    End Sub

    Friend Bytes As Byte()

End Class
