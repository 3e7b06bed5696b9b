' Handles four form events: showing a modal data-entry dialog, reacting to a button press on an
' editor, cancelling, and opening the document at a path. Each handler wraps its work in Try,
' passes any exception with the sender and event args to ExceptionReporter, then rethrows it. The
' dialog handler changes two check controls and _initialMode only when a value read back from the
' dialog matches a stored integer.
Partial Public NotInheritable Class ConfigurationForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnOpenDialogClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim q As DataEntryForm2
        Try
            q = New DataEntryForm2(
                        EmbeddedData.ReadInt32(79420), StringTable.GetString(358862), InstanceHolder70.Convert2(StreamPoolHost.Invoke(SourceEdit)), _recordId, "", DateTime.MinValue)

            Dim w As System.Windows.Forms.DialogResult = Falcon.Invoke(q)

            ' The test reads a value from the dialog object itself rather than using w.
            If CInt(SharedHolder104.Invoke(q)) = EmbeddedData.ReadInt32(79424) Then
                ProtectedHolder125.SetVisible(ModeCheck, EmbeddedData.ReadInt32(79428) <> 0)
                ProtectedHolder125.SetVisible(FastModeCheck, EmbeddedData.ReadInt32(79432) <> 0)
                _initialMode = EmbeddedData.ReadInt32(79436)
            End If
        Catch y As Exception
            ExceptionReporter.HandleItemClickError(y, Me, sender, e, q)
            Throw
        Finally
            ' Runs even when the catch rethrows; the Nothing check covers a constructor that threw
            ' before q was assigned.
            If q IsNot Nothing Then q.Dispose()
        End Try

    End Sub

    Private Sub OnActionButtonPressed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Try
            ' The Boolean from PathEdit becomes 1 or 0 so it can be compared with the stored
            ' integer.
            Dim q As Boolean = (If(SlotHolder061.Invoke(PathEdit), 1, 0) = EmbeddedData.ReadInt32(79440))
            If q Then
                ProtectedHolder37.Invoke(OptionEdit, EmbeddedData.ReadInt32(79444) <> 0)
                FeldsparHolder.Invoke(OptionEdit, "")

                ' q is reused for a second test, so PathEdit changes only when this value also
                ' matches.
                q = CInt(ProtectedHolder65.Invoke(OptionEdit)) = EmbeddedData.ReadInt32(79448)
                If q Then Orbit.Invoke(PathEdit, MaskHost.Invoke(OptionEdit))
            Else
                Dim ab As Boolean = AccessFlags.IsSet(ReaderHost.Invoke(PathEdit))
            End If
        Catch ac As Exception
            ExceptionReporter.LogClosingException(ac, Me, sender, e)
            Throw
        End Try

    End Sub

    Private Sub OnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            SharedHolder042.Invoke(Me)
        Catch q As Exception
            ExceptionReporter.LogClosingException(q, Me, sender, e)
            Throw
        End Try

    End Sub

    Private Sub OnOpenFileClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim q As Exception
        Try

            ' The inner Try keeps OpenDocument failures from reaching the outer catch; they are
            ' recorded, kept in q and followed by a reset.
            Try
                PageScraper.OpenDocument(_ownerId, ReaderHost.Invoke(PathEdit))
            Catch u As Exception
                InstanceHolder252.SetError(u)
                q = u
                SharedInstanceHolder121.Reset()
            End Try
        Catch v As Exception
            ' Only exceptions raised outside the inner handler reach here, and q holds any earlier
            ' OpenDocument failure.
            ExceptionReporter.HandleItemClickError(v, Me, sender, e, q)
            Throw
        End Try

    End Sub

End Class
