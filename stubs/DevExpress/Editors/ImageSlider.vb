' Stands in for DevExpress: DevExpress.XtraEditors.Controls.ImageSlider, a PictureBox showing one of its Images; a click shows the next.
Namespace DevExpress.XtraEditors.Controls
    Public Enum AutoSlide
        None
        Forward
        Backward
    End Enum
    Public Class ImageSlider
        Inherits PictureBox
        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub
        Public ReadOnly Property Images As New List(Of Image)()
        Public Property CurrentImageIndex As Integer
        Public Property AutoSlide As AutoSlide
        Public Property AutoSlideInterval As Integer
        Public Property LayoutMode As DevExpress.Utils.Drawing.ImageLayoutMode
        Public ReadOnly Property CurrentImage As Image
            Get
                Return If(Images.Count > 0, Images(Math.Min(CurrentImageIndex, Images.Count - 1)), Nothing)
            End Get
        End Property
        Public Sub SlideNext()
            If Images.Count > 0 Then CurrentImageIndex = (CurrentImageIndex + 1) Mod Images.Count
            Invalidate()
        End Sub
        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            SlideNext()
        End Sub
        Protected Overrides Sub OnPaint(pe As PaintEventArgs)
            Dim img = CurrentImage
            If img IsNot Image Then Image = img
            MyBase.OnPaint(pe)
        End Sub
    End Class
End Namespace
Namespace DevExpress.Utils.Drawing
    Public Enum ImageLayoutMode
        [Default]
        Stretch
        ZoomInside
        ZoomOutside
        MiddleCenter
        TopLeft
        Squeeze
        StretchHorizontal
        StretchVertical
    End Enum
End Namespace
