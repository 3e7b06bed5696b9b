' Runs the main form's startup sequence. It records the user, host and activity time, shows a
' modal LoginForm, and copies the firm, user and code entered there into
' ExportContext.AuthCredentials and the status captions. A chain of AppStartup.QueryTable calls
' follows, and each one overwrites the same local table, so every result is read before the next
' query runs. Based on row counts, the sequence may end the session through DialogHost.EndSession,
' start the idle timer, fill NewsList, raise alerts and open a ReportForm child window, with
' LoadData as the last step.
Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' startExternal and otherOption start as False and are set only in the settings branch further
    ''' down. When that branch does not run, the external app is never launched from here. sender
    ''' and e are passed on unchanged to OnIdleTimerTick.
    ''' </summary>
    Private Sub HandleFormLoad(sender As Object, e As EventArgs)
        Dim otherOption As Boolean
        Dim startExternal As Boolean
        Dim table As DataTable
        Dim signIn As LoginForm
        Dim firmClause As String
        Dim dateClause As String
        Dim rowIndex As Integer
        Dim reportWindow As ReportForm
        Dim alertIndex As Integer
        Dim parts As String()

        ' StartupPanel is changed only when CommandKind.IsActive returns True. Otherwise it keeps
        ' its designer state.
        If CommandKind.IsActive() Then InstanceHolder792.Apply(StartupPanel, EmbeddedData.ReadInt32(2244) <> 0)
        ExportContext.AuthCredentials.ConfigValue = Vortex.Read(ResourceStrings2.GetString2(18075))
        SlotHolder064.SetCaption(UserNameItem, UserInfo.GetName())
        _currentUserName = UserInfo.GetName()
        ExportContext.AuthCredentials.UserName = UserInfo.GetName()
        ExportContext.AuthCredentials.HostName = SharedHolder153.GetValue()
        ' _lastActivity is stamped before the login dialog opens, so the time spent in that dialog
        ' counts as part of the session after it.
        _lastActivity = ThistleHolder.Current()

        ' The empty Catch swallows any failure while fetching, parsing or binding the
        ' announcement. An unreachable or malformed announcement therefore never stops startup,
        ' and AnnouncementItem keeps its previous content.
        Try
            ContentBinder.Apply(AnnouncementItem, SharedHolder077.Parse(AppStartup.FetchContent(ResourceStrings2.GetString2(17421), ResourceStrings2.GetString2(17442), ResourceStrings2.GetString2(17455), Xeric.Resolve(EmbeddedData.ReadInt32(2248) <> 0))))
        Catch ex As Exception
        End Try

        signIn = New LoginForm()
        Dim loginResult As DialogResult = Falcon.ShowModal(signIn)
        ' The comparison is turned into 0 or 1 and then compared with a second stored value.
        ' Whether EndSession runs when the login result matches or when it does not depends on
        ' that second value.
        If If(CInt(SharedHolder104.GetResult(signIn)) = EmbeddedData.ReadInt32(2252), 1, 0) = EmbeddedData.ReadInt32(2256) Then
            DialogHost.EndSession()
        End If

        ' The text boxes of signIn can still be read after the modal dialog closes because the
        ' form object is still referenced. FirmName is stored before UpgradeDatabase runs.
        ExportContext.AuthCredentials.FirmName = PhotoHolder085.ToText(signIn.FirmBox)
        Dim recordsLoaded As Boolean = ChoiceSet.UpgradeDatabase(Me, CType(EmbeddedData.ReadInt32(2260), CommandKind.ImportMode), EmbeddedData.ReadInt32(2264) <> 0)

        ' The first SendTrayNotice result decides whether DataAccess2.Execute runs at all. A
        ' second notice with the same resource text but different stored arguments follows the
        ' execute.
        If PageScraper.SendTrayNotice(EmbeddedData.ReadInt32(2268) <> 0, ResourceStrings2.GetString2(18096), EmbeddedData.ReadInt32(2272)) Then
            Dim executed As Boolean = DataAccess2.Execute(CType(EmbeddedData.ReadInt32(2276), CommandKind.ImportMode), AppConfig.Current.Setting)
            Dim noticeSent As Boolean = PageScraper.SendTrayNotice(EmbeddedData.ReadInt32(2280) <> 0, ResourceStrings2.GetString2(18096), EmbeddedData.ReadInt32(2284))
        End If

        ' Each caption joins a stored prefix with text from the login boxes. The firm caption uses
        ' the raw firm text, and the same text is kept in _currentFirmName.
        SlotHolder064.SetCaption(UserItem, NickelHolder.Join(ResourceStrings2.GetString2(18107), PhotoHolder085.ToText(signIn.UserBox)))
        SlotHolder064.SetCaption(CodeItem, NickelHolder.Join(ResourceStrings2.GetString2(18126), ReaderHost.ToText(signIn.CodeBox)))
        SlotHolder064.SetCaption(FirmItem, PhotoHolder085.ToText(signIn.FirmBox))
        _currentFirmName = PhotoHolder085.ToText(signIn.FirmBox)
        SlotHolder008.SetCaption(Me, NickelHolder.Join(ResourceStrings2.GetString2(18153), PhotoHolder085.ToText(signIn.UserBox)))
        ExportContext.AuthCredentials.LoginUser = PhotoHolder085.ToText(signIn.UserBox)
        ExportContext.AuthCredentials.LoginCode = ReaderHost.ToText(signIn.CodeBox)
        ExportContext.AuthCredentials.SettingValue = Vortex.Read(ResourceStrings2.GetString2(18184))

        ' The query text appends Firm.Id to a stored prefix, so Firm.Id is read here as it stands
        ' at this point.
        table = AppStartup.QueryTable(NickelHolder.Join(ResourceStrings2.GetString2(18205), InstanceHolder02.ToText(ExportContext.AuthCredentials.Firm.Id)), CType(EmbeddedData.ReadInt32(2288), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(2292))
        ' This uses the same 0-or-1 pattern as the login check. A row count that matches the
        ' stored condition shows a message and ends the session.
        If If(PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(2296), 1, 0) = EmbeddedData.ReadInt32(2300) Then
            Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(18341), CType(EmbeddedData.ReadInt32(2304), MsgBoxStyle), SessionSettings.Value)
            DialogHost.EndSession()
        End If
        ' Title is read from the row at a stored index, so this line relies on the check above
        ' having left a table that holds that row.
        ExportContext.AuthCredentials.Firm.Title = DefaultHolder55.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(2308)), ResourceStrings2.GetString2(18382)))

        table = AppStartup.QueryTable(TextFormatter.Join(ResourceStrings2.GetString2(18399), InstanceHolder02.ToText(ExportContext.AuthCredentials.Firm.Id), ResourceStrings2.GetString2(18518)), CType(EmbeddedData.ReadInt32(2312), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(2316))
        ' The contact address is taken and bound to the default ContactStore only when the row
        ' count equals the stored value. Otherwise _contactAddress keeps its earlier value.
        If PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(2320) Then
            _contactAddress = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(2324)), ResourceStrings2.GetString2(18571)))
            ContactBinder.Apply(ContactStore.GetDefault(), _contactAddress)
        End If

        table = AppStartup.QueryTable(ResourceStrings2.GetString2(18582), CType(EmbeddedData.ReadInt32(2328), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(2332))
        ' This is a three-way branch on the row count, and because it uses ElseIf only the first
        ' match runs. An exact match applies the settings. A larger count shows a message and
        ' toggles the two menu groups. The third count shows a message and ends the session.
        If PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(2336) Then
            ExportContext.AuthCredentials.Notice = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(2340)), ResourceStrings2.GetString2(19140)))
            SlotHolder126.Apply(NoticePanel, PhotoHolder073.ToFlag(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(2344)), ResourceStrings2.GetString2(19161))))
            Dim imported As Boolean = PageScraper.ImportRecords()
            ' OnIdleTimerTick runs only inside this block, so when IdleMinutes does not exceed
            ' the threshold the idle timer is never started and OnIdleTimerTick is not called
            ' from here.
            If ExportContext.AuthCredentials.LoginCredentials.IdleMinutes > EmbeddedData.ReadInt32(2348) Then
                ' The interval is IdleMinutes times the product of three stored factors, so it
                ' grows linearly. For example, doubling IdleMinutes from 10 to 20 doubles the
                ' interval.
                ProtectedInstanceHolder037.SetInterval(IdleTimer, ExportContext.AuthCredentials.LoginCredentials.IdleMinutes * EmbeddedData.ReadInt32(2352) * EmbeddedData.ReadInt32(2356) * EmbeddedData.ReadInt32(2360))
                PhotoHolder127.SetEnabled(IdleTimer, EmbeddedData.ReadInt32(2364) <> 0)
                PrinterQueues.Start(IdleTimer)
                ' Calling the handler directly right after Start makes its work run once at once,
                ' instead of waiting for the first full interval.
                OnIdleTimerTick(ValueConverter.Unwrap(sender), e)
            End If
            ' ElementAtOrDefault yields Nothing for a missing row instead of throwing, and that
            ' Nothing is what GetValue then receives.
            startExternal = PhotoHolder073.ToFlag(SingletonHolder32.GetValue(CType(SharedHolder030.AsRows(table), IEnumerable(Of DataRow)).ElementAtOrDefault(EmbeddedData.ReadInt32(2368)), ResourceStrings2.GetString2(19202)))
            otherOption = PhotoHolder073.ToFlag(SingletonHolder32.GetValue(CType(SharedHolder030.AsRows(table), IEnumerable(Of DataRow)).ElementAtOrDefault(EmbeddedData.ReadInt32(2372)), ResourceStrings2.GetString2(19243)))
        ElseIf PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) > EmbeddedData.ReadInt32(2376) Then
            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(19288), CType(EmbeddedData.ReadInt32(2380), MsgBoxStyle), SessionSettings.Value)
            EasingCurves.SetVisible(MenuGroup1, EmbeddedData.ReadInt32(2384) <> 0)
            EasingCurves.SetVisible(MenuGroup2, EmbeddedData.ReadInt32(2388) <> 0)
        ElseIf PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(2392) Then
            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(19478), CType(EmbeddedData.ReadInt32(2396), MsgBoxStyle), SessionSettings.Value)
            DialogHost.EndSession()
        End If

        ' ApplyMenuVisibility runs after the settings branch, so it runs after any menu group
        ' changes made there.
        ApplyMenuVisibility()

        table = AppStartup.QueryTable(ResourceStrings2.GetString2(19537), CType(EmbeddedData.ReadInt32(2400), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(2404))
        If PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) > EmbeddedData.ReadInt32(2408) Then
            ' The list is cleared before it is refilled, so running this load again replaces the
            ' entries instead of appending duplicates.
            SlotHolder132.Clear(PopupSettings.GetItems(NewsList))
            ' The loop bounds and step all come from stored values. The upper bound is the row
            ' count minus a stored offset.
            For rowIndex = EmbeddedData.ReadInt32(2412) To PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) - EmbeddedData.ReadInt32(2416) Step EmbeddedData.ReadInt32(2444)
                Dim items As DevExpress.XtraBars.Strings = PopupSettings.GetItems(NewsList)
                ' Each news entry joins five parts: three column values with the same stored
                ' separator text between them.
                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(2420))
                parts(EmbeddedData.ReadInt32(2424)) = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), rowIndex), ResourceStrings2.GetString2(19811)))
                parts(EmbeddedData.ReadInt32(2428)) = ResourceStrings2.GetString2(19826)
                parts(EmbeddedData.ReadInt32(2432)) = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), rowIndex), ResourceStrings2.GetString2(19829)))
                parts(EmbeddedData.ReadInt32(2436)) = ResourceStrings2.GetString2(19826)
                parts(EmbeddedData.ReadInt32(2440)) = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), rowIndex), ResourceStrings2.GetString2(18382)))
                LexerTables.Add(items, Cobalt.Join(parts))
            Next
        End If

        ApplyLookupGridSettings()
        PopulateRibbon(EmbeddedData.ReadInt32(2448))

        ' The debugger check becomes 0 or 1 and is compared with a stored value. LaunchExternalApp
        ' also needs startExternal to be True, which only the settings branch can set.
        If If(PhotoHolder046.IsDebuggerAttached(), 1, 0) = EmbeddedData.ReadInt32(2452) Then
            If startExternal Then LaunchExternalApp()
        End If

        ' dateClause wraps the filter from CommandKind.BuildFilter, which is built from the
        ' current time and a value read through Vortex.Read, in stored leading and trailing text.
        dateClause = TextFormatter.Join(ResourceStrings2.GetString2(19842), CommandKind.BuildFilter(ResourceStrings2.GetString2(19845), Vortex.Read(ResourceStrings2.GetString2(19924)), ThistleHolder.Current(), EmbeddedData.ReadInt32(2456) <> 0, ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(19966))
        ' firmClause alternates stored text with firm ids in the order Id, GroupId, Id, so the
        ' firm's own Id appears twice and its group once.
        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(2460))
        parts(EmbeddedData.ReadInt32(2464)) = ResourceStrings2.GetString2(20011)
        parts(EmbeddedData.ReadInt32(2468)) = InstanceHolder02.ToText(ExportContext.AuthCredentials.Firm.Id)
        parts(EmbeddedData.ReadInt32(2472)) = ResourceStrings2.GetString2(20058)
        parts(EmbeddedData.ReadInt32(2476)) = InstanceHolder02.ToText(ExportContext.AuthCredentials.Firm.GroupId)
        parts(EmbeddedData.ReadInt32(2480)) = ResourceStrings2.GetString2(20091)
        parts(EmbeddedData.ReadInt32(2484)) = InstanceHolder02.ToText(ExportContext.AuthCredentials.Firm.Id)
        parts(EmbeddedData.ReadInt32(2488)) = ResourceStrings2.GetString2(18070)
        firmClause = Cobalt.Join(parts)

        ' The alert query is the stored head, then dateClause, then firmClause, then the stored
        ' tail, joined in that order.
        table = AppStartup.QueryTable(SharedHolder432.Join(ResourceStrings2.GetString2(20120), dateClause, firmClause, ResourceStrings2.GetString2(20416)), CType(EmbeddedData.ReadInt32(2492), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(2496))
        If PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) > EmbeddedData.ReadInt32(2500) Then
            ' One alert is shown through AlertControl1 for each row in the loop range, with the
            ' same caption and icon each time.
            For alertIndex = EmbeddedData.ReadInt32(2504) To PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) - EmbeddedData.ReadInt32(2508) Step EmbeddedData.ReadInt32(2524)
                ' The message is built by nested joins of stored text and column values.
                ' SharedHolder051.Map picks the middle part from the SharedHolder048.Compare
                ' result, either wrapping that column in stored text or adding nothing. The last
                ' argument hands a column value to the alert.
                SharedHolder43.Show(AlertControl1, Me, ResourceStrings2.GetString2(20537),
                    DefaultHolder55.ToText(
                        InstanceHolder162.Join(
                            InstanceHolder162.Join(
                                InstanceHolder162.Join(
                                    InstanceHolder162.Join(
                                        InstanceHolder162.Join(ResourceStrings2.GetString2(20570), SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), alertIndex), ResourceStrings2.GetString2(20593))),
                                        SharedHolder051.Map(
                                            If(SharedHolder048.Compare(PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), alertIndex), ResourceStrings2.GetString2(19811))), "", EmbeddedData.ReadInt32(2512) <> 0) = EmbeddedData.ReadInt32(2516), 1, 0) = EmbeddedData.ReadInt32(2520),
                                            InstanceHolder162.Join(InstanceHolder162.Join(ResourceStrings2.GetString2(5206), SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), alertIndex), ResourceStrings2.GetString2(19811))), ResourceStrings2.GetString2(20604)),
                                            "")),
                                    ResourceStrings2.GetString2(20604)),
                                ResourceStrings2.GetString2(20609)),
                            SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), alertIndex), ResourceStrings2.GetString2(20632)))),
                    "",
                    AppResources.notes_32x322,
                    ValueConverter.Unwrap(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), alertIndex), ResourceStrings2.GetString2(20649))))
            Next
            ' A single ReportForm opens as an MDI child after all alerts, and only when the alert
            ' query returned rows.
            reportWindow = New ReportForm(EmbeddedData.ReadInt32(2528))
            ZoomLevels.SetMdiParent(reportWindow, Me)
            SharedHolder107.Show(reportWindow)
        End If

        ' LoadData comes last, after the credentials, captions, menus and lists above have been
        ' set.
        LoadData()
    End Sub

End Class
