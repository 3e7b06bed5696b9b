<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ActivateButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ActivationCodeLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ActivationCodeBox = New DevExpress.XtraEditors.TextEdit()
        Me.PasswordLabel = New DevExpress.XtraEditors.LabelControl()
        Me.PasswordBox = New DevExpress.XtraEditors.TextEdit()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ShowPasswordButton = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.ActivationCodeBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PasswordBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ActivateButton
        '
        Me.ActivateButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.ActivateButton.Location = New System.Drawing.Point(90, 144)
        Me.ActivateButton.Name = "ActivateButton"
        Me.ActivateButton.Size = New System.Drawing.Size(124, 39)
        Me.ActivateButton.TabIndex = 6
        Me.ActivateButton.Text = "BtngetirEski"
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.CancelButton.Location = New System.Drawing.Point(223, 144)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(124, 39)
        Me.CancelButton.TabIndex = 7
        Me.CancelButton.Text = "BtngetirEski"
        '
        'ActivationCodeLabel
        '
        Me.ActivationCodeLabel.Location = New System.Drawing.Point(13, 50)
        Me.ActivationCodeLabel.Name = "ActivationCodeLabel"
        Me.ActivationCodeLabel.Size = New System.Drawing.Size(95, 13)
        Me.ActivationCodeLabel.TabIndex = 1
        Me.ActivationCodeLabel.Text = "Aktivasyon Anahtarı"
        '
        'ActivationCodeBox
        '
        Me.ActivationCodeBox.Location = New System.Drawing.Point(123, 47)
        Me.ActivationCodeBox.Name = "ActivationCodeBox"
        Me.ActivationCodeBox.Properties.MaxLength = 50
        Me.ActivationCodeBox.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.ActivationCodeBox.Size = New System.Drawing.Size(302, 20)
        Me.ActivationCodeBox.TabIndex = 2
        '
        'PasswordLabel
        '
        Me.PasswordLabel.Location = New System.Drawing.Point(13, 89)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Size = New System.Drawing.Size(28, 13)
        Me.PasswordLabel.TabIndex = 3
        Me.PasswordLabel.Text = "Parola"
        '
        'PasswordBox
        '
        Me.PasswordBox.Location = New System.Drawing.Point(123, 86)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.Properties.MaxLength = 20
        Me.PasswordBox.Properties.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.PasswordBox.Size = New System.Drawing.Size(281, 20)
        Me.PasswordBox.TabIndex = 4
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.InfoLabel.Location = New System.Drawing.Point(13, 13)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(412, 13)
        Me.InfoLabel.TabIndex = 0
        Me.InfoLabel.Text = "Makine Sabit Kodu"
        '
        'ShowPasswordButton
        '
        Me.ShowPasswordButton.ImageOptions.Image = AppResources.show_16x16
        Me.ShowPasswordButton.Location = New System.Drawing.Point(405, 86)
        Me.ShowPasswordButton.Name = "ShowPasswordButton"
        Me.ShowPasswordButton.Size = New System.Drawing.Size(20, 20)
        Me.ShowPasswordButton.TabIndex = 5
        '
        'ActivationForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 189)
        Me.Controls.Add(Me.ShowPasswordButton)
        Me.Controls.Add(Me.PasswordBox)
        Me.Controls.Add(Me.PasswordLabel)
        Me.Controls.Add(Me.ActivationCodeBox)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.ActivationCodeLabel)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.ActivateButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ActivationForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Programın Çalıştırılabileceği Bilgisayar Numaraları"
        CType(Me.ActivationCodeBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PasswordBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ActivateButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ActivationCodeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ActivationCodeBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PasswordLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PasswordBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ShowPasswordButton As DevExpress.XtraEditors.SimpleButton
End Class
