Partial Class DesignedForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents FirstTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents FirstComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents FirstButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FirstLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SecondButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SecondTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FileOpenDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents SecondTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ThirdButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ThirdLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FirstMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents ThirdTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents FourthButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FourthTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents FourthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SecondMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents FifthButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SecondComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents FifthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ThirdTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SixthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.MainTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.FirstTabPage = New DevExpress.XtraTab.XtraTabPage()
        Me.SecondTabPage = New DevExpress.XtraTab.XtraTabPage()
        Me.ThirdTabPage = New DevExpress.XtraTab.XtraTabPage()
        Me.FourthTabPage = New DevExpress.XtraTab.XtraTabPage()
        Me.FirstComboBox = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.FirstButton = New DevExpress.XtraEditors.SimpleButton()
        Me.FirstLabel = New DevExpress.XtraEditors.LabelControl()
        Me.PathTextBox = New System.Windows.Forms.TextBox()
        Me.SecondLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SecondButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SecondTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.FileOpenDialog = New DevExpress.XtraEditors.XtraOpenFileDialog()
        Me.ThirdButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ThirdLabel = New DevExpress.XtraEditors.LabelControl()
        Me.FirstMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.FourthButton = New DevExpress.XtraEditors.SimpleButton()
        Me.FourthLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SecondMemoEdit = New DevExpress.XtraEditors.MemoEdit()
        Me.FifthButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SecondComboBox = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.FifthLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ThirdTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SixthLabel = New DevExpress.XtraEditors.LabelControl()
        Me.OptionsGroup = New DevExpress.XtraEditors.GroupControl()
        Me.SuspendLayout()
        Dim pages As Control()() = {
            New Control() {Me.FirstLabel, Me.FirstComboBox, Me.FirstButton, Me.SecondLabel, Me.PathTextBox, Me.SecondTextEdit, Me.SecondButton},
            New Control() {Me.ThirdLabel, Me.FirstMemoEdit, Me.ThirdButton},
            New Control() {Me.FourthButton},
            New Control() {Me.FourthLabel, Me.SecondMemoEdit, Me.FifthLabel, Me.SecondComboBox, Me.SixthLabel, Me.ThirdTextEdit, Me.OptionsGroup, Me.FifthButton}}
        Dim tabs As DevExpress.XtraTab.XtraTabPage() = {Me.FirstTabPage, Me.SecondTabPage, Me.ThirdTabPage, Me.FourthTabPage}
        For i As Integer = 0 To tabs.Length - 1
            For j As Integer = pages(i).Length - 1 To 0 Step -1
                pages(i)(j).Dock = DockStyle.Top
                tabs(i).Controls.Add(pages(i)(j))
            Next
            Me.MainTabControl.TabPages.Add(tabs(i))
        Next
        Me.MainTabControl.Dock = DockStyle.Fill
        Me.ClientSize = New System.Drawing.Size(600, 420)
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "DesignedForm"
        AddHandler Me.Load, AddressOf OnFormLoad
        AddHandler Me.Shown, AddressOf OnFormShown
        Me.ResumeLayout(False)
    End Sub
End Class
