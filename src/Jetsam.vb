Friend NotInheritable Class Jetsam
    Public Shared Function Invoke(slider As DevExpress.XtraEditors.Controls.ImageSlider) As Image
        Return slider.CurrentImage
    End Function
End Class
