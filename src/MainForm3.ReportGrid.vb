Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs when the form closes, in a fixed order. It makes two AccessChecker checks, on mainView
    ''' and on detailView, using SelectedLabel. It then makes two TrySendContent calls that share
    ''' their first two keys and carry values taken from modeRadioGroup. A third, state-specific
    ''' send happens only when AxleHolder accepts selectorEdit. Last, it reads a value back for
    ''' targetEdit.
    ''' </summary>
    Private Sub SaveReportOnClose(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        ' Each flag is a stored integer compared with zero, so any nonzero stored value counts as
        ' True.
        Dim canEditMain As Boolean = AccessChecker.Check(Me.mainView, SelectedLabel, EmbeddedData.ReadInt32(121108) <> 0, EmbeddedData.ReadInt32(121112) <> 0)
        Dim canEditDetail As Boolean = AccessChecker.Check(Me.detailView, SelectedLabel, EmbeddedData.ReadInt32(121116) <> 0, EmbeddedData.ReadInt32(121120) <> 0)
        Dim modeSent As Boolean = AppStartup.TrySendContent(StringTable.GetString(17421), StringTable.GetString(17442), StringTable.GetString(434778), InstanceHolder02.Invoke(CInt(SharedInstanceHolder151.Execute(Me.modeRadioGroup))))
        Dim indexSent As Boolean = AppStartup.TrySendContent(StringTable.GetString(17421), StringTable.GetString(17442), StringTable.GetString(434829), InstanceHolder02.Invoke(SingletonHolder16.Execute(Me.modeRadioGroup)))
        Dim result As Boolean = AxleHolder.Execute(Me.selectorEdit)
        If result Then
            ' The third key is made by NickelHolder from a fixed string plus the integer value of
            ' CurrentState, so each state keeps its own entry. RunSelectedAction rebuilds the same
            ' key to fetch this entry back.
            Dim stateSent As Boolean = AppStartup.TrySendContent(StringTable.GetString(17421), StringTable.GetString(17442), NickelHolder.Invoke(StringTable.GetString(434878), InstanceHolder02.Invoke(CInt(CurrentState))), DefaultHolder55.Invoke(SharedHolder32.Execute(Me.selectorEdit)))
        End If
        ' Any exception raised while reading or applying the value is caught and discarded, so it
        ' never leaves this handler.
        Try
            ' The same SharedHolder432 lookup is evaluated twice: once here as the test, and again
            ' on the next line as the value given to targetEdit.
            result = BooleanReader.Invoke(SharedHolder432.Invoke(InstanceHolder0432.Invoke(), StringTable.GetString(434925), SelectedLabel, StringTable.GetString(434938)))
            If result Then SlotHolder005.Execute(Me.targetEdit, SharedHolder432.Invoke(InstanceHolder0432.Invoke(), StringTable.GetString(434925), SelectedLabel, StringTable.GetString(434938)))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RunSelectedAction(ByVal sender As Object, ByVal e As EventArgs)
        ' Offsets of CurrentState from a stored base decide the path. Offsets 0, 4 and 5 refresh
        ' selectorEdit's source and restore its saved entry; every other offset rebuilds the grid.
        Select Case CInt(CurrentState) - EmbeddedData.ReadInt32(121124)
            Case 0, 4, 5
                ExportCurrentTable()
                ' Fetches the entry stored under the state-specific key written by
                ' SaveReportOnClose. The current selectorEdit value is passed alongside it.
                ProtectedHolder3.Execute(Me.selectorEdit, AppStartup.FetchContent(StringTable.GetString(17421), StringTable.GetString(17442), NickelHolder.Invoke(StringTable.GetString(434878), InstanceHolder02.Invoke(CInt(CurrentState))), DefaultHolder55.Invoke(SharedHolder32.Execute(Me.selectorEdit))))
                ' The popup opens only when comparing the selected text with the empty string
                ' gives the stored expected result.
                If SharedHolder048.Invoke(PhotoHolder080.Execute(SharedHolder32.Execute(Me.selectorEdit)), "", EmbeddedData.ReadInt32(121128) <> 0) = EmbeddedData.ReadInt32(121132) Then
                    PopupOpener.Execute(Me.selectorEdit)
                End If
            Case Else
                BuildReport()
        End Select
    End Sub

    Private Sub ExportCurrentTable()
        Dim table As DataTable
        Dim query As String
        ' Each If(..., 1, 0) turns an equality with CurrentState into 0 or 1 so it can be compared
        ' with a stored integer. And, not AndAlso, evaluates all three tests, and the export runs
        ' unless all three match.
        If Not ((If(CInt(CurrentState) = EmbeddedData.ReadInt32(121136), 1, 0) = EmbeddedData.ReadInt32(121140)) And (If(CInt(CurrentState) = EmbeddedData.ReadInt32(121144), 1, 0) = EmbeddedData.ReadInt32(121148)) And (If(CInt(CurrentState) = EmbeddedData.ReadInt32(121152), 1, 0) = EmbeddedData.ReadInt32(121156))) Then
            query = StringTable.GetString(434965)
            table = AppStartup.QueryTable(query, CType(EmbeddedData.ReadInt32(121160), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(121164))
            ' ProtectedInstanceHolder060 is called on selectorEdit for each of the three steps.
            ' The queried table and then the same fixed string are handed to its result.
            Cedar.Execute(ProtectedInstanceHolder060.Execute(Me.selectorEdit), table)
            DiagnosticLevels.Execute(ProtectedInstanceHolder060.Execute(Me.selectorEdit), StringTable.GetString(60493))
            InstanceHolder163.Execute(ProtectedInstanceHolder060.Execute(Me.selectorEdit), StringTable.GetString(60493))
        End If
    End Sub

    Private Sub BuildReport()
        Dim table As DataTable
        Dim parts As String()
        Dim query As String
        Dim filter As String
        Dim index As Integer
        Dim labelTable As DataTable
        Dim labels As String
        Dim rowIndex As Integer
        Dim separators As Char()
        Dim lastIndex As Integer
        Dim state As AccessMode
        Dim lastRow As Integer
        Dim isMatch As Boolean

        filter = ""
        ' When the selector text passes this comparison with the empty string, filter stays empty.
        ' Otherwise it is built part by part from the split text.
        isMatch = PopoverHost.Invoke(SharedHolder32.Execute(Me.selectorEdit), "", EmbeddedData.ReadInt32(121168) <> 0)
        If isMatch Then
            filter = ""
        Else
            Dim selectedText As String = PhotoHolder080.Execute(SharedHolder32.Execute(Me.selectorEdit))
            separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(121172))
            ' The separator array has a stored length, and one of its slots is set from a stored
            ' character code.
            separators(EmbeddedData.ReadInt32(121176)) = ChrW(EmbeddedData.ReadInt32(121180))
            parts = InstanceHolder773.Execute(selectedText, separators)
            Dim firstIndex As Integer = EmbeddedData.ReadInt32(121184)
            ' The loop upper bound is the part count minus a stored offset, and it steps by a
            ' stored amount.
            lastIndex = StringArrayHelper.GetLength(parts) - EmbeddedData.ReadInt32(121188)
            For index = firstIndex To lastIndex Step EmbeddedData.ReadInt32(121204)
                ' Each part goes through TypeHolder106 and is wrapped on both sides by the same
                ' fixed string. Whether string 36914 is put before it depends on how the filter
                ' accumulated so far compares with the empty string.
                filter = DefaultHolder55.Invoke(DecimalBoxer.Invoke(filter, InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(filter, "", EmbeddedData.ReadInt32(121192) <> 0) = EmbeddedData.ReadInt32(121196), 1, 0) = EmbeddedData.ReadInt32(121200), StringTable.GetString(36914), ""), StringTable.GetString(35428)), TypeHolder106.Execute(parts(index))), StringTable.GetString(35428))))
            Next
        End If
        ' A filter that passes this test is placed between two fixed strings. Otherwise the whole
        ' filter is replaced by a fixed clause.
        isMatch = If(SharedHolder048.Invoke(filter, "", EmbeddedData.ReadInt32(121208) <> 0) = EmbeddedData.ReadInt32(121212), 1, 0) = EmbeddedData.ReadInt32(121216)
        If isMatch Then
            filter = TextFormatter.Invoke(StringTable.GetString(435119), filter, StringTable.GetString(43269))
        Else
            filter = StringTable.GetString(356112)
        End If

        ' The state offset picks the query template. Offsets 1, 2, 3, 4 and 6 replace filter with
        ' a fixed string, so the selector-derived filter reaches the query only for offsets 0 and
        ' 5.
        Select Case CInt(CurrentState) - EmbeddedData.ReadInt32(121220)
            Case 6
                filter = StringTable.GetString(435166)
                query = TextFormatter.Invoke(StringTable.GetString(435227), filter, StringTable.GetString(436025))
            Case 0
                query = TextFormatter.Invoke(StringTable.GetString(435227), filter, StringTable.GetString(436025))
            Case 1
                filter = StringTable.GetString(436068)
                query = TextFormatter.Invoke(StringTable.GetString(436179), filter, StringTable.GetString(436025))
            Case 2
                filter = StringTable.GetString(436927)
                query = TextFormatter.Invoke(StringTable.GetString(436179), filter, StringTable.GetString(436025))
            Case 3
                filter = StringTable.GetString(437083)
                query = TextFormatter.Invoke(StringTable.GetString(436179), filter, StringTable.GetString(436025))
            Case 4
                filter = StringTable.GetString(437102)
                query = TextFormatter.Invoke(StringTable.GetString(437121), filter, StringTable.GetString(443387))
                ' Offsets 4 and 5 both hand detailView to reportGrid before the query runs.
                SharedHolder140.Execute(Me.reportGrid, Me.detailView)
            Case 5
                query = TextFormatter.Invoke(StringTable.GetString(443434), filter, StringTable.GetString(443387))
                SharedHolder140.Execute(Me.reportGrid, Me.detailView)
        End Select

        table = AppStartup.QueryTable(query, CType(EmbeddedData.ReadInt32(121224), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(121228))
        state = CurrentState
        ' When the state equals the stored value, the result is shown as two linked tables.
        ' Otherwise the table goes straight to reportGrid.
        isMatch = CInt(state) = EmbeddedData.ReadInt32(121232)
        If isMatch Then
            ' The first table is named before it is handed to BuildDataSet.
            ProtectedHolder132.Execute(table, StringTable.GetString(449394))
            labels = ""
            Dim firstRow As Integer = EmbeddedData.ReadInt32(121236)
            ' The row loop runs from a stored start to the row count minus a stored offset.
            lastRow = PhotoHolder117.Execute(SharedInstanceHolder062.Execute(table)) - EmbeddedData.ReadInt32(121240)
            For rowIndex = firstRow To lastRow Step EmbeddedData.ReadInt32(121256)
                ' Collects the column named by string 16747 from each row. The same column name is
                ' later passed to BuildDataSet to link the two tables.
                labels = DefaultHolder55.Invoke(DecimalBoxer.Invoke(labels, InstanceHolder162.Invoke(SharedHolder051.Map(If(SharedHolder048.Invoke(labels, "", EmbeddedData.ReadInt32(121244) <> 0) = EmbeddedData.ReadInt32(121248), 1, 0) = EmbeddedData.ReadInt32(121252), StringTable.GetString(36914), ""), SingletonHolder32.Execute(ColumnAccessor.Execute(SharedInstanceHolder062.Execute(table), rowIndex), StringTable.GetString(16747)))))
            Next
            ' The second query uses a clause made from the collected values. If the labels fail
            ' the empty-string test, it uses a fixed clause instead.
            labelTable = AppStartup.QueryTable(DefaultHolder55.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(StringTable.GetString(449421), SharedHolder051.Map(If(SharedHolder048.Invoke(labels, "", EmbeddedData.ReadInt32(121260) <> 0) = EmbeddedData.ReadInt32(121264), 1, 0) = EmbeddedData.ReadInt32(121268), TextFormatter.Invoke(StringTable.GetString(449729), labels, StringTable.GetString(43269)), StringTable.GetString(449764))), StringTable.GetString(436025))), CType(EmbeddedData.ReadInt32(121272), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(121276))
            ProtectedHolder132.Execute(labelTable, StringTable.GetString(449799))
            ' BuildDataSet receives both tables, three names and the grid with its view, all in
            ' one call.
            Dim ds As DataSet = AccessFlags.BuildDataSet(CType(EmbeddedData.ReadInt32(121280), AccessFlags.ImportMode), table, labelTable, StringTable.GetString(16747), StringTable.GetString(85495), StringTable.GetString(449824), Me.reportGrid, Me.reportGridView)
        Else
            InstanceHolder013.Execute(Me.reportGrid, table)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the report only when QuartzHolder returns False for the identity of the object read
    ''' from selectorEdit.
    ''' </summary>
    Private Sub BuildReportIfPending(ByVal sender As Object, ByVal e As EventArgs)
        If Not QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(ObjectReader.Execute(Me.selectorEdit))) Then
            BuildReport()
        End If
    End Sub

    Private Sub HandleKeyPreview(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs)
    End Sub

    Private Sub HandleFormActivated(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
