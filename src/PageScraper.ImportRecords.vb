' ImportRecords fills the shared ExportContext.AuthCredentials object from three database queries
' run one after another, and reports success or failure as a Boolean. The first query supplies the
' organization name and an optional logo. The second supplies the three period ranges, the expiry
' date and flag, the work folder, the code and the display text; when the folder column fails its
' test it can prompt the user, copy a folder and run a command. The third query overrides login
' connection defaults that are set just before it. Defaults are always assigned before each
' query's column checks, so a missing row or null column leaves a known value. Any exception is
' logged and followed by SharedInstanceHolder121.Reset, and the failure value is returned.
Partial Public NotInheritable Class PageScraper
    Public Shared Function ImportRecords() As Boolean
        ' Assigned only at the end of the Try block or inside the Catch, so the single Return
        ' always sees one of those two values.
        Dim result As Boolean
        ' Starts as Nothing and changes only when the date column passes its empty-text test, so
        ' the later comparison can see Nothing rather than leftover text.
        Dim dateText As String = Nothing
        Dim table As DataTable
        ' Captured once so the expiry comparison uses the time the import started, not the time
        ' that query finished.
        Dim currentDate As DateTime
        Dim folderName As String
        Dim firstCount As Integer
        Dim secondCount As Integer

        ' Status text is shown before any query runs; this method does not clear it on success or
        ' failure.
        Sable.ShowStatus(ResourceStrings2.GetString2(801317))
        Try
            currentDate = ThistleHolder.GetNow()
            ' Default expiry from a resource string; it stays in force when the second query's row
            ' check fails or its date column is rejected.
            ExportContext.AuthCredentials.ExpiryDate = Vortex.ParseDate(ResourceStrings2.GetString2(18184))
            ' Each query replaces table, so every later row read refers only to the most recent
            ' query's rows.
            table = AppStartup.QueryTable(ResourceStrings2.GetString2(801398), CType(EmbeddedData.ReadInt32(209524), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(209528))
            Dim parts As String()
            ' Organization name and logo are read only when the row count matches the stored
            ' value; otherwise both keep whatever they held before this call.
            Dim condition As Boolean = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(209532)
            If condition Then
                ExportContext.AuthCredentials.OrganizationName = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209536)), ResourceStrings2.GetString2(53922)))
                ' The DBNull result is turned into 1 or 0 and compared with a stored value; that
                ' comparison decides whether the logo column is converted and loaded at all.
                condition = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209540)), ResourceStrings2.GetString2(357544)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209544))
                If condition Then ExportContext.AuthCredentials.LogoImage = CommandKind.LoadImage(DefaultHolder55.AsString(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209548)), ResourceStrings2.GetString2(357544))))
            End If

            ' Second query; its rows feed every read up to the Else that handles a non-matching
            ' row count.
            table = AppStartup.QueryTable(ResourceStrings2.GetString2(801467), CType(EmbeddedData.ReadInt32(209552), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(209556))
            condition = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(209560)
            Dim confirmed As Boolean
            If condition Then
                ' All six period bounds are first reset from two resource strings, so a rejected
                ' column yields the parsed default instead of a value left over from an earlier
                ' call.
                ExportContext.AuthCredentials.UserSettings.PeriodStart1 = Vortex.ParseDate(ResourceStrings2.GetString2(18184))
                ExportContext.AuthCredentials.UserSettings.PeriodEnd1 = Vortex.ParseDate(ResourceStrings2.GetString2(453645))
                ExportContext.AuthCredentials.UserSettings.PeriodStart2 = Vortex.ParseDate(ResourceStrings2.GetString2(18184))
                ExportContext.AuthCredentials.UserSettings.PeriodEnd2 = Vortex.ParseDate(ResourceStrings2.GetString2(453645))
                ExportContext.AuthCredentials.UserSettings.PeriodStart3 = Vortex.ParseDate(ResourceStrings2.GetString2(18184))
                ExportContext.AuthCredentials.UserSettings.PeriodEnd3 = Vortex.ParseDate(ResourceStrings2.GetString2(453645))

                ' The same two-step pattern repeats for each bound: test the column against
                ' DBNull, then read it again and convert it with SharedHolder021.ToDate only when
                ' the test matches.
                condition = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209564)), ResourceStrings2.GetString2(696852)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209568))
                If condition Then ExportContext.AuthCredentials.UserSettings.PeriodStart1 = SharedHolder021.ToDate(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209572)), ResourceStrings2.GetString2(696852)))
                condition = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209576)), ResourceStrings2.GetString2(696891)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209580))
                If condition Then ExportContext.AuthCredentials.UserSettings.PeriodEnd1 = SharedHolder021.ToDate(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209584)), ResourceStrings2.GetString2(696891)))
                condition = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209588)), ResourceStrings2.GetString2(696930)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209592))
                If condition Then ExportContext.AuthCredentials.UserSettings.PeriodStart2 = SharedHolder021.ToDate(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209596)), ResourceStrings2.GetString2(696930)))
                condition = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209600)), ResourceStrings2.GetString2(696969)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209604))
                If condition Then ExportContext.AuthCredentials.UserSettings.PeriodEnd2 = SharedHolder021.ToDate(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209608)), ResourceStrings2.GetString2(696969)))
                condition = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209612)), ResourceStrings2.GetString2(697014)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209616))
                If condition Then ExportContext.AuthCredentials.UserSettings.PeriodStart3 = SharedHolder021.ToDate(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209620)), ResourceStrings2.GetString2(697014)))
                condition = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209624)), ResourceStrings2.GetString2(697053)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209628))
                If condition Then ExportContext.AuthCredentials.UserSettings.PeriodEnd3 = SharedHolder021.ToDate(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209632)), ResourceStrings2.GetString2(697053)))

                ' The date column's text is compared with the empty string through CompareStrings
                ' using a stored option flag; only a matching result copies it into dateText.
                condition = (If(SharedHolder048.CompareStrings(PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209636)), ResourceStrings2.GetString2(100784))), "", EmbeddedData.ReadInt32(209640) <> 0) = EmbeddedData.ReadInt32(209644), 1, 0) = EmbeddedData.ReadInt32(209648))
                If condition Then dateText = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209652)), ResourceStrings2.GetString2(100784)))
                condition = (If(SharedHolder048.CompareStrings(dateText, "", EmbeddedData.ReadInt32(209656) <> 0) = EmbeddedData.ReadInt32(209660), 1, 0) = EmbeddedData.ReadInt32(209664))
                ' Stored text is parsed with ExportContext.ParseDate, while the default above used
                ' Vortex.ParseDate; a rejected dateText leaves the resource default in place.
                If condition Then ExportContext.AuthCredentials.ExpiryDate = ExportContext.ParseDate(dateText)
                ' DaysBetween compares the expiry with the start time captured earlier; IsExpired
                ' is assigned only when the result is below the threshold, and is otherwise left
                ' untouched.
                condition = SharedHolder1472.DaysBetween(ExportContext.AuthCredentials.ExpiryDate, currentDate) < EmbeddedData.ReadInt32(209668)
                If condition Then ExportContext.AuthCredentials.State.IsExpired = EmbeddedData.ReadInt32(209672) <> 0

                ' The work folder comes straight from the column when its text passes the
                ' empty-string test; otherwise a folder name from resources is used to build a
                ' local fallback.
                condition = (If(SharedHolder048.CompareStrings(PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209676)), ResourceStrings2.GetString2(35057))), "", EmbeddedData.ReadInt32(209680) <> 0) = EmbeddedData.ReadInt32(209684), 1, 0) = EmbeddedData.ReadInt32(209688))
                If condition Then
                    ExportContext.AuthCredentials.WorkFolder = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209692)), ResourceStrings2.GetString2(35057)))
                Else
                    folderName = ResourceStrings2.GetString2(802235)
                    ' The fallback runs only when IsLocalServer accepts the configured ServerName;
                    ' for any other server WorkFolder keeps its previous value.
                    condition = DataAccess2.IsLocalServer(ExportContext.AuthCredentials.ServerName)
                    If condition Then
                        ' The prompt text is built by filling a string array at indexes read from
                        ' EmbeddedData and joining it with Cobalt.Concat; it includes the
                        ' application folder and the fallback folder name.
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(209696))
                        parts(EmbeddedData.ReadInt32(209700)) = ResourceStrings2.GetString2(802266)
                        parts(EmbeddedData.ReadInt32(209704)) = InstanceHolder0432.GetAppFolder()
                        parts(EmbeddedData.ReadInt32(209708)) = ResourceStrings2.GetString2(96400)
                        parts(EmbeddedData.ReadInt32(209712)) = folderName
                        parts(EmbeddedData.ReadInt32(209716)) = ResourceStrings2.GetString2(802566)
                        ' The dialog's reply is converted to Integer and compared with a stored
                        ' value; a match shows a second message and skips the folder work below.
                        confirmed = CInt(MessageBoxHelper.ShowMessage(Cobalt.Concat(parts), CType(EmbeddedData.ReadInt32(209720), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(209724)
                        If confirmed Then
                            Dim reply As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(802722), CType(EmbeddedData.ReadInt32(209728), MsgBoxStyle), SessionSettings.Value)
                        Else
                            ' Checks for the fallback folder under the path from
                            ' GetFolderPath(GetFolderKind()), joined with a separator string and
                            ' the folder name.
                            confirmed = (If(CommandKind.FolderExists(SharedHolder432.JoinText(ResourceStrings2.GetString2(35567), SharedInstanceHolder087.ToText(InstanceHolder039.GetFolderPath(SextantHolder.GetFolderKind())), ResourceStrings2.GetString2(96400), folderName)), 1, 0) = EmbeddedData.ReadInt32(209732))
                            If confirmed Then
                                ' Copies the application's bundled folder to the target; only a
                                ' successful copy leads to the command and the WorkFolder
                                ' assignment.
                                condition = CommandKind.CopyFolder(TextFormatter.JoinPath(InstanceHolder0432.GetAppFolder(), ResourceStrings2.GetString2(96400), folderName), folderName, ResourceStrings2.GetString2(802854))
                                If condition Then
                                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(209736))
                                    parts(EmbeddedData.ReadInt32(209740)) = ResourceStrings2.GetString2(802927)
                                    parts(EmbeddedData.ReadInt32(209744)) = SharedInstanceHolder087.ToText(InstanceHolder039.GetFolderPath(SextantHolder.GetFolderKind()))
                                    parts(EmbeddedData.ReadInt32(209748)) = ResourceStrings2.GetString2(96400)
                                    parts(EmbeddedData.ReadInt32(209752)) = folderName
                                    parts(EmbeddedData.ReadInt32(209756)) = ResourceStrings2.GetString2(35428)
                                    ' The command text embeds the destination path, so it must be
                                    ' built from the same GetFolderPath result that the existence
                                    ' check used.
                                    firstCount = AppStartup.ExecuteCommand(Cobalt.Concat(parts), CType(EmbeddedData.ReadInt32(209760), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(209764), "", Nothing, "", DefaultOptions.Value)
                                    ' WorkFolder is set to exactly the path tested above, so later
                                    ' checks look at the folder just copied.
                                    ExportContext.AuthCredentials.WorkFolder = SharedHolder432.JoinText(ResourceStrings2.GetString2(35567), SharedInstanceHolder087.ToText(InstanceHolder039.GetFolderPath(SextantHolder.GetFolderKind())), ResourceStrings2.GetString2(96400), folderName)
                                Else
                                    ' On a failed copy the message names the source path under the
                                    ' application folder, and WorkFolder is left unchanged.
                                    MessageBoxHelper.ShowMessage(SharedHolder432.JoinText(InstanceHolder0432.GetAppFolder(), ResourceStrings2.GetString2(96400), folderName, ResourceStrings2.GetString2(803012)), CType(EmbeddedData.ReadInt32(209768), MsgBoxStyle), SessionSettings.Value)
                                End If
                            Else
                                ' When the existence check gives the other result, the same
                                ' command runs and the same WorkFolder is set, but no copy is
                                ' attempted.
                                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(209772))
                                parts(EmbeddedData.ReadInt32(209776)) = ResourceStrings2.GetString2(802927)
                                parts(EmbeddedData.ReadInt32(209780)) = SharedInstanceHolder087.ToText(InstanceHolder039.GetFolderPath(SextantHolder.GetFolderKind()))
                                parts(EmbeddedData.ReadInt32(209784)) = ResourceStrings2.GetString2(96400)
                                parts(EmbeddedData.ReadInt32(209788)) = folderName
                                parts(EmbeddedData.ReadInt32(209792)) = ResourceStrings2.GetString2(35428)
                                secondCount = AppStartup.ExecuteCommand(Cobalt.Concat(parts), CType(EmbeddedData.ReadInt32(209796), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(209800), "", Nothing, "", DefaultOptions.Value)
                                ExportContext.AuthCredentials.WorkFolder = SharedHolder432.JoinText(ResourceStrings2.GetString2(35567), SharedInstanceHolder087.ToText(InstanceHolder039.GetFolderPath(SextantHolder.GetFolderKind())), ResourceStrings2.GetString2(96400), folderName)
                            End If
                        End If
                    End If
                End If

                ' Runs after every folder branch, so it receives whichever WorkFolder value
                ' survived: the column value, the fallback path or the earlier value.
                Dim sent As Boolean = AppStartup.TrySendContent(ResourceStrings2.GetString2(17421), ResourceStrings2.GetString2(35057), ResourceStrings2.GetString2(499281), ExportContext.AuthCredentials.WorkFolder)
                ' The missing-folder warning is raised only when IsInteractive matches the stored
                ' value, so non-interactive runs skip the dialog.
                confirmed = (If(PhotoHolder046.IsInteractive(), 1, 0) = EmbeddedData.ReadInt32(209804))
                If confirmed Then
                    condition = (If(CommandKind.FolderExists(ExportContext.AuthCredentials.WorkFolder), 1, 0) = EmbeddedData.ReadInt32(209808))
                    If condition Then
                        ' The message is the WorkFolder path followed by resource text; the import
                        ' continues whatever the reply.
                        Dim folderReply As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.JoinText(ExportContext.AuthCredentials.WorkFolder, ResourceStrings2.GetString2(803065)), CType(EmbeddedData.ReadInt32(209812), MsgBoxStyle), SessionSettings.Value)
                    End If
                End If
                ' Code and DisplayText are read without the DBNull test used for the other
                ' columns, so a null value is handled only by PhotoHolder080.ToText.
                ExportContext.AuthCredentials.Code = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209816)), ResourceStrings2.GetString2(696633)))
                ' DisplayText passes through MessageShower.Transform with its own resource key
                ' before it is stored.
                ExportContext.AuthCredentials.DisplayText = MessageShower.Transform(PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209820)), ResourceStrings2.GetString2(100811))), ResourceStrings2.GetString2(100467))
            Else
                ' Reached when the row count did not match; a second comparison, against a
                ' different stored value, decides whether to show a message and end the session.
                confirmed = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) > EmbeddedData.ReadInt32(209824)
                If confirmed Then
                    Dim duplicateReply As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(803130), CType(EmbeddedData.ReadInt32(209828), MsgBoxStyle), SessionSettings.Value)
                    ' No Return follows, so once EndSession returns, the login defaults and the
                    ' third query below still run.
                    DialogHost.EndSession()
                End If
            End If

            ' Login defaults are assigned on every path, before the third query, so a missing row
            ' or null columns still leave a complete set of login settings.
            ExportContext.AuthCredentials.LoginCredentials.Server = ResourceStrings2.GetString2(16806)
            ExportContext.AuthCredentials.LoginCredentials.EnableSsl = EmbeddedData.ReadInt32(209836) <> 0
            ExportContext.AuthCredentials.LoginCredentials.Port = EmbeddedData.ReadInt32(209840)
            ExportContext.AuthCredentials.LoginCredentials.UseCredentials = EmbeddedData.ReadInt32(209844) <> 0

            ' Third query; its rows replace the second query's table.
            table = AppStartup.QueryTable(ResourceStrings2.GetString2(803272), CType(EmbeddedData.ReadInt32(209848), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(209852))
            confirmed = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(209856)
            If confirmed Then
                ' And, unlike AndAlso, evaluates both column tests; the user name and password are
                ' set together or not at all.
                condition = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209860)), ResourceStrings2.GetString2(488697)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209864)) And
                    (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209868)), ResourceStrings2.GetString2(200666)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209872))
                If condition Then
                    ExportContext.AuthCredentials.LoginCredentials.UserName = DefaultHolder55.AsString(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209876)), ResourceStrings2.GetString2(488697)))
                    ' The password is passed through MessageShower.Transform with a different
                    ' resource key from the one used for DisplayText.
                    ExportContext.AuthCredentials.LoginCredentials.Password = MessageShower.Transform(DefaultHolder55.AsString(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209880)), ResourceStrings2.GetString2(200666))), ResourceStrings2.GetString2(37375))
                End If
                ' Server, SSL flag, port and credential flag are each overridden on their own, so
                ' any one null column keeps just that default.
                confirmed = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209884)), ResourceStrings2.GetString2(740379)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209888))
                If confirmed Then ExportContext.AuthCredentials.LoginCredentials.Server = DefaultHolder55.AsString(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209892)), ResourceStrings2.GetString2(740379)))
                confirmed = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209896)), ResourceStrings2.GetString2(740451)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209900))
                If confirmed Then ExportContext.AuthCredentials.LoginCredentials.EnableSsl = PhotoHolder073.ToBool(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209904)), ResourceStrings2.GetString2(740451)))
                confirmed = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209908)), ResourceStrings2.GetString2(740529)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209912))
                ' The port value is converted through InstanceHolder70.Convert2 before it replaces
                ' the default.
                If confirmed Then ExportContext.AuthCredentials.LoginCredentials.Port = InstanceHolder70.Convert2(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209916)), ResourceStrings2.GetString2(740529)))
                confirmed = (If(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209920)), ResourceStrings2.GetString2(740613)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(209924))
                If confirmed Then ExportContext.AuthCredentials.LoginCredentials.UseCredentials = PhotoHolder073.ToBool(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(209928)), ResourceStrings2.GetString2(740613)))
            End If
            ' Success value, reached only if every query and assignment above completed without an
            ' exception.
            result = EmbeddedData.ReadInt32(209932) <> 0
        Catch ex As Exception
            ' Fields assigned before the exception keep their new values; the Catch only logs the
            ' exception, sets the failure result and calls Reset.
            InstanceHolder252.LogError(ex)
            result = EmbeddedData.ReadInt32(209936) <> 0
            SharedInstanceHolder121.Reset()
        End Try
        Return result
    End Function

End Class
