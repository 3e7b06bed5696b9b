Friend NotInheritable Class FileAttributeSetter
    Public Shared Sub Invoke(slider As DevExpress.XtraEditors.Controls.ImageSlider, index As Integer)
        slider.CurrentImageIndex = index
    End Sub
End Class
