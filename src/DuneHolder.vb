Friend NotInheritable Class DuneHolder
    Public Shared Function Invoke(slider As DevExpress.XtraEditors.Controls.ImageSlider) As List(Of Image)
        Return slider.Images
    End Function
    Public Shared Function Run(slider As DevExpress.XtraEditors.Controls.ImageSlider) As List(Of Image)
        Return slider.Images
    End Function
    Public Shared Function GetImages(slider As DevExpress.XtraEditors.Controls.ImageSlider) As List(Of Image)
        Return slider.Images
    End Function
End Class
