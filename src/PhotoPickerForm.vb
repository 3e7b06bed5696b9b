' The photo viewer: shows one photo; its selection panel's button closes with OK.
Public NotInheritable Class PhotoPickerForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PhotoView As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SecimPaneli As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SelectButton As DevExpress.XtraEditors.SimpleButton

    Public Sub New(photo As Image, showSelect As Boolean)
        InitializeComponent()
        PhotoView.EditValue = photo
        SecimPaneli.Visible = showSelect
    End Sub

    Friend ReadOnly Property ImageViewer As Control
        Get
            Return SecimPaneli
        End Get
    End Property

    Friend ReadOnly Property PhotoControl As Control
        Get
            Return SecimPaneli
        End Get
    End Property

    Friend ReadOnly Property ImageSelector As Control
        Get
            Return SecimPaneli
        End Get
    End Property

    Friend ReadOnly Property PreviewControl As Control
        Get
            Return SecimPaneli
        End Get
    End Property

    Friend ReadOnly Property ImageBox As Control
        Get
            Return SecimPaneli
        End Get
    End Property

    Private Sub InitializeComponent()
        PhotoView = New DevExpress.XtraEditors.PictureEdit()
        SecimPaneli = New DevExpress.XtraEditors.PanelControl()
        SelectButton = New DevExpress.XtraEditors.SimpleButton()
        PhotoView.Dock = DockStyle.Fill
        PhotoView.SizeMode = PictureBoxSizeMode.Zoom
        SecimPaneli.Dock = DockStyle.Bottom
        SecimPaneli.Height = 40
        SelectButton.Text = "Seç"
        SelectButton.DialogResult = DialogResult.OK
        SelectButton.SetBounds(8, 8, 100, 24)
        SecimPaneli.Controls.Add(SelectButton)
        Controls.Add(PhotoView)
        Controls.Add(SecimPaneli)
        ClientSize = New Size(640, 480)
        StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
