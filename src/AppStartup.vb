''' <summary>
''' Starts the program and holds shared database and content helpers. Main runs in three guarded
''' stages. First it applies one culture to several components. Next it registers the thread and
''' domain exception handlers and passes three registry value settings to SharedHolder98. Last it
''' loads Arguments from the settings form or from SortKeys and dispatches on their values to a
''' download, main, import, filter or other form, filling the shared Record first. QueryTable and
''' ExecuteCommand fill in a default connection string and type name before calling AccessFlags; on
''' failure they log and return Nothing or 0, while TrySendContent and FetchContent refuse empty
''' content before delegating and swallow any exception.
''' </summary>
Public NotInheritable Class AppStartup

    ''' <summary>
    ''' Main reads this array by position in its dispatch. It comes either from
    ''' ConnectionSettingsForm.ParameterValues or from SortKeys.Invoke(), whichever PhotoHolder046
    ''' selects.
    ''' </summary>
    Public Shared Arguments() As String
    ''' <summary>
    ''' Main fills Owner, Path, Title and FileNames on this shared record before opening a form, and
    ''' FilterDialog, NotifierContext and ImportForm2 receive it as an argument.
    ''' </summary>
    Public Shared Record As PageScraper.Document
    Private Shared startCount As Integer
    Private Shared errorCount As Integer

    <STAThread()>
    Public Shared Sub Main()
        Try
            ' The culture is built once and then adapted through WebhookTargets or
            ' SharedInstanceHolder028 for each component below. All these calls share one Try with
            ' an empty Catch, so a failure in any of them silently skips the rest and Main carries
            ' on.
            Dim culture As Globalization.CultureInfo = DefaultHolder18.Invoke(StringTable.GetString2(498452))
            TypeHolder23.Apply(WebhookTargets.Apply(culture), StringTable.GetString2(36914))
            InstanceHolder132.Apply(WebhookTargets.Apply(culture), StringTable.GetString2(48356))
            PhotoHolder056.Apply(SharedInstanceHolder028.Apply(culture), StringTable.GetString2(48356))
            ProtectedHolder47.Apply(SharedInstanceHolder028.Apply(culture), StringTable.GetString2(498463))
            Mesa.Apply(SharedInstanceHolder028.Apply(culture), StringTable.GetString2(498484))
            FormatHolder.Apply(SharedInstanceHolder028.Apply(culture), StringTable.GetString2(465199))
            AshHolder.Apply(SharedHolder54.Invoke(), culture)
            Hollow.Apply(SharedHolder54.Invoke(), culture)
        Catch ex As Exception
        End Try

        Try
            ' DefaultHolder09 runs here, before the exception handlers are attached. Main calls it
            ' again before starting the notifier and before opening ImportForm2.
            DefaultHolder09.Invoke()
            ' These two settings are applied before the thread and domain handlers are registered
            ' and before Main creates any form.
            PhotoHolder123.Invoke(EmbeddedData.ReadInt32(144288) <> 0)
            TypeHolder44.Invoke(CType(EmbeddedData.ReadInt32(144292), UnhandledExceptionMode))
            ' Exceptions on the UI thread go to OnThreadException. Unhandled exceptions in the
            ' domain go to OnUnhandledException, which forwards them to ReportException.
            InstanceHolder029.Invoke(New Threading.ThreadExceptionEventHandler(AddressOf OnThreadException))
            DomainHookHolder.Apply(ScopeStacks.Invoke(), New UnhandledExceptionEventHandler(AddressOf OnUnhandledException))
            ' Each of the three calls takes its value name from an entry of SortKeys.Invoke()
            ' chosen by a stored index, plus a stored value and RegistryValueKind. If that list is
            ' too short, the index throws, the remaining calls are skipped and the Catch shows a
            ' message, and Main then continues with the next stage.
            SharedHolder98.Apply(SlotHolder092.Apply(My.Computer), StringTable.GetString2(498519), AccessFlags.ToValueName(SortKeys.Invoke()(EmbeddedData.ReadInt32(144296))), EmbeddedData.ReadInt32(144300), CType(EmbeddedData.ReadInt32(144304), Microsoft.Win32.RegistryValueKind))
            SharedHolder98.Apply(SlotHolder092.Apply(My.Computer), StringTable.GetString2(498721), AccessFlags.ToValueName(SortKeys.Invoke()(EmbeddedData.ReadInt32(144308))), EmbeddedData.ReadInt32(144312), CType(EmbeddedData.ReadInt32(144316), Microsoft.Win32.RegistryValueKind))
            SharedHolder98.Apply(SlotHolder092.Apply(My.Computer), StringTable.GetString2(498925), AccessFlags.ToValueName(SortKeys.Invoke()(EmbeddedData.ReadInt32(144320))), EmbeddedData.ReadInt32(144324), CType(EmbeddedData.ReadInt32(144328), Microsoft.Win32.RegistryValueKind))
        Catch ex As Exception
            ' A failure in the handler and registry stage is shown to the user, but startup does
            ' not stop.
            MessageBoxHelper.ShowMessage(StringTable.GetString2(499153), CType(EmbeddedData.ReadInt32(144332), MsgBoxStyle), SessionSettings.Value)
        End Try

        Try
            ' The Boolean result of this send is not checked. TrySendContent catches its own
            ' exceptions, so this step cannot abort Main.
            TrySendContent(StringTable.GetString2(17421), StringTable.GetString2(499266), StringTable.GetString2(499281), InstanceHolder0432.Invoke())
            ' When PhotoHolder046 returns True, the arguments come from the settings form rather
            ' than from SortKeys. The dialog result compared here can end the session before
            ' ParameterValues is read.
            If PhotoHolder046.Invoke() Then
                Dim settingsForm As New ConnectionSettingsForm
                Falcon.Apply(settingsForm)
                If If(CInt(SharedHolder104.Apply(settingsForm)) = EmbeddedData.ReadInt32(144336), 1, 0) = EmbeddedData.ReadInt32(144340) Then DialogHost.EndSession()
                Arguments = ConnectionSettingsForm.ParameterValues
            Else
                Arguments = SortKeys.Invoke()
            End If
            ' firstArg stays empty when Arguments is too short, so each comparison against it
            ' below sees an empty string instead of throwing.
            Dim firstArg As String = ""
            If Arguments.Count() > EmbeddedData.ReadInt32(144344) Then firstArg = Arguments(EmbeddedData.ReadInt32(144348))
            ' FileNames is always taken from SortKeys.Invoke(), even when Arguments came from the
            ' settings form, so the two arrays can differ.
            Record.FileNames = SortKeys.Invoke()

            Try
                ' The Then branch is empty on purpose. Any first argument in this list skips
                ' the busy check, and only other values reach the ImportQueue test. This list
                ' must match the ImportForm2 list at the end of Main when a mode is added
                ' or removed.
                If SharedHolder048.Invoke(firstArg, StringTable.GetString2(195917), EmbeddedData.ReadInt32(144352) <> 0) = EmbeddedData.ReadInt32(144356) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(195954), EmbeddedData.ReadInt32(144360) <> 0) = EmbeddedData.ReadInt32(144364) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(195995), EmbeddedData.ReadInt32(144368) <> 0) = EmbeddedData.ReadInt32(144372) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196038), EmbeddedData.ReadInt32(144376) <> 0) = EmbeddedData.ReadInt32(144380) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196095), EmbeddedData.ReadInt32(144384) <> 0) = EmbeddedData.ReadInt32(144388) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196144), EmbeddedData.ReadInt32(144392) <> 0) = EmbeddedData.ReadInt32(144396) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196197), EmbeddedData.ReadInt32(144400) <> 0) = EmbeddedData.ReadInt32(144404) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196254), EmbeddedData.ReadInt32(144408) <> 0) = EmbeddedData.ReadInt32(144412) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196342), EmbeddedData.ReadInt32(144416) <> 0) = EmbeddedData.ReadInt32(144420) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196432), EmbeddedData.ReadInt32(144424) <> 0) = EmbeddedData.ReadInt32(144428) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196477), EmbeddedData.ReadInt32(144432) <> 0) = EmbeddedData.ReadInt32(144436) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196528), EmbeddedData.ReadInt32(144440) <> 0) = EmbeddedData.ReadInt32(144444) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196385), EmbeddedData.ReadInt32(144448) <> 0) = EmbeddedData.ReadInt32(144452) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196612), EmbeddedData.ReadInt32(144456) <> 0) = EmbeddedData.ReadInt32(144460) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196651), EmbeddedData.ReadInt32(144464) <> 0) = EmbeddedData.ReadInt32(144468) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196692), EmbeddedData.ReadInt32(144472) <> 0) = EmbeddedData.ReadInt32(144476) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196573), EmbeddedData.ReadInt32(144480) <> 0) = EmbeddedData.ReadInt32(144484) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(195882), EmbeddedData.ReadInt32(144488) <> 0) = EmbeddedData.ReadInt32(144492) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196295), EmbeddedData.ReadInt32(144496) <> 0) = EmbeddedData.ReadInt32(144500) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196764), EmbeddedData.ReadInt32(144504) <> 0) = EmbeddedData.ReadInt32(144508) OrElse
                    SharedHolder048.Invoke(firstArg, StringTable.GetString2(196807), EmbeddedData.ReadInt32(144512) <> 0) = EmbeddedData.ReadInt32(144516) Then
                Else
                    ' For first arguments outside the list, the queue state for the mode and the
                    ' InstanceHolder0432 target decides whether this start stops. The Catch around
                    ' this block discards any error, so a failing check lets startup continue.
                    If ImportQueue.IsBusy(CType(EmbeddedData.ReadInt32(144528), AccessFlags.ImportMode), InstanceHolder0432.Invoke()) Then
                        Dim pending As String = ""
                        ' The loop joins the entries of SortKeys.Invoke() from a stored start
                        ' index up to the length minus a stored offset. At each step the separator
                        ' is added or left out according to how pending compares with the empty
                        ' string.
                        For i As Integer = EmbeddedData.ReadInt32(144532) To StringArrayHelper.GetLength(SortKeys.Invoke()) - EmbeddedData.ReadInt32(144536)
                            pending = DefaultHolder55.Invoke(DecimalBoxer.Invoke(pending, InstanceHolder162.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(pending, "", EmbeddedData.ReadInt32(144540) <> 0) = EmbeddedData.ReadInt32(144544), 1, 0) = EmbeddedData.ReadInt32(144548), StringTable.GetString2(471864), ""), SortKeys.Invoke()(i))))
                        Next
                        MessageBoxHelper.ShowMessage(StringTable.GetString2(499290), CType(EmbeddedData.ReadInt32(144556), MsgBoxStyle), SessionSettings.Value)
                        ' The joined entries are combined with the target and two fixed strings,
                        ' written to a file whose path is built from the same target, and then the
                        ' session ends.
                        pending = SharedHolder432.Invoke(StringTable.GetString2(499476), InstanceHolder0432.Invoke(), StringTable.GetString2(499495), pending)
                        AccessFlags.WriteText(NickelHolder.Invoke(InstanceHolder0432.Invoke(), StringTable.GetString2(499528)), pending)
                        DialogHost.EndSession()
                    End If
                End If
            Catch ex As Exception
            End Try

            ' VB gives And higher precedence than Or, and neither operator short-circuits. This
            ' therefore reads as (count test And first-argument test) Or second first-argument
            ' test, with every operand evaluated. When it is false, Arguments must hold an entry
            ' at the mode index, or the outer Catch runs.
            If If(Arguments.Count() > EmbeddedData.ReadInt32(144560), 1, 0) = EmbeddedData.ReadInt32(144564) And If(SharedHolder048.Invoke(firstArg, StringTable.GetString2(197871), EmbeddedData.ReadInt32(144568) <> 0) = EmbeddedData.ReadInt32(144572), 1, 0) = EmbeddedData.ReadInt32(144576) Or SharedHolder048.Invoke(firstArg, StringTable.GetString2(499573), EmbeddedData.ReadInt32(144580) <> 0) = EmbeddedData.ReadInt32(144584) Then
                ' The download form opens when a file under the InstanceHolder0432 path passes the
                ' existence test or the second first-argument value matches. Otherwise MainForm
                ' runs.
                If If(AccessFlags.FileExists(NickelHolder.Invoke(InstanceHolder0432.Invoke(), StringTable.GetString2(96403))), 1, 0) = EmbeddedData.ReadInt32(144588) Or SharedHolder048.Invoke(firstArg, StringTable.GetString2(499573), EmbeddedData.ReadInt32(144592) <> 0) = EmbeddedData.ReadInt32(144596) Then
                    Dim downloader As New DownloadForm
                    Falcon.Apply(downloader)
                Else
                    TokenMaps.Invoke(New MainForm())
                End If
            Else
                ' Reading mode past the end of Arguments throws into the outer Catch, which logs
                ' the error, shows a message and ends the session.
                Dim mode As String = Arguments(EmbeddedData.ReadInt32(144600))
                ' Each branch below sets Record and one named entry of the shared connection
                ' string from fixed argument positions before its database or form step, because
                ' those steps read that shared state.
                If SharedHolder048.Invoke(mode, StringTable.GetString2(196834), EmbeddedData.ReadInt32(144604) <> 0) = EmbeddedData.ReadInt32(144608) Then
                    Record.Path = Arguments(EmbeddedData.ReadInt32(144612))
                    Record.Title = Arguments(EmbeddedData.ReadInt32(144616))
                    DocumentFormatEnum.ConnectionString = TypeHolder78.Apply(DocumentFormatEnum.ConnectionString, StringTable.GetString2(96393), Arguments(EmbeddedData.ReadInt32(144620)))
                    ' The third UpgradeDatabase argument is one of two stored flags, chosen by
                    ' whether another argument matches a fixed string. The result decides between
                    ' writing the output file with two messages and opening ImportForm.
                    If If(ChoiceSet.UpgradeDatabase(Nothing, CType(EmbeddedData.ReadInt32(144624), AccessFlags.ImportMode), PhotoHolder073.Invoke(SharedHolder051.Map(SharedHolder048.Invoke(Arguments(EmbeddedData.ReadInt32(144628)), StringTable.GetString2(21258), EmbeddedData.ReadInt32(144632) <> 0) = EmbeddedData.ReadInt32(144636), EmbeddedData.ReadInt32(144640) <> 0, EmbeddedData.ReadInt32(144644) <> 0))), 1, 0) = EmbeddedData.ReadInt32(144648) Then
                        MessageBoxHelper.ShowMessage(StringTable.GetString2(499588), CType(EmbeddedData.ReadInt32(144652), MsgBoxStyle), SessionSettings.Value)
                        ' The next two modes write the same 499707 file; keep those three
                        ' paths the same.
                        Dim writer As IO.StreamWriter = SharedHolder77.Invoke(NickelHolder.Invoke(InstanceHolder0432.Invoke(), StringTable.GetString2(499707)), EmbeddedData.ReadInt32(144656) <> 0)
                        ' ThistleHolder supplies the text written to the file, and FileDisposer
                        ' then disposes the writer.
                        InstanceHolder116.Apply(writer, ThistleHolder.Invoke())
                        FileDisposer.Apply(writer)
                        MessageBoxHelper.ShowMessage(StringTable.GetString2(499730), CType(EmbeddedData.ReadInt32(144660), MsgBoxStyle), SessionSettings.Value)
                    Else
                        TokenMaps.Invoke(New ImportForm())
                    End If
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196729), EmbeddedData.ReadInt32(144664) <> 0) = EmbeddedData.ReadInt32(144668) Then
                    ' Unlike the previous mode, this one has no ImportForm fallback, so nothing
                    ' opens here when the UpgradeDatabase test takes the other branch.
                    Record.Owner = CType(EmbeddedData.ReadInt32(144672), PageScraper.CellStatus)
                    Record.Path = Arguments(EmbeddedData.ReadInt32(144676))
                    Record.Title = Arguments(EmbeddedData.ReadInt32(144680))
                    DocumentFormatEnum.ConnectionString = TypeHolder78.Apply(DocumentFormatEnum.ConnectionString, StringTable.GetString2(96393), Arguments(EmbeddedData.ReadInt32(144684)))
                    If If(ChoiceSet.UpgradeDatabase(Nothing, CType(EmbeddedData.ReadInt32(144688), AccessFlags.ImportMode), PhotoHolder073.Invoke(SharedHolder051.Map(SharedHolder048.Invoke(Arguments(EmbeddedData.ReadInt32(144692)), StringTable.GetString2(21258), EmbeddedData.ReadInt32(144696) <> 0) = EmbeddedData.ReadInt32(144700), EmbeddedData.ReadInt32(144704) <> 0, EmbeddedData.ReadInt32(144708) <> 0))), 1, 0) = EmbeddedData.ReadInt32(144712) Then
                        MessageBoxHelper.ShowMessage(StringTable.GetString2(499849), CType(EmbeddedData.ReadInt32(144716), MsgBoxStyle), SessionSettings.Value)
                        Dim writer As IO.StreamWriter = SharedHolder77.Invoke(NickelHolder.Invoke(InstanceHolder0432.Invoke(), StringTable.GetString2(499707)), EmbeddedData.ReadInt32(144720) <> 0)
                        InstanceHolder116.Apply(writer, ThistleHolder.Invoke())
                        FileDisposer.Apply(writer)
                        MessageBoxHelper.ShowMessage(StringTable.GetString2(499730), CType(EmbeddedData.ReadInt32(144724), MsgBoxStyle), SessionSettings.Value)
                    End If
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(195869), EmbeddedData.ReadInt32(144728) <> 0) = EmbeddedData.ReadInt32(144732) Then
                    ' This mode stops when InstanceCounter reports more running instances than a
                    ' stored limit. The next mode starts with the same guard.
                    If InstanceCounter.CountRunning() > EmbeddedData.ReadInt32(144736) Then DialogHost.EndSession()
                    Record.Owner = CType(EmbeddedData.ReadInt32(144740), PageScraper.CellStatus)
                    Record.Path = Arguments(EmbeddedData.ReadInt32(144744))
                    Record.Title = Arguments(EmbeddedData.ReadInt32(144748))
                    DocumentFormatEnum.ConnectionString = TypeHolder78.Apply(DocumentFormatEnum.ConnectionString, StringTable.GetString2(96393), Arguments(EmbeddedData.ReadInt32(144752)))
                    TokenMaps.Invoke(New FilterDialog(Record, "", ""))
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(195836), EmbeddedData.ReadInt32(144756) <> 0) = EmbeddedData.ReadInt32(144760) Then
                    If InstanceCounter.CountRunning() > EmbeddedData.ReadInt32(144764) Then DialogHost.EndSession()
                    Record.Owner = CType(EmbeddedData.ReadInt32(144768), PageScraper.CellStatus)
                    Record.Path = Arguments(EmbeddedData.ReadInt32(144772))
                    Record.Title = Arguments(EmbeddedData.ReadInt32(144776))
                    DocumentFormatEnum.ConnectionString = TypeHolder78.Apply(DocumentFormatEnum.ConnectionString, StringTable.GetString2(96393), Arguments(EmbeddedData.ReadInt32(144780)))
                    TokenMaps.Invoke(New FilterDialog(Record, "", ""))
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(499972), EmbeddedData.ReadInt32(144784) <> 0) = EmbeddedData.ReadInt32(144788) Then
                    If InstanceCounter.CountRunning() > EmbeddedData.ReadInt32(144792) Then DialogHost.EndSession()
                    ' A second guard ends the session when InstanceHolder262, applied to the value
                    ' derived from InstanceHolder0342, exceeds a stored limit. This mode only
                    ' updates the connection-string entry and then ends the session
                    ' unconditionally.
                    If InstanceHolder262.Invoke(SlotHolder104.Invoke(CloverHolder.Apply(InstanceHolder0342.Invoke())), EmbeddedData.ReadInt32(144796)) > EmbeddedData.ReadInt32(144800) Then DialogHost.EndSession()
                    DocumentFormatEnum.ConnectionString = TypeHolder78.Apply(DocumentFormatEnum.ConnectionString, StringTable.GetString2(96393), Arguments(EmbeddedData.ReadInt32(144804)))
                    DialogHost.EndSession()
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(22764), EmbeddedData.ReadInt32(144808) <> 0) = EmbeddedData.ReadInt32(144812) Then
                    ' Here an instance count above the limit does not end the session at once.
                    ' Xanthe is called with a stored value and the count is taken again, and only
                    ' a count still above the limit ends the session.
                    If InstanceCounter.CountRunning() > EmbeddedData.ReadInt32(144816) Then
                        Xanthe.Invoke(EmbeddedData.ReadInt32(144820))
                        If InstanceCounter.CountRunning() > EmbeddedData.ReadInt32(144824) Then DialogHost.EndSession()
                    End If
                    Record.Owner = CType(EmbeddedData.ReadInt32(144828), PageScraper.CellStatus)
                    Record.Path = Arguments(EmbeddedData.ReadInt32(144832))
                    Record.Title = Arguments(EmbeddedData.ReadInt32(144836))
                    DocumentFormatEnum.ConnectionString = TypeHolder78.Apply(DocumentFormatEnum.ConnectionString, StringTable.GetString2(96393), Arguments(EmbeddedData.ReadInt32(144840)))
                    ' This UpgradeDatabase call uses a fixed stored flag rather than one derived
                    ' from an argument. On the other result, DataAccess2 is prepared with the
                    ' default StatusForm before the notifier context starts over Record.
                    If If(ChoiceSet.UpgradeDatabase(Nothing, CType(EmbeddedData.ReadInt32(144844), AccessFlags.ImportMode), EmbeddedData.ReadInt32(144848) <> 0), 1, 0) = EmbeddedData.ReadInt32(144852) Then
                        MessageBoxHelper.ShowMessage(StringTable.GetString2(499849), CType(EmbeddedData.ReadInt32(144856), MsgBoxStyle), SessionSettings.Value)
                        Dim writer As IO.StreamWriter = SharedHolder77.Invoke(NickelHolder.Invoke(InstanceHolder0432.Invoke(), StringTable.GetString2(499707)), EmbeddedData.ReadInt32(144860) <> 0)
                        InstanceHolder116.Apply(writer, ThistleHolder.Invoke())
                        FileDisposer.Apply(writer)
                        MessageBoxHelper.ShowMessage(StringTable.GetString2(499730), CType(EmbeddedData.ReadInt32(144864), MsgBoxStyle), SessionSettings.Value)
                    Else
                        DataAccess2.Prepare(CType(EmbeddedData.ReadInt32(144868), AccessFlags.ImportMode), My.Forms.StatusForm)
                        DefaultHolder09.Invoke()
                        DistributionModes.Invoke(New NotifierContext(Record))
                    End If
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(195917), EmbeddedData.ReadInt32(144872) <> 0) = EmbeddedData.ReadInt32(144876) Then
                    ' The remaining modes only set Record.Owner, which ImportForm2 receives below.
                    ' A mode added to the two lists also needs a branch here, or Owner keeps
                    ' whatever value it already held.
                    Record.Owner = CType(EmbeddedData.ReadInt32(144880), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(195954), EmbeddedData.ReadInt32(144884) <> 0) = EmbeddedData.ReadInt32(144888) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(144892), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(195995), EmbeddedData.ReadInt32(144896) <> 0) = EmbeddedData.ReadInt32(144900) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(144904), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196038), EmbeddedData.ReadInt32(144908) <> 0) = EmbeddedData.ReadInt32(144912) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(144916), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196095), EmbeddedData.ReadInt32(144920) <> 0) = EmbeddedData.ReadInt32(144924) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(144928), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196144), EmbeddedData.ReadInt32(144932) <> 0) = EmbeddedData.ReadInt32(144936) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(144940), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196197), EmbeddedData.ReadInt32(144944) <> 0) = EmbeddedData.ReadInt32(144948) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(144952), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196254), EmbeddedData.ReadInt32(144956) <> 0) = EmbeddedData.ReadInt32(144960) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(144964), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196342), EmbeddedData.ReadInt32(144968) <> 0) = EmbeddedData.ReadInt32(144972) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(144976), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196432), EmbeddedData.ReadInt32(144980) <> 0) = EmbeddedData.ReadInt32(144984) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(144988), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196477), EmbeddedData.ReadInt32(144992) <> 0) = EmbeddedData.ReadInt32(144996) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145000), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196528), EmbeddedData.ReadInt32(145004) <> 0) = EmbeddedData.ReadInt32(145008) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145012), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196573), EmbeddedData.ReadInt32(145016) <> 0) = EmbeddedData.ReadInt32(145020) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145024), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196612), EmbeddedData.ReadInt32(145028) <> 0) = EmbeddedData.ReadInt32(145032) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145036), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196651), EmbeddedData.ReadInt32(145040) <> 0) = EmbeddedData.ReadInt32(145044) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145048), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196692), EmbeddedData.ReadInt32(145052) <> 0) = EmbeddedData.ReadInt32(145056) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145060), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(382998), EmbeddedData.ReadInt32(145064) <> 0) = EmbeddedData.ReadInt32(145068) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145072), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196295), EmbeddedData.ReadInt32(145076) <> 0) = EmbeddedData.ReadInt32(145080) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145084), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196385), EmbeddedData.ReadInt32(145088) <> 0) = EmbeddedData.ReadInt32(145092) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145096), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(195882), EmbeddedData.ReadInt32(145100) <> 0) = EmbeddedData.ReadInt32(145104) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145108), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196764), EmbeddedData.ReadInt32(145112) <> 0) = EmbeddedData.ReadInt32(145116) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145120), PageScraper.CellStatus)
                ElseIf SharedHolder048.Invoke(mode, StringTable.GetString2(196807), EmbeddedData.ReadInt32(145124) <> 0) = EmbeddedData.ReadInt32(145128) Then
                    Record.Owner = CType(EmbeddedData.ReadInt32(145132), PageScraper.CellStatus)
                End If

                ' This check runs after whichever branch above ran, as long as that branch did not
                ' end the session. The target position is read separately from mode, and an
                ' Arguments array that is too short throws into the outer Catch.
                Dim target As String = Arguments(EmbeddedData.ReadInt32(145136))
                If SharedHolder048.Invoke(target, StringTable.GetString2(195917), EmbeddedData.ReadInt32(145140) <> 0) = EmbeddedData.ReadInt32(145144) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(195954), EmbeddedData.ReadInt32(145148) <> 0) = EmbeddedData.ReadInt32(145152) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(195995), EmbeddedData.ReadInt32(145156) <> 0) = EmbeddedData.ReadInt32(145160) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196038), EmbeddedData.ReadInt32(145164) <> 0) = EmbeddedData.ReadInt32(145168) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196095), EmbeddedData.ReadInt32(145172) <> 0) = EmbeddedData.ReadInt32(145176) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196144), EmbeddedData.ReadInt32(145180) <> 0) = EmbeddedData.ReadInt32(145184) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196197), EmbeddedData.ReadInt32(145188) <> 0) = EmbeddedData.ReadInt32(145192) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196254), EmbeddedData.ReadInt32(145196) <> 0) = EmbeddedData.ReadInt32(145200) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196342), EmbeddedData.ReadInt32(145204) <> 0) = EmbeddedData.ReadInt32(145208) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196432), EmbeddedData.ReadInt32(145212) <> 0) = EmbeddedData.ReadInt32(145216) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196477), EmbeddedData.ReadInt32(145220) <> 0) = EmbeddedData.ReadInt32(145224) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196528), EmbeddedData.ReadInt32(145228) <> 0) = EmbeddedData.ReadInt32(145232) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196385), EmbeddedData.ReadInt32(145236) <> 0) = EmbeddedData.ReadInt32(145240) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196612), EmbeddedData.ReadInt32(145244) <> 0) = EmbeddedData.ReadInt32(145248) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196651), EmbeddedData.ReadInt32(145252) <> 0) = EmbeddedData.ReadInt32(145256) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196692), EmbeddedData.ReadInt32(145260) <> 0) = EmbeddedData.ReadInt32(145264) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196573), EmbeddedData.ReadInt32(145268) <> 0) = EmbeddedData.ReadInt32(145272) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(195882), EmbeddedData.ReadInt32(145276) <> 0) = EmbeddedData.ReadInt32(145280) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196295), EmbeddedData.ReadInt32(145284) <> 0) = EmbeddedData.ReadInt32(145288) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196764), EmbeddedData.ReadInt32(145292) <> 0) = EmbeddedData.ReadInt32(145296) OrElse
                    SharedHolder048.Invoke(target, StringTable.GetString2(196807), EmbeddedData.ReadInt32(145300) <> 0) = EmbeddedData.ReadInt32(145304) Then
                    ' Path, Title and the connection-string entry are set again from fixed
                    ' positions just before ImportForm2 is created with the Owner chosen above.
                    Record.Path = Arguments(EmbeddedData.ReadInt32(145316))
                    Record.Title = Arguments(EmbeddedData.ReadInt32(145320))
                    DocumentFormatEnum.ConnectionString = TypeHolder78.Apply(DocumentFormatEnum.ConnectionString, StringTable.GetString2(96393), Arguments(EmbeddedData.ReadInt32(145324)))
                    ' This is the same call made before the exception handlers are set and
                    ' before the notifier starts, repeated just before ImportForm2 opens.
                    DefaultHolder09.Invoke()
                    TokenMaps.Invoke(New ImportForm2(Record.Owner, Record, EmbeddedData.ReadInt32(145328) <> 0))
                ElseIf SharedHolder048.Invoke(target, StringTable.GetString2(197871), EmbeddedData.ReadInt32(145332) <> 0) = EmbeddedData.ReadInt32(145336) Then
                    ' A target equal to the same string tested against firstArg in the
                    ' download-or-main check opens BuildingInfoForm instead.
                    TokenMaps.Invoke(New BuildingInfoForm())
                End If
            End If
            ' Every path that gets here ends the session, including a target that matched neither
            ' list.
            DialogHost.EndSession()
        Catch ex As Exception
            ' Any error in argument handling or dispatch is logged with the exception and shown to
            ' the user, and then the session ends.
            ErrorLog.Write(ex, CType(EmbeddedData.ReadInt32(145340), AccessFlags.ImportMode), StringTable.GetString2(500025), "", Nothing, "")
            MessageBoxHelper.ShowMessage(StringTable.GetString2(500090), CType(EmbeddedData.ReadInt32(145344), MsgBoxStyle), SessionSettings.Value)
            DialogHost.EndSession()
        End Try
    End Sub

    ''' <summary>
    ''' The event args are converted by SingletonHolder20 and run through PageScraper.RunGuarded
    ''' with a fixed label.
    ''' </summary>
    Private Shared Sub OnThreadException(ByVal sender As Object, ByVal e As Threading.ThreadExceptionEventArgs)
        PageScraper.RunGuarded(StringTable.GetString2(500201), "", Nothing, SingletonHolder20.Apply(e))
    End Sub

    ''' <summary>
    ''' The exception is tagged with the current database name and two more values before Report
    ''' runs. Properties added after Report would not go with this report.
    ''' </summary>
    Public Shared Sub ReportException(ByVal e As Exception)
        ExceptionReporter.AddProperty(e, StringTable.GetString2(500236), DocumentFormatEnum.AuthCredentials.Database)
        ExceptionReporter.AddProperty(e, StringTable.GetString2(500253), SextantHolder.Invoke())
        ExceptionReporter.AddProperty(e, StringTable.GetString2(500272), PageTabHost.Apply(DefaultHolder53.Invoke()))
        ExceptionReporter.Report(e)
    End Sub

    Private Shared Sub OnUnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Dim ex As Exception
        ' Hummock takes an object from the event args, and ExceptionCaster2 turns it into an
        ' Exception before ReportException tags and sends it.
        ex = ExceptionCaster2.ToException(Hummock.Apply(e))
        ReportException(ex)
    End Sub

    ''' <summary>Tests answer QueryTable here in place of the database; the program leaves it Nothing.</summary>
    Friend Shared QueryOverride As Func(Of String, Object(), DataTable)

    Public Shared Function QueryTable(ByVal sql As String, Optional ByVal commandType As AccessFlags.DbConnection = CType(0, AccessFlags.DbConnection), Optional ByVal connectionString As String = "", Optional ByVal timeout As Integer = 60) As DataTable
        ' This forwards with no parameter array, so the overload below receives parameters as
        ' Nothing.
        Return QueryTable(sql, commandType, connectionString, timeout, Nothing)
    End Function

    ''' <summary>The same query with name/value parameters.</summary>
    Public Shared Function QueryTable(ByVal sql As String, ByVal commandType As AccessFlags.DbConnection, ByVal connectionString As String, ByVal timeout As Integer, ByVal parameters() As Object) As DataTable
        ' The override receives only sql and parameters. commandType, the connection string and
        ' the timeout are ignored in that case, and its table is returned as is.
        If QueryOverride IsNot Nothing Then Return QueryOverride(sql, parameters)
        Dim result As DataTable = Nothing
        Dim typeName As String
        Dim database As String
        Try
            ' Is compares string references, not text. The fixed name is used only when Database
            ' is the very instance held in QuarryHolder.Text, and an equal string stored elsewhere
            ' passes through unchanged.
            database = DefaultHolder55.Invoke(SharedHolder051.Map(DocumentFormatEnum.AuthCredentials.Database Is QuarryHolder.Text, StringTable.GetString2(500301), DocumentFormatEnum.AuthCredentials.Database))
            typeName = ""
            ' An empty connection string falls back to the shared
            ' DocumentFormatEnum.ConnectionString, so a caller passes an empty string to mean the
            ' current database.
            If SharedHolder048.Invoke(connectionString, "", EmbeddedData.ReadInt32(145412) <> 0) = EmbeddedData.ReadInt32(145416) Then connectionString = DocumentFormatEnum.ConnectionString
            ' One stored commandType value is replaced by another before it is mapped to a type
            ' name. The default from the shorter overload goes through this test like any other
            ' value.
            If CInt(commandType) = EmbeddedData.ReadInt32(145420) Then commandType = CType(EmbeddedData.ReadInt32(145424), AccessFlags.DbConnection)
            typeName = InstanceHolder128.Apply(commandType)
            ' When typeName is non-empty, it is set as the 200947 entry of the connection
            ' string; otherwise the string is used unchanged.
            ' The kind itself goes on to GetDataTable, where it picks the provider.
            result = AccessFlags.GetDataTable(sql, DefaultHolder55.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(typeName, "", EmbeddedData.ReadInt32(145428) <> 0) = EmbeddedData.ReadInt32(145432), 1, 0) = EmbeddedData.ReadInt32(145436), TypeHolder78.Apply(connectionString, StringTable.GetString2(200947), typeName), connectionString)), StringTable.GetString2(200960), timeout, CType(EmbeddedData.ReadInt32(145440), AccessFlags.ImportMode), database, "", parameters, commandType)
        Catch ex As Exception
            ' When errors are shown, the message is built from six entries placed at stored
            ' indices: a fixed heading, the exception text, the SQL, the connection string after
            ' its fallback, and two copies of one fixed string. Cobalt then joins them.
            If AccessFlags.ShowErrors() Then
                Dim parts As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(145444))
                parts(EmbeddedData.ReadInt32(145448)) = StringTable.GetString2(500320)
                parts(EmbeddedData.ReadInt32(145452)) = InstanceHolder403.Apply(ex)
                parts(EmbeddedData.ReadInt32(145456)) = StringTable.GetString2(20604)
                parts(EmbeddedData.ReadInt32(145460)) = sql
                parts(EmbeddedData.ReadInt32(145464)) = StringTable.GetString2(20604)
                parts(EmbeddedData.ReadInt32(145468)) = connectionString
                MessageBoxHelper.ShowMessage(Cobalt.Invoke(parts), CType(EmbeddedData.ReadInt32(145472), MsgBoxStyle), SessionSettings.Value)
            End If
            ' The failure is logged whether or not a message was shown. result stays Nothing, so
            ' callers check for Nothing because no exception reaches them.
            AccessFlags.WriteLog(StringTable.GetString2(500357), sql, DocumentFormatEnum.AuthCredentials.Database, "", Nothing, ex)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' This returns 0 on failure, because result is never assigned in that path. As in
    ''' QueryTable, a failure here is written to the log.
    ''' </summary>
    Public Shared Function ExecuteCommand(ByVal sql As String, Optional ByVal commandType As AccessFlags.DbConnection = CType(20, AccessFlags.DbConnection), Optional ByVal connectionString As String = "", Optional ByVal timeout As Integer = 60, Optional ByVal blobName As String = "", Optional ByVal blobData() As Byte = Nothing, Optional ByVal extraText As String = "", Optional ByVal extraValues() As String = Nothing) As Integer
        Return ExecuteCommand(sql, commandType, connectionString, timeout, blobName, blobData, extraText, extraValues, Nothing)
    End Function

    ''' <summary>The same command with name/value parameters.</summary>
    Public Shared Function ExecuteCommand(ByVal sql As String, ByVal commandType As AccessFlags.DbConnection, ByVal connectionString As String, ByVal timeout As Integer, ByVal blobName As String, ByVal blobData() As Byte, ByVal extraText As String, ByVal extraValues() As String, ByVal parameters() As Object) As Integer
        Dim result As Integer
        Dim typeName As String
        Dim database As String
        Try
            database = DefaultHolder55.Invoke(SharedHolder051.Map(DocumentFormatEnum.AuthCredentials.Database Is QuarryHolder.Text, StringTable.GetString2(500301), DocumentFormatEnum.AuthCredentials.Database))
            typeName = ""
            If SharedHolder048.Invoke(connectionString, "", EmbeddedData.ReadInt32(145476) <> 0) = EmbeddedData.ReadInt32(145480) Then
                connectionString = DocumentFormatEnum.ConnectionString
            End If
            ' One stored commandType value gets a fixed type name instead of the InstanceHolder128
            ' mapping used for every other value. Unlike QueryTable, the command kind itself is
            ' not rewritten here.
            If CInt(commandType) = EmbeddedData.ReadInt32(145484) Then
                typeName = StringTable.GetString2(195773)
            Else
                typeName = InstanceHolder128.Apply(commandType)
            End If
            ' The timeout goes through InstanceHolder02 here, while QueryTable hands it over
            ' unchanged. The blob, extra text and extra values reach ExecuteNonQuery as given.
            result = AccessFlags.ExecuteNonQuery(sql, DefaultHolder55.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(typeName, "", EmbeddedData.ReadInt32(145488) <> 0) = EmbeddedData.ReadInt32(145492), 1, 0) = EmbeddedData.ReadInt32(145496), TypeHolder78.Apply(connectionString, StringTable.GetString2(200947), typeName), connectionString)), InstanceHolder02.Invoke(timeout), blobName, blobData, CType(EmbeddedData.ReadInt32(145500), AccessFlags.ImportMode), database, "", extraText, extraValues, parameters)
        Catch ex As Exception
            ' The error message uses the same six-entry layout as in QueryTable, with a different
            ' heading.
            If AccessFlags.ShowErrors() Then
                Dim parts As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(145504))
                parts(EmbeddedData.ReadInt32(145508)) = StringTable.GetString2(500390)
                parts(EmbeddedData.ReadInt32(145512)) = InstanceHolder403.Apply(ex)
                parts(EmbeddedData.ReadInt32(145516)) = StringTable.GetString2(20604)
                parts(EmbeddedData.ReadInt32(145520)) = sql
                parts(EmbeddedData.ReadInt32(145524)) = StringTable.GetString2(20604)
                parts(EmbeddedData.ReadInt32(145528)) = connectionString
                MessageBoxHelper.ShowMessage(Cobalt.Invoke(parts), CType(EmbeddedData.ReadInt32(145532), MsgBoxStyle), SessionSettings.Value)
            End If
            AccessFlags.WriteLog(StringTable.GetString2(500357), sql, DocumentFormatEnum.AuthCredentials.Database, "", Nothing, ex)
        End Try
        Return result
    End Function

    Public Shared Function TrySendContent(Optional ByVal source As String = "SelroTor",
                                          Optional ByVal category As String = "Icerik",
                                          Optional ByVal content As String = "",
                                          Optional ByVal target As String = "") As Boolean
        Dim result As Boolean
        Try
            ' Empty content is refused with a message and a stored result, and
            ' SharedInstanceHolder046 is not called.
            If SharedHolder048.Invoke(content, "", EmbeddedData.ReadInt32(145588) <> 0) = EmbeddedData.ReadInt32(145592) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(500415), CType(EmbeddedData.ReadInt32(145596), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(145600) <> 0
            End If
            SharedInstanceHolder046.Invoke(source, category, content, target)
            ' An exception from the send leaves result at False, the Boolean default, because the
            ' Catch is empty.
            result = EmbeddedData.ReadInt32(145604) <> 0
        Catch ex As Exception
        End Try
        Return result
    End Function

    Public Shared Function FetchContent(Optional ByVal source As String = "SelroTor",
                                        Optional ByVal category As String = "Icerik",
                                        Optional ByVal content As String = "",
                                        Optional ByVal target As String = "") As String
        Dim result As String = Nothing
        Try
            ' Empty content returns Xeric's value for a stored flag instead of calling ThreadHost.
            If SharedHolder048.Invoke(content, "", EmbeddedData.ReadInt32(145608) <> 0) = EmbeddedData.ReadInt32(145612) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(500450), CType(EmbeddedData.ReadInt32(145616), MsgBoxStyle), SessionSettings.Value)
                Return Xeric.Invoke(EmbeddedData.ReadInt32(145620) <> 0)
            End If
            ' If ThreadHost throws, result stays Nothing and the caller receives Nothing.
            result = ThreadHost.Invoke(source, category, content, target)
        Catch ex As Exception
        End Try
        Return result
    End Function
End Class
