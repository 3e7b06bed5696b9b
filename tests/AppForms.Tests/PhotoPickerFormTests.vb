Imports System.Windows.Forms
Imports System.Drawing
Imports Xunit

Public Class PhotoPickerFormTests

    <Fact>
    Public Sub ShowsThePhotoAndItsSelectButtonClosesWithOk()
        Using photo As New Bitmap(2, 2), picker As New PhotoPickerForm(photo, True)
            Assert.Same(photo, picker.PhotoView.Image)
            AddHandler picker.Shown, Sub() picker.SelectButton.PerformClick()
            Assert.Equal(DialogResult.OK, picker.ShowDialog())
        End Using
    End Sub

End Class
