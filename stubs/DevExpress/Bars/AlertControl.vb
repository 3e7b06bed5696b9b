' Stands in for DevExpress.XtraBars.Alerter.AlertControl (DevExpress): Show opens a small window at the bottom right
' of the screen; a click on its text raises AlertClick, on a button ButtonClick; it closes after AutoFormDelay.
Namespace DevExpress.XtraBars.Alerter
    Public Class AlertControl
        Inherits Component

        Public Event AlertClick As AlertClickEventHandler
        Public Event ButtonClick As AlertButtonClickEventHandler

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public ReadOnly Property Buttons As New BarCollection(Of AlertButton)
        Public Property AutoFormDelay As Integer = 7000

        Public Sub Show(owner As Form, caption As String, text As String, image As Image)
            Show(owner, caption, text, "", image)
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String, Optional hotTrackedText As String = "", Optional image As Image = Nothing, Optional tag As Object = Nothing)
            Show(owner, New AlertInfo(caption, text) With {.HotTrackedText = hotTrackedText, .Image = image, .Tag = tag})
        End Sub

        Public Sub Show(owner As Form, caption As String, text As String, hotTrackedText As String, image As Image, tag As Object, autoHeight As Boolean)
            Show(owner, caption, text, hotTrackedText, image, tag)
        End Sub

        Public Sub Show(owner As Form, info As AlertInfo)
            Dim f As New Form() With {.Text = info.Caption, .FormBorderStyle = FormBorderStyle.FixedToolWindow, .ShowInTaskbar = False, .TopMost = True, .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 130)}
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            f.Location = New Point(area.Right - f.Width, area.Bottom - f.Height)
            Dim body As New LinkLabel() With {.Text = info.Text, .Dock = DockStyle.Fill, .Image = info.Image, .ImageAlign = ContentAlignment.TopLeft, .Padding = New Padding(If(info.Image Is Nothing, 0, info.Image.Width + 4), 0, 0, 0)}
            AddHandler body.Click, Sub() RaiseEvent AlertClick(Me, New AlertClickEventArgs(info, f))
            f.Controls.Add(body)
            Dim row As New FlowLayoutPanel() With {.Dock = DockStyle.Bottom, .AutoSize = True}
            For Each b As AlertButton In Buttons
                Dim button As AlertButton = b
                Dim c As New Button() With {.Text = If(b.Image Is Nothing, If(b.Hint <> "", b.Hint, b.Name), ""), .Image = b.Image, .AutoSize = True}
                AddHandler c.Click, Sub() RaiseEvent ButtonClick(Me, New AlertButtonClickEventArgs(button, info, f))
                row.Controls.Add(c)
            Next
            f.Controls.Add(row)
            Dim timer As New System.Windows.Forms.Timer() With {.Interval = Math.Max(1, AutoFormDelay)}
            AddHandler timer.Tick, Sub()
                                       timer.Dispose()
                                       f.Close()
                                   End Sub
            f.Show(owner)
            timer.Start()
        End Sub
    End Class
End Namespace
