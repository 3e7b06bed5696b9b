Friend NotInheritable Class SharedHolder91
    Friend Shared Function Invoke() As Imaging.ImageFormat
        Return Imaging.ImageFormat.Jpeg
    End Function
End Class
