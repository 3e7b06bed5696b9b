' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit.
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _sizeMode As PictureSizeMode
        Public Property ShowMenu As Boolean = True
        Public Property CustomHeight As Integer
        Public Property ContextMenuStrip As ContextMenuStrip
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
        Public Property SizeMode As PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As PictureSizeMode)
                _sizeMode = value
                If TypeOf OwnerEdit Is PictureBox Then DirectCast(OwnerEdit, PictureBox).SizeMode = If(value = PictureSizeMode.Clip, PictureBoxSizeMode.Normal, If(value = PictureSizeMode.Stretch, PictureBoxSizeMode.StretchImage, PictureBoxSizeMode.Zoom))
            End Set
        End Property
    End Class
End Namespace
