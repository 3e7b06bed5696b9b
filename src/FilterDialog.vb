' Portal window of the filter modes (AppStartup.Main, MainForm): its WebBrowser hosts PageBridge, which reads and sets the state below.
Public NotInheritable Class FilterDialog
    Inherits DevExpress.XtraEditors.XtraForm

    Public Structure PageState
        Public Bekleniyor As Integer
        Public Kimlik As Integer
    End Structure

    Public YeniSayfaAcildiMi_ As Boolean
    Public Nesnetip As PageScraper.CellStatus
    Public Durum As PageState
    Public Veritabanicagir As String = ""
    Private ReadOnly _address As String

    Friend WithEvents WebSayfasi As WebBrowser
    Friend WithEvents CheckList As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents Bekleyenler As DevExpress.XtraEditors.ListBoxControl

    Public Sub New(ByVal record As PageScraper.Document, ByVal firstValue As String, ByVal secondValue As String)
        InitializeComponent()
        Nesnetip = record.Owner
        If record.Title <> "" Then Me.Text = record.Title
        _address = If(record.Path <> "", record.Path, DocumentFormatEnum.HomeUrl)
    End Sub

    Public ReadOnly Property PermitList As DevExpress.XtraEditors.CheckedListBoxControl
        Get
            Return CheckList
        End Get
    End Property

    Private Sub InitializeComponent()
        Me.WebSayfasi = New WebBrowser()
        Me.CheckList = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.Bekleyenler = New DevExpress.XtraEditors.ListBoxControl()
        Me.SuspendLayout()
        Me.WebSayfasi.Dock = DockStyle.Fill
        Me.WebSayfasi.Name = "WebSayfasi"
        Me.WebSayfasi.ScriptErrorsSuppressed = True
        Me.CheckList.Dock = DockStyle.Right
        Me.CheckList.Name = "CheckList"
        Me.CheckList.Width = 260
        Me.Bekleyenler.Dock = DockStyle.Bottom
        Me.Bekleyenler.Height = 80
        Me.Bekleyenler.Name = "Bekleyenler"
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.WebSayfasi)
        Me.Controls.Add(Me.CheckList)
        Me.Controls.Add(Me.Bekleyenler)
        Me.Name = "FilterDialog"
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
    End Sub

    Private Sub FilterDialog_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        WebSayfasi.ObjectForScripting = New PageBridge(Me, WebSayfasi)
        If _address <> "" Then WebSayfasi.Navigate(_address)
    End Sub

    Public Sub RefreshItems()
        CheckList.Refresh()
    End Sub

    Public Sub RefreshList()
        RefreshItems()
    End Sub

    Public Sub Resimvarmi()
        Throw New NotSupportedException("FilterDialog.Resimvarmi: what it does after a permit page is saved (its name asks whether there is an image) is not part of the program's source.")
    End Sub
End Class
