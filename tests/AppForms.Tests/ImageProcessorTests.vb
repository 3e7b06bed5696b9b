Imports System.Drawing
Imports System.IO
Imports Xunit

Public Class ImageProcessorTests

    <Fact>
    Public Sub SavesThePictureAgainInTheChosenFormatBesideTheSource()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim source As String = Path.Combine(folder, "photo.png")
        Using picture As New Bitmap(4, 3)
            picture.Save(source, Imaging.ImageFormat.Png)
        End Using
        Dim saved As String = ImageProcessor.ProcessImage(source, "", "", "", "", "", "", "", "_k", ImageProcessor.ImageMode.Jpeg, True, "", False)
        Assert.Equal(Path.Combine(folder, "photo_k.jpg"), saved)
        Using result As Image = Image.FromFile(saved)
            Assert.Equal(4, result.Width)
            Assert.True(result.RawFormat.Equals(Imaging.ImageFormat.Jpeg))
        End Using
        Directory.Delete(folder, True)
    End Sub

    <Fact>
    Public Sub AFileThatIsNoPictureGivesAnEmptyPath()
        Dim source As String = Path.GetTempFileName()
        File.WriteAllText(source, "no picture")
        Assert.Equal("", ImageProcessor.Process(source, "", "", "", "", "", "", "", "_k", ImageProcessor.ImageKind.Png, True, "", False))
        File.Delete(source)
    End Sub

End Class
