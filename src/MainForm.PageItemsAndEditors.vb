' Handles ribbon item clicks and editor value changes on the main form by opening child forms,
' running an external program or showing import dialogs. Most open handlers follow one path. They
' first call AccessChecker.HasAccess with ModuleName, two resource strings and a flag read from
' EmbeddedData. If that call returns True, nothing happens. Otherwise a new form is built, given
' this form as its parent through ZoomLevels.SetMdiParent and shown through SharedHolder107.Show.
' The editor handlers read a value with ProtectedInstanceHolder007.GetValue, act on it and then
' clear the editor, and every handler reports a failure to ErrorReporter before rethrowing it.
Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub OpenDocumentItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As DataGridForm = Nothing
        Try
            ' The Then branch is empty, so a True result from HasAccess blocks the action, and the
            ' form is created only when the check returns False.
            If AccessChecker.HasAccess(ModuleName, ResourceStrings2.GetString2(2692), ResourceStrings2.GetString2(21668), EmbeddedData.ReadInt32(3112) <> 0) Then
            Else
                frm = New DataGridForm(ResourceStrings2.GetString2(21704))
                ' The parent is set before Show, so the form is already attached to this form when
                ' it first appears.
                ZoomLevels.SetMdiParent(frm, Me)
                SharedHolder107.Show(frm)
            End If
        Catch ex As Exception
            ' frm is still Nothing here when the failure happened before or during
            ' construction, so the reporter can receive a null form.
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            ' Throw rethrows the same exception after reporting, keeping its original stack trace,
            ' so the event caller still sees the failure.
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same steps as OpenDocumentItemClick and also opens a DataGridForm, but with its
    ''' own access keys, flag offset and constructor string.
    ''' </summary>
    Private Sub OpenAlternateDocumentClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As DataGridForm = Nothing
        Try
            If AccessChecker.HasAccess(ModuleName, ResourceStrings2.GetString2(2841), ResourceStrings2.GetString2(21668), EmbeddedData.ReadInt32(3116) <> 0) Then
            Else
                frm = New DataGridForm(ResourceStrings2.GetString2(21725))
                ZoomLevels.SetMdiParent(frm, Me)
                SharedHolder107.Show(frm)
            End If
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub
    Private Sub OpenSummaryItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As ReportForm2 = Nothing
        Try
            If AccessChecker.HasAccess(ModuleName, ResourceStrings2.GetString2(21740), ResourceStrings2.GetString2(21543), EmbeddedData.ReadInt32(3120) <> 0) Then
            Else
                ' The constructor gets the same resource string that the access check used as its
                ' first key.
                frm = New ReportForm2(ResourceStrings2.GetString2(21740))
                ZoomLevels.SetMdiParent(frm, Me)
                SharedHolder107.Show(frm)
            End If
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub
    Private Sub OpenDetailItemClick2(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As DashboardForm = Nothing
        Try

            If AccessChecker.HasAccess(ModuleName, ResourceStrings2.GetString2(21769), ResourceStrings2.GetString2(21800), EmbeddedData.ReadInt32(3124) <> 0) Then
            Else
                ' This form is configured by a DashboardForm.LoadMode value cast from an embedded
                ' integer instead of a string.
                frm = New DashboardForm(CType(EmbeddedData.ReadInt32(3128), DashboardForm.LoadMode))
                ZoomLevels.SetMdiParent(frm, Me)
                SharedHolder107.Show(frm)
            End If
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub
    Private Sub OpenNewRecordItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As GridForm2 = Nothing
        Try
            If AccessChecker.HasAccess(ModuleName, ResourceStrings2.GetString2(4633), ResourceStrings2.GetString2(21823), EmbeddedData.ReadInt32(3132) <> 0) Then
            Else
                ' Unlike the DataGridForm handlers, GridForm2 takes no constructor argument and is
                ' built the same way every time.
                frm = New GridForm2()
                ZoomLevels.SetMdiParent(frm, Me)
                SharedHolder107.Show(frm)

            End If
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub
    Private Sub OpenDocumentDefinitionsItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As DocumentDefinitionForm = Nothing
        Try
            If AccessChecker.HasAccess(ModuleName, ResourceStrings2.GetString2(4869), ResourceStrings2.GetString2(21866), EmbeddedData.ReadInt32(3136) <> 0) Then
            Else
                frm = New DocumentDefinitionForm
                ZoomLevels.SetMdiParent(frm, Me)
                SharedHolder107.Show(frm)
            End If
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub
    Private Sub LaunchExternalProgram(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        ' This variable receives any exception caught by the inner Catch, so the outer handler can
        ' pass it to the reporter as extra state.
        Dim ex As Exception = Nothing
        Try
            Try
                ' The path joins InstanceHolder0432.GetDirectory with a resource file name, and
                ' RunProgram also gets an AppWinStyle window style, a boolean and an integer, all
                ' read from EmbeddedData.
                NumberFormats.RunProgram(NickelHolder.Combine(InstanceHolder0432.GetDirectory(), ResourceStrings2.GetString2(21903)), CType(EmbeddedData.ReadInt32(3140), AppWinStyle), EmbeddedData.ReadInt32(3144) <> 0, EmbeddedData.ReadInt32(3148))
            Catch ex
                ' VB's Catch ex assigns to the outer variable declared above, so when RunProgram
                ' fails, outerEx and ex refer to the same exception.
                Throw
            End Try

        Catch outerEx As Exception
            ErrorReporter.HandleItemClickError(outerEx, Me, sender, e, ex)
            Throw
        End Try
    End Sub
    ''' <summary>
    ''' Not an event handler, so a failure goes to HandleMethodError with only the form and no
    ''' sender or event arguments.
    ''' </summary>
    Private Sub ApplyLookupGridSettings()

        Try
            ' Each lookup gets its own settings value read from EmbeddedData, so the two grids can
            ' be configured differently.
            PageScraper.ApplyGridSettings(UserLookup, EmbeddedData.ReadInt32(3152))
            PageScraper.ApplyGridSettings(IdentityLookup, EmbeddedData.ReadInt32(3156))

        Catch ex As Exception
            ErrorReporter.HandleMethodError(ex, Me)
            Throw
        End Try
    End Sub
    Private Sub RunStartupTask(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Ayarlar As PageScraper.CellStatus = Nothing
        Dim AyarGrupID As Integer = 0
        Dim ex As Exception = Nothing
        Try
            Try
                ' Clearing the editor below raises this handler again with an empty value.
                If Convert.ToString(ProtectedInstanceHolder007.GetValue(StartupEditor)) = "" Then Exit Sub
                ' The editor value is turned into an integer group ID, which is later turned back
                ' into text for the dialog call.
                AyarGrupID = InstanceHolder70.Convert2(ProtectedInstanceHolder007.GetValue(StartupEditor))
                Ayarlar = CType(EmbeddedData.ReadInt32(3160), PageScraper.CellStatus)
                ' The dialog gets a CellStatus read from EmbeddedData, the group ID as text, the
                ' owner taken from this form and a boolean flag.
                PageScraper.ShowImportDialog(Ayarlar, InstanceHolder02.ToText(AyarGrupID), InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3164) <> 0)
                ' The editor is cleared only after ShowImportDialog returns, so if the dialog call
                ' throws, the chosen value stays in the editor.
                TextSetter.SetText(StartupEditor, "")
            Catch ex
                Throw
            End Try
        Catch outerEx As Exception
            ' Ayarlar and AyarGrupID still hold Nothing and 0 if the failure came before they were
            ' assigned, so the report shows how far the handler got.
            ErrorReporter.HandleEventError(outerEx, Me, sender, e, Ayarlar, AyarGrupID, ex)
            Throw
        End Try

    End Sub
    Private Sub CheckAndOpenSession(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim frm As GridEditForm = Nothing
        Dim AyarGrupID As Integer = 0
        Dim ex As Exception = Nothing
        Try
            Try
                AyarGrupID = InstanceHolder70.Convert2(ProtectedInstanceHolder007.GetValue(SessionEditor))
                ' The first key joins the group ID text with a resource suffix, so access is
                ' checked per group; for group 5 the key begins with "5".
                If AccessChecker.HasAccess(ModuleName, NickelHolder.Combine(InstanceHolder02.ToText(AyarGrupID), ResourceStrings2.GetString2(21956)), ResourceStrings2.GetString2(22003), EmbeddedData.ReadInt32(3168) <> 0) = True Then

                ElseIf AccessChecker.HasAccess(ModuleName, ResourceStrings2.GetString2(11893), ResourceStrings2.GetString2(22024), EmbeddedData.ReadInt32(3172) <> 0) = True Then

                Else
                    ' The same group ID that was access-checked is passed to GridEditForm, so the
                    ' form opens for that group.
                    frm = New GridEditForm(AyarGrupID)
                    ZoomLevels.SetMdiParent(frm, Me)
                    SharedHolder107.Show(frm)
                End If
            Catch ex
                Throw
            End Try

        Catch outerEx As Exception
            ErrorReporter.HandleEventError(outerEx, Me, sender, e, frm, AyarGrupID, ex)
            Throw
        End Try
    End Sub
    Private Sub ApplyConfiguredFlags(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim status As PageScraper.CellStatus = Nothing
        Try

            ' The raw editor value is compared as it stands, with no integer conversion, against
            ' six resource strings in order.
            Dim AyarGrupID = ProtectedInstanceHolder007.GetValue(FlagsEditor)
            ' PopoverHost.Compare gets a flag from EmbeddedData as its third argument, and only
            ' the first matching branch runs.
            If PopoverHost.Compare(AyarGrupID, ResourceStrings2.GetString2(5989), EmbeddedData.ReadInt32(3176) <> 0) Then
                ' Only this first branch passes resource text as the second argument; the other
                ' five pass an empty string and differ only in the CellStatus and flag they read.
                PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3180), PageScraper.CellStatus), ResourceStrings2.GetString2(21255), InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3184) <> 0)
            ElseIf PopoverHost.Compare(AyarGrupID, ResourceStrings2.GetString2(6014), EmbeddedData.ReadInt32(3188) <> 0) Then
                PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3192), PageScraper.CellStatus), "", InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3196) <> 0)
            ElseIf PopoverHost.Compare(AyarGrupID, ResourceStrings2.GetString2(6047), EmbeddedData.ReadInt32(3200) <> 0) Then
                PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3204), PageScraper.CellStatus), "", InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3208) <> 0)
            ElseIf PopoverHost.Compare(AyarGrupID, ResourceStrings2.GetString2(6092), EmbeddedData.ReadInt32(3212) <> 0) Then
                PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3216), PageScraper.CellStatus), "", InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3220) <> 0)
            ElseIf PopoverHost.Compare(AyarGrupID, ResourceStrings2.GetString2(6125), EmbeddedData.ReadInt32(3224) <> 0) Then
                PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3228), PageScraper.CellStatus), "", InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3232) <> 0)
            ElseIf PopoverHost.Compare(AyarGrupID, ResourceStrings2.GetString2(3257), EmbeddedData.ReadInt32(3236) <> 0) Then
                PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3240), PageScraper.CellStatus), "", InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3244) <> 0)
            End If

            ' The editor is cleared whether or not any branch matched, so a value that matches
            ' nothing is dropped without showing a dialog.
            TextSetter.SetText(FlagsEditor, "")

        Catch ex As Exception
            ' status is never assigned in this method, so the reporter always gets Nothing as the
            ' extra state.
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, status)
            Throw
        End Try

    End Sub
    Private Sub OpenMainPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            ' This and OpenStartPage pass resource text as the second argument, while the
            ' NavigateTo handlers pass an empty string.
            PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3248), PageScraper.CellStatus), ResourceStrings2.GetString2(21255), InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3252) <> 0)
        Catch ex As Exception
            ' The page handlers report through LogClosingException and pass no local state,
            ' because they keep none.
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try

    End Sub
    Private Sub NavigateToBlankPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            ' The page handlers differ only in the CellStatus value and the flag offsets they read
            ' from EmbeddedData.
            PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3256), PageScraper.CellStatus), "", InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3260) <> 0)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try

    End Sub
    Private Sub NavigateToInboxPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3264), PageScraper.CellStatus), "", InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3268) <> 0)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub
    Private Sub NavigateToReportsPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3272), PageScraper.CellStatus), "", InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3276) <> 0)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub
    Private Sub NavigateToSettingsPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3280), PageScraper.CellStatus), "", InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3284) <> 0)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub
    Private Sub OpenStartPage(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(3288), PageScraper.CellStatus), ResourceStrings2.GetString2(21255), InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(3292) <> 0)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub
    Private Sub OpenAccountMovementsItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Dim frm As AccountMovementForm = Nothing
        Try
            ' Follows the standard open steps, and AccountMovementForm is built with no arguments
            ' once the access check returns False.
            If AccessChecker.HasAccess(ModuleName, ResourceStrings2.GetString2(22069), ResourceStrings2.GetString2(22116), EmbeddedData.ReadInt32(3296) <> 0) Then
            Else
                frm = New AccountMovementForm()
                ZoomLevels.SetMdiParent(frm, Me)
                SharedHolder107.Show(frm)
            End If
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub

End Class
