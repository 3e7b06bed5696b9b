' Stands in for DevExpress.XtraWaitForm.WaitForm (DevExpress): a small window that shows a caption and a description.
Namespace DevExpress.XtraWaitForm
    Public Class WaitForm
        Inherits DevExpress.XtraEditors.XtraForm

        Private ReadOnly _label As New Label() With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter}
        Private _caption As String = "Please wait"
        Private _description As String = "Loading..."

        Public Sub New()
            FormBorderStyle = FormBorderStyle.None
            StartPosition = FormStartPosition.CenterScreen
            ShowInTaskbar = False
            TopMost = True
            Size = New Size(260, 70)
            Controls.Add(_label)
            ShowText()
        End Sub

        Public Overridable Sub SetCaption(caption As String)
            _caption = caption
            ShowText()
        End Sub

        Public Overridable Sub SetDescription(description As String)
            _description = description
            ShowText()
        End Sub

        Public Overridable Sub ProcessCommand(cmd As [Enum], arg As Object)
        End Sub

        Private Sub ShowText()
            _label.Text = _caption & Environment.NewLine & _description
            _label.Refresh()
        End Sub
    End Class
End Namespace
