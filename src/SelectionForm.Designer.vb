<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SelectionForm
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

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.InfoCheckList = New DevExpress.XtraEditors.CheckedListBoxControl()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SelectButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.InfoCheckList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InfoCheckList
        '
        Me.InfoCheckList.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(48468), EmbeddedData.ReadInt32(48472))
        Me.InfoCheckList.Name = ResourceStrings2.GetString2(279262)
        Me.InfoCheckList.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(48476), EmbeddedData.ReadInt32(48480))
        Me.InfoCheckList.TabIndex = EmbeddedData.ReadInt32(48484)
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSizeMode = CType(EmbeddedData.ReadInt32(48488), DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.InfoLabel.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(48492), EmbeddedData.ReadInt32(48496))
        Me.InfoLabel.Name = ResourceStrings2.GetString2(279283)
        Me.InfoLabel.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(48500), EmbeddedData.ReadInt32(48504))
        Me.InfoLabel.TabIndex = EmbeddedData.ReadInt32(48508)
        Me.InfoLabel.Text = ResourceStrings2.GetString2(279300)
        '
        'SelectButton
        '
        Me.SelectButton.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(48512), EmbeddedData.ReadInt32(48516))
        Me.SelectButton.Name = ResourceStrings2.GetString2(279359)
        Me.SelectButton.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(48520), EmbeddedData.ReadInt32(48524))
        Me.SelectButton.TabIndex = EmbeddedData.ReadInt32(48528)
        Me.SelectButton.Text = ResourceStrings2.GetString2(60101)
        '
        'CancelButton
        '
        Me.CancelButton.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(48532), EmbeddedData.ReadInt32(48536))
        Me.CancelButton.Name = ResourceStrings2.GetString2(99779)
        Me.CancelButton.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(48540), EmbeddedData.ReadInt32(48544))
        Me.CancelButton.TabIndex = EmbeddedData.ReadInt32(48548)
        Me.CancelButton.Text = ResourceStrings2.GetString2(33425)
        '
        'SelectionForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(48552), EmbeddedData.ReadSingle(48556))
        Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(48560), System.Windows.Forms.AutoScaleMode)
        Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(48564), EmbeddedData.ReadInt32(48568))
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.SelectButton)
        Me.Controls.Add(Me.InfoLabel)
        Me.Controls.Add(Me.InfoCheckList)
        Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(48572), System.Windows.Forms.FormBorderStyle)
        Me.Name = ResourceStrings2.GetString2(279372)
        Me.StartPosition = CType(EmbeddedData.ReadInt32(48576), System.Windows.Forms.FormStartPosition)
        Me.Text = ResourceStrings2.GetString2(279403)
        CType(Me.InfoCheckList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(EmbeddedData.ReadInt32(48580) <> 0)

    End Sub

    Friend WithEvents InfoCheckList As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SelectButton As DevExpress.XtraEditors.SimpleButton
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
End Class
