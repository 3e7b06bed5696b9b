' Logs a balloon-tip message, sets its icon, text, title and timeout on the current notifier
' context, then runs a guarded call, noting any exception on the import form.
Imports DURU_Helper.YapDenWebServis

Partial NotInheritable Class PageScraper
    Public Shared Function ShowBalloonTip(title As String, text As String, icon As ToolTipIcon, Optional timeout As Long = 0, Optional form As ImportForm2 = Nothing, Optional errorReport As YDSHataBildirim = Nothing) As Boolean
        Dim result As Boolean
        Try
            ' QuartzHolder.Check(form) chooses between Sable.Write and the form's notes for the
            ' same prefixed text.
            If QuartzHolder.Check(form) Then
                Sable.Write(NickelHolder.Join(ResourceStrings2.GetString2(812889), text))
            Else
                form.AppendNote(NickelHolder.Join(ResourceStrings2.GetString2(812889), text))
            End If

            WagonHolder.SetValue(NotifierContext.Current, icon)
            TextSetter.SetValue(NotifierContext.Current, text)
            ProtectedInstanceHolder031.SetValue(NotifierContext.Current, title)
            ' CInt overflows for timeouts past 2147483647, and the Catch below takes that
            ' exception.
            RibbonHost.SetValue(NotifierContext.Current, CInt(timeout))
            Dim response As Object = RunGuarded(title, title, Nothing, ErrorHolder.[Error])

        Catch ex As Exception
            ' The exception is noted on the form only when the check result, taken as 1 or 0,
            ' equals the stored value.
            If If(QuartzHolder.Check(form), 1, 0) = EmbeddedData.ReadInt32(212520) Then
                form.AppendNote(NickelHolder.Join(ResourceStrings2.GetString2(812946), InstanceHolder403.GetText(ex)))
            End If
        End Try

        Return result
    End Function
End Class
