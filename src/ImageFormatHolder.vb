Friend NotInheritable Class ImageFormatHolder
    Public Shared Function Format() As Imaging.ImageFormat
        Return Imaging.ImageFormat.Jpeg
    End Function
End Class
