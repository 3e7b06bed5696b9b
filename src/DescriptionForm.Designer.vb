<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DescriptionForm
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
        Me.DetailsGroup = New DevExpress.XtraEditors.GroupControl()
        Me.TransactionTextBox = New DevExpress.XtraEditors.TextEdit()
        Me.DescriptionMemo = New DevExpress.XtraEditors.MemoEdit()
        Me.TransactionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.DescriptionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ActionsGroup = New DevExpress.XtraEditors.GroupControl()
        Me.SaveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.DetailsGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DetailsGroup.SuspendLayout()
        CType(Me.TransactionTextBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionMemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionsGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ActionsGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'DetailsGroup
        '
        Me.DetailsGroup.Controls.Add(Me.TransactionTextBox)
        Me.DetailsGroup.Controls.Add(Me.DescriptionMemo)
        Me.DetailsGroup.Controls.Add(Me.TransactionLabel)
        Me.DetailsGroup.Controls.Add(Me.DescriptionLabel)
        Me.DetailsGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailsGroup.Location = New System.Drawing.Point(0, 0)
        Me.DetailsGroup.Name = "GroupControl1"
        Me.DetailsGroup.ShowCaption = False
        Me.DetailsGroup.Size = New System.Drawing.Size(340, 188)
        Me.DetailsGroup.TabIndex = 0
        Me.DetailsGroup.Text = "GroupControl1"
        '
        'TransactionTextBox
        '
        Me.TransactionTextBox.Location = New System.Drawing.Point(5, 24)
        Me.TransactionTextBox.Name = "TxtIslem"
        Me.TransactionTextBox.Size = New System.Drawing.Size(330, 20)
        Me.TransactionTextBox.TabIndex = 2
        '
        'DescriptionMemo
        '
        Me.DescriptionMemo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DescriptionMemo.Location = New System.Drawing.Point(5, 69)
        Me.DescriptionMemo.Name = "TxtAciklama"
        Me.DescriptionMemo.Size = New System.Drawing.Size(330, 114)
        Me.DescriptionMemo.TabIndex = 1
        '
        'TransactionLabel
        '
        Me.TransactionLabel.Location = New System.Drawing.Point(5, 5)
        Me.TransactionLabel.Name = "LabelControl1"
        Me.TransactionLabel.Size = New System.Drawing.Size(18, 13)
        Me.TransactionLabel.TabIndex = 0
        Me.TransactionLabel.Text = "İşlem"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Location = New System.Drawing.Point(5, 50)
        Me.DescriptionLabel.Name = "LblAciklama"
        Me.DescriptionLabel.Size = New System.Drawing.Size(50, 13)
        Me.DescriptionLabel.TabIndex = 0
        Me.DescriptionLabel.Text = "Aciklama"
        '
        'ActionsGroup
        '
        Me.ActionsGroup.Controls.Add(Me.SaveButton)
        Me.ActionsGroup.Controls.Add(Me.CloseButton)
        Me.ActionsGroup.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionsGroup.Location = New System.Drawing.Point(0, 188)
        Me.ActionsGroup.Name = "GroupControl2"
        Me.ActionsGroup.ShowCaption = False
        Me.ActionsGroup.Size = New System.Drawing.Size(340, 71)
        Me.ActionsGroup.TabIndex = 0
        Me.ActionsGroup.Text = "GroupControl2"
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(12, 17)
        Me.SaveButton.Name = "CmdKaydet"
        Me.SaveButton.Size = New System.Drawing.Size(86, 49)
        Me.SaveButton.TabIndex = 208
        Me.SaveButton.Text = "Kaydet"
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(104, 17)
        Me.CloseButton.Name = "CmdKapat"
        Me.CloseButton.Size = New System.Drawing.Size(86, 49)
        Me.CloseButton.TabIndex = 207
        Me.CloseButton.Text = "Kapat"
        '
        'DescriptionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 259)
        Me.Controls.Add(Me.ActionsGroup)
        Me.Controls.Add(Me.DetailsGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "DescriptionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Notlar Ekleme Alanı"
        CType(Me.DetailsGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DetailsGroup.ResumeLayout(False)
        Me.DetailsGroup.PerformLayout()
        CType(Me.TransactionTextBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionMemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionsGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ActionsGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DescriptionMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DescriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ActionsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TransactionTextBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TransactionLabel As DevExpress.XtraEditors.LabelControl
End Class
