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
        Me.SuspendLayout()
        Me.Name = "DesignedForm"
        AddHandler Me.Load, AddressOf OnFormLoad
        AddHandler Me.Shown, AddressOf OnFormShown
        Me.ResumeLayout(False)
    End Sub
End Class
