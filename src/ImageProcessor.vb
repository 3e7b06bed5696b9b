' Saves a picture file again in the chosen format, its name extended by a suffix; returns the new path, or "" when it fails.
Friend NotInheritable Class ImageProcessor
    Public Enum ImageKind
        Jpeg
        Png
        Bmp
    End Enum
    Public Enum ImageFormatKind
        Jpeg
        Png
        Bmp
    End Enum
    Public Enum ImageMode
        Jpeg
        Png
        Bmp
    End Enum
    Public Enum ProcessKind
        Jpeg
        Png
        Bmp
    End Enum

    Public Shared Function Process(path As String, a As String, b As String, c As String, d As String, e As String, f As String, g As String, suffix As String, kind As ImageKind, overwrite As Boolean, h As String, i As Boolean) As String
        Dim formats As Imaging.ImageFormat() = {Imaging.ImageFormat.Jpeg, Imaging.ImageFormat.Png, Imaging.ImageFormat.Bmp}
        Dim extensions As String() = {".jpg", ".png", ".bmp"}
        Try
            Dim target As String = IO.Path.Combine(IO.Path.GetDirectoryName(path), IO.Path.GetFileNameWithoutExtension(path) & suffix & extensions(kind))
            If IO.File.Exists(target) AndAlso Not overwrite Then Return target
            Using source As Image = Image.FromFile(path)
                source.Save(target, formats(kind))
            End Using
            Return target
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Public Shared Function ConvertImage(path As String, a As String, b As String, c As String, d As String, e As String, f As String, g As String, suffix As String, kind As ImageFormatKind, overwrite As Boolean, h As String, i As Boolean) As String
        Return Process(path, a, b, c, d, e, f, g, suffix, CType(kind, ImageKind), overwrite, h, i)
    End Function

    Public Shared Function ProcessImage(path As String, a As String, b As String, c As String, d As String, e As String, f As String, g As String, suffix As String, kind As ImageMode, overwrite As Boolean, h As String, i As Boolean) As String
        Return Process(path, a, b, c, d, e, f, g, suffix, CType(kind, ImageKind), overwrite, h, i)
    End Function

    Public Shared Function ProcessFile(path As String, a As String, b As String, c As String, d As String, e As String, f As String, g As String, suffix As String, kind As ProcessKind, overwrite As Boolean, h As String, i As Boolean) As String
        Return Process(path, a, b, c, d, e, f, g, suffix, CType(kind, ImageKind), overwrite, h, i)
    End Function
End Class
