' Stands in for DevExpress: DevExpress.XtraPrinting paddings and the alignment, border, image and page-info settings of report controls.
Namespace DevExpress.XtraPrinting
    Public Structure PaddingInfo
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer, dpi As Single)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
            Me.Dpi = dpi
        End Sub
        Public ReadOnly Property Left As Integer
        Public ReadOnly Property Right As Integer
        Public ReadOnly Property Top As Integer
        Public ReadOnly Property Bottom As Integer
        Public ReadOnly Property Dpi As Single
    End Structure

    Public Enum TextAlignment
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    <Flags>
    Public Enum BorderSide
        None = 0
        Left = 1
        Top = 2
        Right = 4
        Bottom = 8
        All = 15
    End Enum

    Public Enum ImageSizeMode
        Normal
        StretchImage
        ZoomImage
        Squeeze
    End Enum

    Public Enum PageInfo
        None
        Number
        NumberOfTotal
        DateTime
    End Enum
End Namespace
