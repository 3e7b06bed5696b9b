Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.ServiceModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports DevExpress.XtraSpreadsheet.Commands

Partial Public NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Read by HandleStatusToggle and ProcessRecords, which join it with a stored suffix to build
    ''' the text they write to the notifier; neither method assigns it.
    ''' </summary>
    Private _fileName As String
    ''' <summary>
    ''' Set by ProcessRecords from the first row of its count query, and only when that query
    ''' returns more rows than a stored threshold; otherwise it keeps its previous value.
    ''' </summary>
    Public _recordCount As Integer

    ''' <summary>
    ''' Looks up the visit for the current record. If the row count matches the expected count, it
    ''' inserts a visit and shows the active image. Otherwise it shows the passive image and writes
    ''' a note. Any exception is passed on to the caller.
    ''' </summary>
    Private Function TrySave() As Boolean
        ' The note is appended and the label cleared before any lookup, so both happen even when
        ' the method returns early just below.
        AppendNote(StringTable.GetString2(456083))
        InstanceHolder332.Assign(noteLabel, "")

        Try
            ' When this flag is set, both database calls are skipped and the method returns a
            ' fixed stored boolean at once.
            Dim result = PhotoHolder046.GetValue()
            If result Then Return EmbeddedData.ReadInt32(126116) <> 0

            ' The query text puts the current record id between two stored fragments, so the
            ' lookup covers only that record.
            Dim ziyaretDT = AppStartup.QueryTable(TextFormatter.Combine(StringTable.GetString2(456168), DocumentFormatEnum.AuthCredentials.RecordId, StringTable.GetString2(35428)), CType(EmbeddedData.ReadInt32(126120), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(126124))

            ' The insert runs only when the row count equals one stored value; any other count,
            ' including zero, falls through to the passive branch.
            If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(ziyaretDT)) = EmbeddedData.ReadInt32(126128) Then
                ' The array alternates six stored text fragments with five copies of the record
                ' id, and Cobalt.Build turns it into the command text. Each slot index is read
                ' from embedded data, so adding a piece needs a new index read in the same order.
                Dim ziyaretFields() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(126132))
                ziyaretFields(EmbeddedData.ReadInt32(126136)) = StringTable.GetString2(456416)
                ziyaretFields(EmbeddedData.ReadInt32(126140)) = DocumentFormatEnum.AuthCredentials.RecordId
                ziyaretFields(EmbeddedData.ReadInt32(126144)) = StringTable.GetString2(456600)
                ziyaretFields(EmbeddedData.ReadInt32(126148)) = DocumentFormatEnum.AuthCredentials.RecordId
                ziyaretFields(EmbeddedData.ReadInt32(126152)) = StringTable.GetString2(456808)
                ziyaretFields(EmbeddedData.ReadInt32(126156)) = DocumentFormatEnum.AuthCredentials.RecordId
                ziyaretFields(EmbeddedData.ReadInt32(126160)) = StringTable.GetString2(457056)
                ziyaretFields(EmbeddedData.ReadInt32(126164)) = DocumentFormatEnum.AuthCredentials.RecordId
                ziyaretFields(EmbeddedData.ReadInt32(126168)) = StringTable.GetString2(457334)
                ziyaretFields(EmbeddedData.ReadInt32(126172)) = DocumentFormatEnum.AuthCredentials.RecordId
                ziyaretFields(EmbeddedData.ReadInt32(126176)) = StringTable.GetString2(457528)
                ' The command runs on a connection chosen by casting a stored value to
                ' DbConnection and passes no parameters, because the record id is already written
                ' into the command text.
                Dim ziyaretID As Integer = AppStartup.ExecuteCommand(Cobalt.Build(ziyaretFields), CType(EmbeddedData.ReadInt32(126180), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(126184), "", Nothing, "", DefaultOptions.NoParameters)
                ' The active image is set only after ExecuteCommand returns, so if it throws, the
                ' image stays as it was.
                Orchid.SetImage(NotifierContext.Current, AppResources.Aktif)
                Return EmbeddedData.ReadInt32(126188) <> 0
            End If

            Orchid.SetImage(NotifierContext.Current, AppResources.Pasif)
            ' The message takes a column from the first row of the lookup, cuts it with two stored
            ' bounds, and wraps it between two stored fragments.
            ProtectedInstanceHolder063.Write(NotifierContext.Current, TextFormatter.Combine(StringTable.GetString2(457541), FieldReader.Read(PhotoHolder080.Extract(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(ziyaretDT), EmbeddedData.ReadInt32(126192)), StringTable.GetString2(457584))), EmbeddedData.ReadInt32(126196), EmbeddedData.ReadInt32(126200)), StringTable.GetString2(457611)))
            ' The flag is read again here. Control only reaches this line when its first read was
            ' false.
            Return PhotoHolder046.GetValue()

        Catch ex As Exception
            Throw
        End Try

    End Function

    ''' <summary>
    ''' Any error is shown in a critical message box instead of being passed on, so the event source
    ''' never sees an exception.
    ''' </summary>
    Private Sub HandleStatusToggle(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try

            With Me
                .AppendNote(StringTable.GetString2(457666))

                ' The editor text is compared with DefaultStatus using a stored option, and the
                ' result is matched against a stored value. On a match, the editor is reset and
                ' the handler leaves before refreshing the view.
                If If(SharedHolder048.Compare(SlotHolder141.ToText(TypeHolder104.GetValue(serviceStatusEdit)), DocumentFormatEnum.DefaultStatus, EmbeddedData.ReadInt32(126208) <> 0) = EmbeddedData.ReadInt32(126212), 1, 0) = EmbeddedData.ReadInt32(126216) Then
                    SingletonHolder49.SetValue(serviceStatusEdit, DocumentFormatEnum.DefaultStatus)
                    Exit Sub
                End If

                Dim yapilanislerDetay = NickelHolder.Join(_fileName, StringTable.GetString2(457739))

                ' The write happens only when the notifier state matches a stored value. The text
                ' is cut to a stored cap or to its own length, chosen by comparing its length with
                ' a stored threshold.
                If If(QuartzHolder.IsReady(NotifierContext.Current), 1, 0) = EmbeddedData.ReadInt32(126220) Then ProtectedInstanceHolder063.Write(NotifierContext.Current, StringSlicer.Slice(SharedHolder151.Normalize(yapilanislerDetay), EmbeddedData.ReadInt32(126224), InstanceHolder70.Convert2(SharedHolder051.Map(ProtectedHolder97.GetLength(yapilanislerDetay) > EmbeddedData.ReadInt32(126228), EmbeddedData.ReadInt32(126232), ProtectedHolder97.GetLength(yapilanislerDetay)))))

                UpdateView(EmbeddedData.ReadInt32(126236))
            End With

        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

    ''' <summary>
    ''' TrySave's result picks the step timer's interval and decides whether the follow-up command
    ''' runs.
    ''' </summary>
    Private Sub ProcessRecords()
        AppendNote(StringTable.GetString2(457762))
        ' TrySave is not wrapped in a Try, so an exception from it skips every step below and
        ' reaches this method's caller.
        Dim kontrol = TrySave()

        If If(kontrol, 1, 0) = EmbeddedData.ReadInt32(126240) Then

            ' On this path only the step indicator moves; no note, command or count update
            ' follows.
            ProtectedInstanceHolder037.SetPosition(stepIndicator, EmbeddedData.ReadInt32(126244))
        Else

            ' The interval depends on IsEnabled first, then on whether the named file exists in
            ' the directory.
            ProtectedInstanceHolder037.SetPosition(stepIndicator, InstanceHolder70.Convert2(SharedHolder051.Map(AccessFlags.IsEnabled(), EmbeddedData.ReadInt32(126248), ObjectIdentityProvider.Unwrap(SharedHolder051.Map(AccessFlags.FileExists(NickelHolder.Join(InstanceHolder0432.GetDirectory(), StringTable.GetString2(453620))), EmbeddedData.ReadInt32(126252), EmbeddedData.ReadInt32(126256))))))

            Dim notePath = NickelHolder.Join(_fileName, StringTable.GetString2(457835))
            ' [Step] is set before the notifier write and the database calls, so the new status is
            ' kept even if a later call throws.
            [Step] = CType(EmbeddedData.ReadInt32(126260), PageScraper.CellStatus)

            If If(QuartzHolder.IsReady(NotifierContext.Current), 1, 0) = EmbeddedData.ReadInt32(126264) Then ProtectedInstanceHolder063.Write(NotifierContext.Current, StringSlicer.Slice(SharedHolder151.Normalize(notePath), EmbeddedData.ReadInt32(126268), InstanceHolder70.Convert2(SharedHolder051.Map(ProtectedHolder97.GetLength(notePath) > EmbeddedData.ReadInt32(126272), EmbeddedData.ReadInt32(126276), ProtectedHolder97.GetLength(notePath)))))

            ' The fixed stored command runs before the count query. Its connection is chosen by
            ' the same cast pattern as in TrySave.
            Dim etkilenen As Integer = AppStartup.ExecuteCommand(StringTable.GetString2(457894), CType(EmbeddedData.ReadInt32(126280), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(126284), "", Nothing, "", DefaultOptions.NoParameters)

            Dim _SnrSender = AppStartup.QueryTable(StringTable.GetString2(458092), CType(EmbeddedData.ReadInt32(126288), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(126292))

            If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(_SnrSender)) > EmbeddedData.ReadInt32(126296) Then
                _recordCount = InstanceHolder70.Convert2(PrintSettings.GetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(_SnrSender), EmbeddedData.ReadInt32(126300)), EmbeddedData.ReadInt32(126304)))
            End If

            ' Notify runs on this branch whether or not _recordCount was updated.
            ResultNotifier.Notify(Me)
        End If
    End Sub

End Class
