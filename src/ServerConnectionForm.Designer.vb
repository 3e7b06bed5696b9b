<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial NotInheritable Class ServerConnectionForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ConnectButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.InstanceNameEdit = New DevExpress.XtraEditors.TextEdit()
        Me.InstanceCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        CType(Me.InstanceNameEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.InstanceCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InfoLabel
        '
        Me.InfoLabel.Location = New System.Drawing.Point(8, 14)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(102, 13)
        Me.InfoLabel.TabIndex = 0
        Me.InfoLabel.Text = "Sunucu (Instance) :"
        '
        'ConnectButton
        '
        Me.ConnectButton.Location = New System.Drawing.Point(8, 57)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.Size = New System.Drawing.Size(225, 34)
        Me.ConnectButton.TabIndex = 4
        Me.ConnectButton.Text = "Bağlantıyı Test Et"
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(239, 57)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(225, 34)
        Me.CancelButton.TabIndex = 5
        Me.CancelButton.Text = "Kaydet"
        '
        'InstanceNameEdit
        '
        Me.InstanceNameEdit.Location = New System.Drawing.Point(116, 11)
        Me.InstanceNameEdit.Name = "InstanceNameEdit"
        Me.InstanceNameEdit.Size = New System.Drawing.Size(232, 20)
        Me.InstanceNameEdit.TabIndex = 6
        Me.InstanceNameEdit.Visible = False
        '
        'InstanceCombo
        '
        Me.InstanceCombo.Location = New System.Drawing.Point(354, 11)
        Me.InstanceCombo.Name = "InstanceCombo"
        Me.InstanceCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.InstanceCombo.Size = New System.Drawing.Size(110, 20)
        Me.InstanceCombo.TabIndex = 7
        '
        'ServerConnectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(473, 100)
        Me.Controls.Add(Me.InstanceCombo)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.ConnectButton)
        Me.Controls.Add(Me.InstanceNameEdit)
        Me.Controls.Add(Me.InfoLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "ServerConnectionForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SQL Server Bağlantısı"
        CType(Me.InstanceNameEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.InstanceCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ConnectButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InstanceNameEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents InstanceCombo As DevExpress.XtraEditors.ComboBoxEdit
End Class
