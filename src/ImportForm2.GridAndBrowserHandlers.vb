' Loads a filtered table into a grid, sends a report notification command, keeps a running note
' log and reacts to form, browser and timer events. Every literal text comes from ResourceStrings2
' by numeric ID, and every count, index, threshold and flag is an Int32 read from EmbeddedData at
' a fixed offset. LoadData, TrySendNotification and OnFormClosing all log through AppendNote,
' which updates noteMemo. ShowNotifications gates the work in OnShown, and _tickCounter carries
' its value from one timer tick to the next.
Partial Public NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Public so callers can set it before the form is shown; when False, OnShown does nothing.
    ''' </summary>
    Public ShowNotifications As Boolean
    ''' <summary>
    ''' Grows by a fixed step on each timer tick and keeps its value between ticks.
    ''' </summary>
    Private _tickCounter As Integer

    ''' <summary>
    ''' Writes a note first, then queries the table, binds it to dataGrid and configures gridView,
    ''' in that order. The query filter takes the startEdit and endEdit values, each passed through
    ''' PhotoHolder128.Run, plus a flag and two resource strings.
    ''' </summary>
    Private Sub LoadData()
        With Me
            .AppendNote(ResourceStrings2.GetString2(470189))
            Dim table As DataTable = AppStartup.QueryTable(
                NickelHolder.Invoke(ResourceStrings2.GetString2(470238),
                                    CommandKind.BuildFilter(
                                    ResourceStrings2.GetString2(20593),
                                    PhotoHolder128.Run(.startEdit),
                                    PhotoHolder128.Run(.endEdit),
                                    EmbeddedData.ReadInt32(131204) <> 0,
                                    ResourceStrings2.GetString2(19945))),
                CType(EmbeddedData.ReadInt32(131208), CommandKind.DbConnection),
                "",
                EmbeddedData.ReadInt32(131212))
            ' The table is passed to the grid before ConfigureView runs, so the view is set up
            ' after the data step.
            InstanceHolder013.Run(.dataGrid, table)
            AccessChecker.ConfigureView(.gridView,
                                        EmbeddedData.ReadInt32(131216) <> 0,
                                        EmbeddedData.ReadInt32(131220) <> 0,
                                        EmbeddedData.ReadInt32(131224) <> 0,
                                        EmbeddedData.ReadInt32(131228) <> 0,
                                        EmbeddedData.ReadInt32(131232) <> 0,
                                        ResourceStrings2.GetString2(452411),
                                        CType(EmbeddedData.ReadInt32(131236), DevExpress.XtraGrid.Views.Base.ScrollVisibility))
        End With
    End Sub

    Private Sub OnRefreshRequested(sender As Object, e As EventArgs)
        SharedHolder044.Run(Me.gridView)
    End Sub

    ''' <summary>
    ''' Returns one of three embedded flags: one when the command result falls below the threshold,
    ''' one when it does not, and one when any exception is thrown. An exception is caught and does
    ''' not reach the caller.
    ''' </summary>
    Private Function TrySendNotification(report As PageScraper.Report, referenceDate As DateTime) As Boolean
        Dim result As Integer
        Dim parameters As String()
        Dim success As Boolean
        AppendNote(ResourceStrings2.GetString2(470522))
        ' The array length and each slot index come from EmbeddedData, so the indexes must stay
        ' below the length.
        parameters = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(131240))
        Try
            parameters(EmbeddedData.ReadInt32(131244)) = NickelHolder.Invoke(ResourceStrings2.GetString2(107034), InstanceHolder02.Invoke(report.Number))
            ' The revision slot is filled only when SharedHolder1472's result for IssuedOn against
            ' referenceDate exceeds the threshold. The report number slot is always filled.
            If SharedHolder1472.Invoke(report.IssuedOn, referenceDate) > EmbeddedData.ReadInt32(131248) Then
                parameters(EmbeddedData.ReadInt32(131252)) = NickelHolder.Invoke(ResourceStrings2.GetString2(108260), InstanceHolder02.Invoke(report.Revision))
            End If
            result = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(131256), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(131260), "", Nothing, ResourceStrings2.GetString2(15073), parameters)
            ' A result below the threshold counts as a failed send. It logs an error event with
            ' the report's notes and number, then shows an error balloon tip.
            If result < EmbeddedData.ReadInt32(131264) Then
                CommandKind.LogEvent(ResourceStrings2.GetString2(470589),
                                     SharedHolder432.Invoke(ResourceStrings2.GetString2(470628), report.Notes, ResourceStrings2.GetString2(470641), InstanceHolder02.Invoke(report.Number)),
                                     ExportContext.AuthCredentials.Primary,
                                     ExportContext.AuthCredentials.Secondary,
                                     CType(Nothing, String()),
                                     ErrorHolder.Error)
                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(470650),
                                           ResourceStrings2.GetString2(470675),
                                           CType(EmbeddedData.ReadInt32(131268), ToolTipIcon),
                                           EmbeddedData.ReadInt32(131272),
                                           Nothing,
                                           ErrorNotificationHolder.ErrorNotification)
                ' Returns right away, so the success flag below is never assigned on this path.
                Return EmbeddedData.ReadInt32(131276) <> 0
            End If
            success = EmbeddedData.ReadInt32(131280) <> 0
        Catch ex As Exception
            ' Any failure, including a bad slot index or an error from ExecuteCommand, ends up
            ' here.
            success = EmbeddedData.ReadInt32(131284) <> 0
        End Try
        Return success
    End Function

    Private Sub OnButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        ResultNotifier.Show(Me, ResourceStrings2.GetString2(470712), ResourceStrings2.GetString2(470725))
    End Sub

    ''' <summary>
    ''' Each of the three sections gets the same two calls in the same order, each with its own
    ''' flag.
    ''' </summary>
    Private Sub ApplyLayout()
        PhotoHolder127.Run(Me.firstSection, EmbeddedData.ReadInt32(131288) <> 0)
        ProtectedHolder32.Run(Me.firstSection)
        PhotoHolder127.Run(Me.secondSection, EmbeddedData.ReadInt32(131292) <> 0)
        ProtectedHolder32.Run(Me.secondSection)
        PhotoHolder127.Run(Me.thirdSection, EmbeddedData.ReadInt32(131296) <> 0)
        ProtectedHolder32.Run(Me.thirdSection)
    End Sub

    ''' <summary>
    ''' Passes the formatted line to Sable first, then rebuilds the memo content.
    ''' </summary>
    Public Sub AppendNote(message As String)
        Sable.Invoke(TextFormatter.Invoke(Atoll.Invoke(ThistleHolder.Invoke()), ResourceStrings2.GetString2(470740), message))
        Dim memo As DevExpress.XtraEditors.MemoEdit = Me.noteMemo
        ' The slot order is the ThistleHolder value via Atoll, the separator, the message,
        ' resource string 20604 and then the memo's current text. The new entry therefore comes
        ' before the existing text.
        Dim parts As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(131300))
        parts(EmbeddedData.ReadInt32(131304)) = Atoll.Invoke(ThistleHolder.Invoke())
        parts(EmbeddedData.ReadInt32(131308)) = ResourceStrings2.GetString2(470740)
        parts(EmbeddedData.ReadInt32(131312)) = message
        parts(EmbeddedData.ReadInt32(131316)) = ResourceStrings2.GetString2(20604)
        parts(EmbeddedData.ReadInt32(131320)) = ReaderHost.Run(Me.noteMemo)
        Orbit.Run(memo, Cobalt.Invoke(parts))
    End Sub

    ''' <summary>
    ''' Each call sets a size from a form measure minus a contentControl measure minus a margin. For
    ''' example, 800 − 12 − 20 gives 768.
    ''' </summary>
    Private Sub OnResize(sender As Object, e As EventArgs)
        ProtectedInstanceHolder013.Run(Me.contentControl, SingletonHolder16.Run(Me) - BrambleHolder.Run(Me.contentControl) - EmbeddedData.ReadInt32(131324))
        SingletonHolder29.Run(Me.contentControl, DialogTexts.Run(Me) - ControlLocationReader.Run(Me.contentControl) - EmbeddedData.ReadInt32(131328))
    End Sub

    Private Sub OnShown(sender As Object, e As EventArgs)
        If ShowNotifications Then
            ' Runs only when ShowNotifications was set before the form was shown.
            JuniperHolder.Invoke(Me, ColumnTypeCatalog.Invoke(UsedTypeFourHandles.TypeHandleOfUsedTypeFour()), EmbeddedData.ReadInt32(131332) <> 0, EmbeddedData.ReadInt32(131336) <> 0, EmbeddedData.ReadInt32(131340) <> 0)
            InstanceHolder912.Run(Sorrel.Invoke(), ResourceStrings2.GetString2(470747))
        End If
    End Sub

    ''' <summary>
    ''' Only appends a closing note; the event's Cancel value is left unchanged.
    ''' </summary>
    Private Sub OnFormClosing(sender As Object, e As System.ComponentModel.CancelEventArgs)
        With Me
            .AppendNote(ResourceStrings2.GetString2(470798))
        End With
    End Sub

    Private Sub OnSelectionChanged(sender As Object, e As EventArgs)
        ' Looks up the entry keyed by resource string 463962 in what ProtectedHolder72 returns for
        ' contentControl.
        Dim value As Object = SharedInstanceHolder036.Run(ProtectedHolder72.Run(Me.contentControl), ResourceStrings2.GetString2(463962))
    End Sub

    Private Sub OnValidateInput(sender As Object, e As EventArgs)
        Dim isValid As Boolean = AccessChecker.CheckInput(Me.inputEdit, "")
    End Sub

    ''' <summary>
    ''' When the status timer's tag already equals the stored string, the timer is enabled and
    ''' started. Otherwise the tag is set, so a later change can take the first branch.
    ''' </summary>
    Private Sub OnPanelChanged(sender As Object, e As EventArgs)
        ' Sable is called on every change, before the tag comparison. EqualityChecker's third
        ' argument is an embedded flag.
        Sable.Invoke(ResourceStrings2.GetString2(470885))
        If EqualityChecker.Invoke(Nutmeg.Run(Me.statusControl), ResourceStrings2.GetString2(21258), EmbeddedData.ReadInt32(131344) <> 0) Then
            PhotoHolder127.Run(Me.statusControl, EmbeddedData.ReadInt32(131348) <> 0)
            PrinterQueues.Run(Me.statusControl)
        Else
            ValueSetter.Run(Me.statusControl, ResourceStrings2.GetString2(21258))
        End If
    End Sub

    Private Sub OnBrowserNavigated(sender As Object, e As WebBrowserNavigatedEventArgs)
    End Sub

    Private Sub OnBrowserNavigating(sender As Object, e As WebBrowserNavigatingEventArgs)
        ' Only navigation start is logged.
        Sable.Invoke(ResourceStrings2.GetString2(470950))
    End Sub

    Private Sub OnTimerTick(sender As Object, e As EventArgs)
        SharedHolder462.Invoke(ResourceStrings2.GetString2(470995))
        ' Suppose the step were 1 and the limit 5: the sixth tick makes the counter 6, which is
        ' greater than 5, so the status steps run on that tick and on every tick after it.
        _tickCounter = _tickCounter + EmbeddedData.ReadInt32(131352)
        If _tickCounter > EmbeddedData.ReadInt32(131356) Then
            PhotoHolder127.Run(Me.statusControl, EmbeddedData.ReadInt32(131360) <> 0)
            ProtectedHolder32.Run(Me.statusControl)
        End If
    End Sub

    ''' <summary>
    ''' Values 1 to 20 are consecutive, and 99 stands apart from them.
    ''' </summary>
    Private Enum ItemKind As Integer
        Option1 = 1
        Option2 = 2
        Option3 = 3
        Option4 = 4
        Option5 = 5
        Option6 = 6
        Option7 = 7
        Option8 = 8
        Option9 = 9
        Option10 = 10
        Option11 = 11
        Option12 = 12
        Option13 = 13
        Option14 = 14
        Option15 = 15
        Option16 = 16
        Option17 = 17
        Option18 = 18
        Option19 = 19
        Option20 = 20
        Option99 = 99
    End Enum
End Class
