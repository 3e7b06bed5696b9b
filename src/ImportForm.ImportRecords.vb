' Imports records driven by two DataTables. The first is read once and must pass a row-count
' check; it supplies klasor, which every later file lookup uses. The second gives one row per
' record. For each row the code resolves a file path through ExportContext.FindFilePath and may
' pass it through ImageProcessor.ProcessFile; when the file exists, it sends the file's bytes with
' a command built from row values through AppStartup.ExecuteCommand. A result above a stored
' threshold can trigger a follow-up command tied to that result and the row's endeks, while
' progress and status text are updated per row and failures show a message box.
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class ImportForm
    Inherits XtraForm

    ''' <summary>
    ''' Every explicit Return yields a Boolean read from EmbeddedData, and callers get the default
    ''' False only after a caught exception. The first query must come before the second, because
    ''' the second reuses dt and only klasor carries over from the first table.
    ''' </summary>
    Private Function ImportRecords() As Boolean
        Dim dt As DataTable
        Dim kontrolsayisi As Integer
        Dim sutun() As String
        Dim klasor As String
        Dim _Sutunadi As String
        Dim ix As Integer
        Dim rowIndex As Integer

        Try

            sutun = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31588))
            dt = AppStartup.QueryTable(ResourceStrings2.GetString2(185208), CType(EmbeddedData.ReadInt32(31592), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(31596))

            ' klasor is assigned only on this branch. Every other outcome of the row-count check
            ' shows a message and returns, so the loop never runs with klasor unset.
            If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dt)) = EmbeddedData.ReadInt32(31600) Then
                klasor = DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(31604)), ResourceStrings2.GetString2(183871)))
                ' The IsValid result is turned into 1 or 0 so it can be compared with a stored
                ' integer, and a match stops the import before any record is touched.
                If If(CommandKind.IsValid(klasor), 1, 0) = EmbeddedData.ReadInt32(31608) Then
                    Dim msr As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(183882), CType(EmbeddedData.ReadInt32(31612), MsgBoxStyle), SessionSettings.Value)
                    Return EmbeddedData.ReadInt32(31616) <> 0
                End If
            Else
                Dim msr As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(183882), CType(EmbeddedData.ReadInt32(31620), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(31624) <> 0
            End If

            dt = AppStartup.QueryTable(ResourceStrings2.GetString2(185335), CType(EmbeddedData.ReadInt32(31628), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(31632))

            ' importProgress is set up from the second table's row count before the loop, because
            ' each iteration reads it back through TimerHost to build the status text.
            SharedHolder118.Invoke(TimerHost.Invoke(importProgress), PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dt)) - EmbeddedData.ReadInt32(31636))

            ' ix serves both as the row index passed to ColumnAccessor and, with a stored offset
            ' added, as the progress position.
            For ix = EmbeddedData.ReadInt32(31640) To PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dt)) - EmbeddedData.ReadInt32(31644) Step EmbeddedData.ReadInt32(31788)

                ProtectedInstanceHolder072.Invoke(importProgress, ix + EmbeddedData.ReadInt32(31648))
                SlotHolder008.Invoke(Me, TextFormatter.Invoke(InstanceHolder02.Invoke(ix), ResourceStrings2.GetString2(187037), InstanceHolder02.Invoke(SharedHolder22.Invoke(TimerHost.Invoke(importProgress)))))

                ProtectedHolder125.SetVisible(importProgress, EmbeddedData.ReadInt32(31652) <> 0)
                ' The first lookup combines two columns of the row with klasor and one flag. If
                ' its existence check matches the stored value, the lookup is repeated with a
                ' second flag. When the second comparison does not match, the path is replaced by
                ' ProcessFile's result.
                _Sutunadi = DefaultHolder55.Invoke(ExportContext.FindFilePath(DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), ix), ResourceStrings2.GetString2(44087))), DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), ix), ResourceStrings2.GetString2(85717))), EmbeddedData.ReadInt32(31656) <> 0, klasor))
                If If(CommandKind.FileExists(_Sutunadi), 1, 0) = EmbeddedData.ReadInt32(31660) Then
                    _Sutunadi = DefaultHolder55.Invoke(ExportContext.FindFilePath(DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), ix), ResourceStrings2.GetString2(44087))), DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), ix), ResourceStrings2.GetString2(85717))), EmbeddedData.ReadInt32(31664) <> 0, klasor))
                    If If(CommandKind.FileExists(_Sutunadi), 1, 0) = EmbeddedData.ReadInt32(31668) Then
                    Else
                        _Sutunadi = ImageProcessor.ProcessFile(_Sutunadi, "", "", "", "", "", "", "", ResourceStrings2.GetString2(93894), CType(EmbeddedData.ReadInt32(31672), ImageProcessor.ProcessKind), EmbeddedData.ReadInt32(31676) <> 0, "", EmbeddedData.ReadInt32(31680) <> 0)

                    End If
                End If


                SlotHolder008.Invoke(Me, NickelHolder.Invoke(ResourceStrings2.GetString2(187044), _Sutunadi))

                ' Rows whose final path does not exist are skipped without a message, and only the
                ' status text set just before shows which path was tried.
                If CommandKind.FileExists(_Sutunadi) Then

                    Dim _Tur As String = FieldReader.Invoke(TypeHolder78.Invoke(CommandKind.GetNamePart(DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), ix), ResourceStrings2.GetString2(85717)))), ResourceStrings2.GetString2(35428), ""), EmbeddedData.ReadInt32(31684), EmbeddedData.ReadInt32(31688))
                    Dim sk As String = FieldReader.Invoke(CommandKind.GetCodePart(DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), ix), ResourceStrings2.GetString2(85717)))), EmbeddedData.ReadInt32(31692), EmbeddedData.ReadInt32(31696))

                    Dim endeks As Integer = InstanceHolder70.Convert2(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), ix), ResourceStrings2.GetString2(184710)))
                    Dim _Poz_no As String = DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), ix), ResourceStrings2.GetString2(184748)))
                    Dim _Birim As String = ResourceStrings2.GetString2(35431)

                    ' Stored strings alternate with row values (endeks, _Tur, sk, _Birim, _Poz_no)
                    ' at stored positions. The array is then handed to Cobalt, whose result is the
                    ' command argument.
                    Dim sutunlar() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31700))
                    sutunlar(EmbeddedData.ReadInt32(31704)) = ResourceStrings2.GetString2(184765)
                    sutunlar(EmbeddedData.ReadInt32(31708)) = InstanceHolder02.Invoke(endeks)
                    sutunlar(EmbeddedData.ReadInt32(31712)) = ResourceStrings2.GetString2(42852)
                    sutunlar(EmbeddedData.ReadInt32(31716)) = _Tur
                    sutunlar(EmbeddedData.ReadInt32(31720)) = ResourceStrings2.GetString2(184965)
                    sutunlar(EmbeddedData.ReadInt32(31724)) = sk
                    sutunlar(EmbeddedData.ReadInt32(31728)) = ResourceStrings2.GetString2(187091)
                    sutunlar(EmbeddedData.ReadInt32(31732)) = _Birim
                    sutunlar(EmbeddedData.ReadInt32(31736)) = ResourceStrings2.GetString2(42852)
                    sutunlar(EmbeddedData.ReadInt32(31740)) = _Poz_no
                    sutunlar(EmbeddedData.ReadInt32(31744)) = ResourceStrings2.GetString2(18070)

                    ' The file's bytes are read inside this same call, so the file must still
                    ' exist when the command runs. The integer result decides which branch
                    ' follows.
                    kontrolsayisi = AppStartup.ExecuteCommand(Cobalt.Invoke(sutunlar), ExportContext.AuthCredentials.Current, "", EmbeddedData.ReadInt32(31748), ResourceStrings2.GetString2(184999), CommandKind.ReadFileBytes(_Sutunadi, EmbeddedData.ReadInt32(31752) <> 0, ResourceStrings2.GetString2(63057)), "", DefaultOptions.Value)
                    If kontrolsayisi > EmbeddedData.ReadInt32(31756) Then
                        ' rowIndex keeps this result because kontrolsayisi is overwritten by the
                        ' follow-up command.
                        rowIndex = kontrolsayisi
                        ' The follow-up runs only when this column of the row is DBNull. A filled
                        ' column means nothing more is done for the row.
                        If SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), ix), ResourceStrings2.GetString2(85726)) Is System.DBNull.Value Then
                            kontrolsayisi = AppStartup.ExecuteCommand(SharedHolder432.Invoke(ResourceStrings2.GetString2(187104), InstanceHolder02.Invoke(rowIndex), ResourceStrings2.GetString2(185115), InstanceHolder02.Invoke(endeks)), CType(EmbeddedData.ReadInt32(31760), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(31764), "", Nothing, "", DefaultOptions.Value)
                            If kontrolsayisi < EmbeddedData.ReadInt32(31768) Then
                                Dim msr As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(185136), CType(EmbeddedData.ReadInt32(31772), MsgBoxStyle), SessionSettings.Value)
                                Return EmbeddedData.ReadInt32(31776) <> 0
                            End If
                        End If

                    Else
                        ' Any early return leaves in place the commands already run for earlier
                        ' rows, since this function does nothing to undo them.
                        Dim msr As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(185173), CType(EmbeddedData.ReadInt32(31780), MsgBoxStyle), SessionSettings.Value)
                        Return EmbeddedData.ReadInt32(31784) <> 0
                    End If

                End If

            Next

            Return EmbeddedData.ReadInt32(31792) <> 0

        Catch ex As Exception
            ' ex.Message is shown as it is, and neither the row index nor the file path is
            ' reported with it.
            Dim msr As MsgBoxResult = MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        Finally
            ' This runs on every path: a normal finish, an early return and an exception, after
            ' which the function ends without a Return and yields False.
            ProtectedHolder125.SetVisible(importProgress, EmbeddedData.ReadInt32(31796) <> 0)
        End Try

    End Function

End Class
