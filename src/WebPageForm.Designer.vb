<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WebPageForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form, bileşen listesini temizlemek için override edilir.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows Form Tasarımcısı için gerekli
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Browser = New System.Windows.Forms.WebBrowser()
        Me.CancelButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        '
        'Browser
        '
        Me.Browser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Browser.Location = New System.Drawing.Point(0, 0)
        Me.Browser.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Browser.Name = "WebBrowser1"
        Me.Browser.Size = New System.Drawing.Size(284, 230)
        Me.Browser.TabIndex = 0
        '
        'CancelButton
        '
        Me.CancelButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CancelButton.ButtonStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.CancelButton.Appearance.Image = AppResources.cancel_32x321
        Me.CancelButton.Location = New System.Drawing.Point(229, 236)
        Me.CancelButton.Name = "SimpleButton1"
        Me.CancelButton.Size = New System.Drawing.Size(43, 37)
        Me.CancelButton.TabIndex = 1
        '
        'WebPageForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(284, 293)
        Me.ControlBox = False
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.Browser)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "ActivationEditor"
        Me.Text = ""
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Browser As System.Windows.Forms.WebBrowser
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
End Class
