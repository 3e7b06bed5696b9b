' Lets the user work through the rows of RecordsView: toggling a checked column on every row,
' sending the focused row to ImportItem, and importing the next row that qualifies. Two grid
' columns carry the shared state. ShowMessage writes a message and checked state into them, and
' SendFocusedRowClick and ProcessPendingRows read them back to decide which row qualifies.
' RunPendingRowsClick must set SelectedChoice before calling ProcessPendingRows, because that
' method branches on it.
Partial Public NotInheritable Class MainForm2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Treats the button caption as the toggle state: each branch writes one constant into the
    ''' checked column of every row, then swaps the caption to the other string.
    ''' </summary>
    Private Sub ToggleSelectionClick(sender As Object, e As EventArgs)
        Dim i As Integer, j As Integer
        Try
            Dim caption As String = ProtectedInstanceHolder071.Apply(SelectionButton)
            ' If the caption matches neither string-table entry, neither branch runs, so no row
            ' and no caption changes.
            If SharedHolder048.Invoke(caption, StringTable.GetString2(110503), EmbeddedData.ReadInt32(134056) <> 0) = EmbeddedData.ReadInt32(134060) Then
                ' The loop's start, end offset and step all come from EmbeddedData, so its range
                ' follows those values rather than a fixed 0 to count-1.
                For i = EmbeddedData.ReadInt32(134064) To RowCounter.Apply(RecordsView) - EmbeddedData.ReadInt32(134068) Step EmbeddedData.ReadInt32(134076)
                    SessionTokens.Apply(RecordsView, i, StringTable.GetString2(112392), EmbeddedData.ReadInt32(134072))
                Next
                SharedHolder53.Apply(SelectionButton, StringTable.GetString2(473544))
            ElseIf SharedHolder048.Invoke(caption, StringTable.GetString2(473544), EmbeddedData.ReadInt32(134080) <> 0) = EmbeddedData.ReadInt32(134084) Then
                For j = EmbeddedData.ReadInt32(134088) To RowCounter.Apply(RecordsView) - EmbeddedData.ReadInt32(134092) Step EmbeddedData.ReadInt32(134100)
                    SessionTokens.Apply(RecordsView, j, StringTable.GetString2(112392), EmbeddedData.ReadInt32(134096))
                Next
                SharedHolder53.Apply(SelectionButton, StringTable.GetString2(110503))
            End If
        Catch ex As Exception
            ' Both loop counters go to the reporter so a failure can be traced to its row; the
            ' exception is then rethrown to the caller.
            ExceptionReporter.Report(ex, Me, sender, e, i, j)
            Throw
        End Try
    End Sub

    Private Sub ResetButtonClick(sender As Object, e As EventArgs)
        Try
            Dim allowed As Boolean = AccessChecker.HasAccess(RecordsView, "")
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub SendFocusedRowClick(sender As Object, e As EventArgs)
        Try
            ' Tests the focused row with the same column keys that ProcessPendingRows tests for
            ' each row: the message column compared against an empty string, and the checked
            ' column.
            If PhotoHolder073.Invoke(SharedHolder792.Invoke(SharedHolder048.Invoke(PhotoHolder080.Apply(ProtectedInstanceHolder026.Apply(RecordsView, StringTable.GetString2(473024))), "", EmbeddedData.ReadInt32(134104) <> 0) = EmbeddedData.ReadInt32(134108), Hazel.Invoke(ProtectedInstanceHolder026.Apply(RecordsView, StringTable.GetString2(112392)), EmbeddedData.ReadInt32(134112) <> 0, EmbeddedData.ReadInt32(134116) <> 0))) Then
                SharedInstanceHolder059.Apply(ProgressPanel, EmbeddedData.ReadInt32(134120) <> 0)
                AppendLogEntry(SharedHolder432.Invoke(StringTable.GetString2(474351), PhotoHolder080.Apply(ProtectedInstanceHolder026.Apply(RecordsView, StringTable.GetString2(16747))), StringTable.GetString2(474356), PhotoHolder080.Apply(ProtectedInstanceHolder026.Apply(RecordsView, StringTable.GetString2(85726)))))
                ' The array length and each slot index come from EmbeddedData; the filled array is
                ' passed through Cobalt to DefaultHolder03.
                Dim parts As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(134124))
                parts(EmbeddedData.ReadInt32(134128)) = Atoll.Invoke(ThistleHolder.Invoke())
                parts(EmbeddedData.ReadInt32(134132)) = StringTable.GetString2(474421)
                parts(EmbeddedData.ReadInt32(134136)) = PhotoHolder080.Apply(ProtectedInstanceHolder026.Apply(RecordsView, StringTable.GetString2(16747)))
                parts(EmbeddedData.ReadInt32(134140)) = StringTable.GetString2(474356)
                parts(EmbeddedData.ReadInt32(134144)) = PhotoHolder080.Apply(ProtectedInstanceHolder026.Apply(RecordsView, StringTable.GetString2(85726)))
                parts(EmbeddedData.ReadInt32(134148)) = StringTable.GetString2(20604)
                DefaultHolder03.Invoke(Cobalt.Invoke(parts))
                DefaultHolder03.Invoke(StringTable.GetString2(474432))
                ' The import runs on the focused row's handle, with one DefaultHolder03 call
                ' before it and one after.
                ImportItem(RowHandleReader.Apply(RecordsView), CType(EmbeddedData.ReadInt32(134152), ExportContext.Choice))
                DefaultHolder03.Invoke(StringTable.GetString2(474453))
            End If
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub RunPendingRowsClick(sender As Object, e As EventArgs)
        Try
            SharedInstanceHolder059.Apply(ProgressPanel, EmbeddedData.ReadInt32(134156) <> 0)
            ' SelectedChoice must be set here, because ProcessPendingRows chooses its branch from
            ' it.
            SelectedChoice = CType(EmbeddedData.ReadInt32(134160), ExportContext.Choice)
            ProcessPendingRows(EmbeddedData.ReadInt32(134164) <> 0)
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' When rowIndex equals the EmbeddedData sentinel, the target row is found by matching
    ''' CurrentRecord.Id. The message and checked state are then written into the same two columns
    ''' the other handlers read.
    ''' </summary>
    Public Sub ShowMessage(message As String, checkedState As Boolean, Optional rowIndex As Integer = -1)
        Dim row As Integer, i As Integer
        Try
            row = rowIndex
            If row = EmbeddedData.ReadInt32(134168) Then
                For i = EmbeddedData.ReadInt32(134172) To RowCounter.Apply(RecordsView) - EmbeddedData.ReadInt32(134176) Step EmbeddedData.ReadInt32(134180)
                    ' The first row whose id column matches CurrentRecord.Id wins. If none
                    ' matches, row keeps the sentinel value and the check below decides whether
                    ' anything is written.
                    If SharedHolder872.Invoke(PhotoHolder080.Apply(NettleHolder.Apply(RecordsView, i, StringTable.GetString2(16747)))) = CurrentRecord.Id Then
                        row = i
                        Exit For
                    End If
                Next
            End If
            ' Rows not above this EmbeddedData bound are left untouched.
            If row > EmbeddedData.ReadInt32(134184) Then
                SessionTokens.Apply(RecordsView, row, StringTable.GetString2(473024), message)
                SessionTokens.Apply(RecordsView, row, StringTable.GetString2(112392), checkedState)
            End If
        Catch ex As Exception
            ExceptionReporter.ReportState(ex, Me, message, checkedState, rowIndex, row, i)
            Throw
        End Try
    End Sub

    Public Sub ProcessPendingRows(Optional runCycle As Boolean = True)
        Dim i As Integer
        Try
            If Not ShowWarnings Then
                ' CurrentRecord is cleared before a new row is chosen, so ShowMessage's id lookup
                ' does not reuse the previous record.
                CurrentRecord = Nothing
                ' SelectedChoice is offset by an EmbeddedData value. Case 1 does nothing, and any
                ' value other than 0 or 1 also falls through without action.
                Select Case CInt(SelectedChoice) - EmbeddedData.ReadInt32(134188)
                    Case 1
                    Case 0
                        For i = EmbeddedData.ReadInt32(134192) To RowCounter.Apply(RecordsView) - EmbeddedData.ReadInt32(134196) Step EmbeddedData.ReadInt32(134220)
                            ' A row qualifies on its checked column combined with its message
                            ' column compared against an empty string.
                            If PhotoHolder073.Invoke(SharedHolder792.Invoke(Hazel.Invoke(NettleHolder.Apply(RecordsView, i, StringTable.GetString2(112392)), EmbeddedData.ReadInt32(134200) <> 0, EmbeddedData.ReadInt32(134204) <> 0), SharedHolder048.Invoke(PhotoHolder080.Apply(NettleHolder.Apply(RecordsView, i, StringTable.GetString2(473024))), "", EmbeddedData.ReadInt32(134208) <> 0) = EmbeddedData.ReadInt32(134212))) Then
                                If runCycle Then RunScheduledCycle()
                                ImportItem(i, CType(EmbeddedData.ReadInt32(134216), ExportContext.Choice))
                                ' Leaving the Select after the first qualifying row means each
                                ' call imports at most one row and skips the message box below.
                                Exit Select
                            End If
                        Next
                        ' Reached only when the loop finds no qualifying row.
                        MessageBoxHelper.ShowMessage(StringTable.GetString2(474470), CType(EmbeddedData.ReadInt32(134224), MsgBoxStyle), SessionSettings.Value)
                End Select
            End If
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, runCycle, i)
            Throw
        End Try
    End Sub
End Class
