' Shows the outcome of a portal step: a balloon on the notifier mode's tray icon (NotifierContext.Current), else ImportForm2's status label, else the status log.
Friend NotInheritable Class ResultNotifier
    Public Shared Sub Notify(ByVal form As ImportForm2)
        Show(form, form.Text, CStr(form._recordCount))
    End Sub

    Public Shared Sub Notify(ByVal target As Control, ByVal title As String, ByVal text As String)
        Show(If(target Is Nothing, Nothing, target.FindForm()), title, text)
    End Sub

    Public Shared Sub NotifyStarted(ByVal form As ImportForm2)
        Show(form, form.Text, form.[Step].ToString() & " başladı")
    End Sub

    Public Shared Sub NotifyFinished(ByVal form As ImportForm2)
        Show(form, form.Text, form.[Step].ToString() & " bitti")
    End Sub

    Public Shared Sub Show(ByVal dialog As FilterDialog, ByVal id As Integer, ByVal success As Boolean)
        Show(dialog, dialog.Text, CStr(id), If(success, ToolTipIcon.Info, ToolTipIcon.Warning))
    End Sub

    Public Shared Sub Show(ByVal form As Form, ByVal title As String, ByVal text As String, Optional ByVal icon As ToolTipIcon = ToolTipIcon.Info)
        If NotifierContext.Current IsNot Nothing Then
            NotifierContext.Current.ShowBalloonTip(5000, title, text, icon)
        ElseIf TypeOf form Is ImportForm2 Then
            DirectCast(form, ImportForm2).LabelControl1.Text = text
        Else
            Sable.Write(title & ": " & text)
        End If
    End Sub
End Class
