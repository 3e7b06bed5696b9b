' Start-up settings dialog: the parameters AppStartup.Main reads instead of the command line, one per line.
Public NotInheritable Class ConnectionSettingsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Shared ParameterValues As String() = Environment.GetCommandLineArgs()

    Friend WithEvents ParametersMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents OkButton As DevExpress.XtraEditors.SimpleButton
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton

    Public Sub New()
        InitializeComponent()
        ParametersMemo.Lines = ParameterValues
    End Sub

    Private Sub InitializeComponent()
        Me.ParametersMemo = New DevExpress.XtraEditors.MemoEdit()
        Me.OkButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.ParametersMemo.Location = New System.Drawing.Point(12, 12)
        Me.ParametersMemo.Name = "ParametersMemo"
        Me.ParametersMemo.Size = New System.Drawing.Size(400, 180)
        Me.ParametersMemo.TabIndex = 0
        Me.OkButton.Location = New System.Drawing.Point(256, 200)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(75, 23)
        Me.OkButton.TabIndex = 1
        Me.OkButton.Text = "Tamam"
        Me.CancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.CancelButton.Location = New System.Drawing.Point(337, 200)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(75, 23)
        Me.CancelButton.TabIndex = 2
        Me.CancelButton.Text = "İptal"
        Me.ClientSize = New System.Drawing.Size(424, 235)
        Me.Controls.Add(Me.ParametersMemo)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.CancelButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ConnectionSettingsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parametreler"
        Me.ResumeLayout(False)
    End Sub

    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OkButton.Click
        ParameterValues = ParametersMemo.Lines
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
End Class
