Imports DevExpress.XtraEditors.Controls

Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Handler signature (sender, e) that runs the whole export in one pass. It checks the code and
    ''' company inputs, writes one line per matching grid row plus a settings tail, and sends the
    ''' lines to AppStartup.ExecuteCommand. Only if that succeeds does it handle the company step,
    ''' then call PageScraper.ImportRecords and close the form. Each early Exit Sub or validation
    ''' message leaves the form open and skips everything after it.
    ''' </summary>
    Private Sub ExportCheckedRecords(ByVal sender As Object, ByVal e As EventArgs)
        Dim quotedCode As String = Nothing
        Dim checkedList As String = Nothing
        Dim result As Integer
        Dim lines() As String
        Dim recordDate As Date
        Dim rowIndex As Integer
        Dim item As CheckedListBoxItem
        Dim modeText As String = Nothing
        Dim option4Text As String = Nothing
        Dim descriptionText As String = Nothing
        Dim quotedCompany As String = Nothing
        Dim option5Text As String = Nothing
        Dim quotedKey As String = Nothing
        Dim commandText As String = Nothing
        Dim rowValue As String

        ' IIf evaluates both branches before choosing, so CDate always gets either the editor's
        ' DateTime or the StringTable text. The choice depends on how the date editor's text
        ' compares with an empty string.
        recordDate = CDate(IIf(If(StrComp(DateEditRecord.Text, "", If(EmbeddedData.ReadInt32(8056) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8060), 1, 0) = EmbeddedData.ReadInt32(8064), DateEditRecord.DateTime, StringTable.GetString2(18075)))
        ' The code text has every occurrence of the StringTable 35428 string removed and is then
        ' wrapped in that string on both sides. If the stripped text compares one way against
        ' empty, a different StringTable string is used instead. Both branches are built before
        ' IIf picks one.
        quotedCode = CStr(IIf(If(StrComp(Replace(TextEditCode.Text, StringTable.GetString2(35428), ""), "", If(EmbeddedData.ReadInt32(8068) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8072), 1, 0) = EmbeddedData.ReadInt32(8076), StringTable.GetString2(35428) & Replace(TextEditCode.Text, StringTable.GetString2(35428), "") & StringTable.GetString2(35428), StringTable.GetString2(35431)))

        ' Prompts run only for one outcome of comparing the stripped code text with empty. If the
        ' user's answer to either prompt equals the value read from EmbeddedData, the method ends
        ' before anything is written.
        If If(StrComp(Replace(TextEditCode.Text, StringTable.GetString2(35428), ""), "", If(EmbeddedData.ReadInt32(8080) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8084), 1, 0) = EmbeddedData.ReadInt32(8088) Then
            ' IsNumeric tests the stripped code text, not the raw editor text. A code that holds
            ' only the marker characters around digits therefore counts as numeric here.
            If If(IsNumeric(Replace(TextEditCode.Text, StringTable.GetString2(35428), "")), 1, 0) = EmbeddedData.ReadInt32(8092) Then
                If MsgBox(TextEditCode.Text & StringTable.GetString2(35440), CType(EmbeddedData.ReadInt32(8096), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(8100) Then
                    Exit Sub
                End If
            Else
                ' For a non-numeric code, a Mid slice is compared with a fixed StringTable string.
                ' The slice's start and length both come from EmbeddedData, so changing the code
                ' format means checking those positions.
                If If(StrComp(Mid(TextEditCode.Text, EmbeddedData.ReadInt32(8104), EmbeddedData.ReadInt32(8108)), StringTable.GetString2(35567), If(EmbeddedData.ReadInt32(8112) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8116), 1, 0) = EmbeddedData.ReadInt32(8120) Then
                    If MsgBox(TextEditCode.Text & StringTable.GetString2(35572), CType(EmbeddedData.ReadInt32(8124), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(8128) Then
                        Exit Sub
                    End If
                End If
            End If
        End If

        ' Validates the company and key editors as a pair by comparing each with empty. When the
        ' pair fails, the user gets a message and focus moves to the company editor. Nothing is
        ' written or closed in that case.
        If (If(StrComp(TextEditCompany.Text, "", If(EmbeddedData.ReadInt32(8132) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8136), 1, 0) = EmbeddedData.ReadInt32(8140) And StrComp(TextEditKey.Text, "", If(EmbeddedData.ReadInt32(8144) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8148)) Or (StrComp(TextEditCompany.Text, "", If(EmbeddedData.ReadInt32(8152) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8156) And If(StrComp(TextEditKey.Text, "", If(EmbeddedData.ReadInt32(8160) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8164), 1, 0) = EmbeddedData.ReadInt32(8168)) Then
            MsgBox(StringTable.GetString2(35910), CType(EmbeddedData.ReadInt32(8172), MsgBoxStyle), SessionSettings.Value)
            TextEditCompany.Focus()
        Else
            ' The array is indexed by rowIndex, while the grid is read at rowIndex minus an
            ' offset. The ReDim size, loop bounds and offsets must be changed together or the
            ' array and grid indexes fall out of step.
            ReDim lines(GridViewRecords.RowCount + EmbeddedData.ReadInt32(8176))
            For rowIndex = EmbeddedData.ReadInt32(8184) To GridViewRecords.RowCount
                ' Column 35335 decides which of the three line formats a row gets. A row whose
                ' value matches none of the listed strings leaves its array slot Nothing.
                rowValue = GridViewRecords.GetRowCellValue(rowIndex - EmbeddedData.ReadInt32(8188), StringTable.GetString2(35335)).ToString()
                If StrComp(rowValue, StringTable.GetString2(36005), If(EmbeddedData.ReadInt32(8192) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8196) OrElse StrComp(rowValue, StringTable.GetString2(36084), If(EmbeddedData.ReadInt32(8200) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8204) OrElse StrComp(rowValue, StringTable.GetString2(36169), If(EmbeddedData.ReadInt32(8208) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8212) Then
                    ' Three different cell values share this format. Column 29049 is turned into
                    ' one of two StringTable flag strings, and the cell value is closed with the
                    ' 35428 string.
                    lines(rowIndex) = CStr(StringTable.GetString2(36256) & IIf(CBool(GridViewRecords.GetRowCellValue(rowIndex - EmbeddedData.ReadInt32(8224), StringTable.GetString2(29049))), StringTable.GetString2(21258), StringTable.GetString2(21255)) & StringTable.GetString2(36323) & GridViewRecords.GetRowCellValue(rowIndex - EmbeddedData.ReadInt32(8228), StringTable.GetString2(35335)).ToString() & StringTable.GetString2(35428))
                ElseIf StrComp(rowValue, StringTable.GetString2(36350), If(EmbeddedData.ReadInt32(8232) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8236) Then
                    lines(rowIndex) = CStr(StringTable.GetString2(36256) & IIf(CBool(GridViewRecords.GetRowCellValue(rowIndex - EmbeddedData.ReadInt32(8240), StringTable.GetString2(29049))), StringTable.GetString2(21258), StringTable.GetString2(21255)) & StringTable.GetString2(36578) & GridViewRecords.GetRowCellValue(rowIndex - EmbeddedData.ReadInt32(8244), StringTable.GetString2(35335)).ToString() & StringTable.GetString2(35428))
                ElseIf StrComp(rowValue, StringTable.GetString2(36647), If(EmbeddedData.ReadInt32(8248) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8252) Then
                    ' Unlike the two branches above, the flag cell is compared with a Boolean
                    ' rather than converted with CBool. The Boolean is true when the value read
                    ' from EmbeddedData is nonzero.
                    lines(rowIndex) = CStr(StringTable.GetString2(36256) & IIf(GridViewRecords.GetRowCellValue(rowIndex - EmbeddedData.ReadInt32(8256), StringTable.GetString2(29049)) = (EmbeddedData.ReadInt32(8260) <> 0), StringTable.GetString2(21258), StringTable.GetString2(21255)) & StringTable.GetString2(36845) & GridViewRecords.GetRowCellValue(rowIndex - EmbeddedData.ReadInt32(8268), StringTable.GetString2(35335)).ToString() & StringTable.GetString2(35428))
                End If
            Next

            ' Each checked item is prefixed with the 36914 separator, and one more separator is
            ' appended after the loop. For items A and B with separator s this gives "sAsBs". With
            ' nothing checked it is just "s", because Nothing concatenates as empty.
            For Each item In CheckedListBoxSelection.CheckedItems
                checkedList &= StringTable.GetString2(36914) & item.Value
            Next
            checkedList &= StringTable.GetString2(36914)

            ' The filter settings are appended to the element at an index read from EmbeddedData.
            ' If no row filled that slot, &= on Nothing leaves just the settings text. The dates
            ' use CStr, so their format follows the current culture.
            lines(EmbeddedData.ReadInt32(8280)) &= StringTable.GetString2(36917) & CStr(DateEditStart.DateTime) & StringTable.GetString2(36998) & CStr(DateEditEnd.DateTime) & StringTable.GetString2(37029) & quotedCode & StringTable.GetString2(37056) & checkedList & StringTable.GetString2(37083) & IIf(CheckEditOption1.Checked, StringTable.GetString2(21258), StringTable.GetString2(21255)) & StringTable.GetString2(37130) & IIf(CheckEditOption2.Checked, StringTable.GetString2(21258), StringTable.GetString2(21255)) & StringTable.GetString2(37179) & IIf(CheckEditOption3.Checked, StringTable.GetString2(21258), StringTable.GetString2(21255))

            ' The whole lines array, including any Nothing slots, is passed as the batch. A result
            ' below the EmbeddedData threshold only shows a message, and the form stays open.
            result = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(8284), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8288), "", Nothing, StringTable.GetString2(37224), lines)
            If result < EmbeddedData.ReadInt32(8292) Then
                MsgBox(StringTable.GetString2(37243), CType(EmbeddedData.ReadInt32(8296), MsgBoxStyle), SessionSettings.Value)
            Else
                ' The checked list is stored in the shared ExportContext before the company
                ' checks. It therefore persists even when the verification below exits early.
                ExportContext.AuthCredentials.CheckedList = checkedList
                If (If(StrComp(TextEditCompany.Text, "", If(EmbeddedData.ReadInt32(8300) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8304), 1, 0) = EmbeddedData.ReadInt32(8308)) And (If(StrComp(TextEditKey.Text, "", If(EmbeddedData.ReadInt32(8312) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8316), 1, 0) = EmbeddedData.ReadInt32(8320)) Then
                    ' Verification runs only when the editor company or key differs from the
                    ' stored login credentials. Unchanged credentials skip the VerifyCompany round
                    ' trip.
                    If (If(StrComp(TextEditCompany.Text, ExportContext.AuthCredentials.LoginCredentials.CompanyCode, If(EmbeddedData.ReadInt32(8324) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8328), 1, 0) = EmbeddedData.ReadInt32(8332)) Or (If(StrComp(TextEditKey.Text, ExportContext.AuthCredentials.LoginCredentials.CompanyKey, If(EmbeddedData.ReadInt32(8336) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8340), 1, 0) = EmbeddedData.ReadInt32(8344)) Then
                        ' A failed verification is the only exit in this branch. It returns
                        ' without importing or closing, although the records batch has already
                        ' been executed.
                        If If(SiteNoteSync.VerifyCompany(TextEditCompany.Text, TextEditKey.Text), 1, 0) = EmbeddedData.ReadInt32(8348) Then
                            MsgBox(StringTable.GetString2(37320), CType(EmbeddedData.ReadInt32(8352), MsgBoxStyle), SessionSettings.Value)
                            Exit Sub
                        End If
                    End If
                    ' The company is stripped of the 35428 string, while the key goes through
                    ' MessageShower.Encode. The description below has each occurrence doubled
                    ' instead, so each field is handled differently before embedding.
                    quotedCompany = StringTable.GetString2(35428) & Replace(TextEditCompany.Text, StringTable.GetString2(35428), "") & StringTable.GetString2(35428)
                    quotedKey = StringTable.GetString2(35428) & MessageShower.Encode(TextEditKey.Text, StringTable.GetString2(37375)) & StringTable.GetString2(35428)
                    option4Text = CStr(IIf(CheckEditOption4.Checked, StringTable.GetString2(21258), StringTable.GetString2(21255)))
                    descriptionText = Replace(TextEditDescription.Text, StringTable.GetString2(35428), StringTable.GetString2(35428) & StringTable.GetString2(35428))
                    option5Text = CStr(IIf(CheckEditOption5.Checked, StringTable.GetString2(21258), StringTable.GetString2(21255)))
                    ' Only indexes 0 to 4 are mapped. Any other index, such as -1 with no
                    ' selection, leaves modeText Nothing, which concatenates into the command as
                    ' empty text.
                    Select Case RadioGroupMode.SelectedIndex
                        Case 0
                            modeText = StringTable.GetString2(37410)
                        Case 1
                            modeText = StringTable.GetString2(37421)
                        Case 2
                            modeText = StringTable.GetString2(37446)
                        Case 3
                            modeText = StringTable.GetString2(37469)
                        Case 4
                            modeText = StringTable.GetString2(37494)
                    End Select
                    ' When the stored login mode compares a certain way with empty and with the
                    ' newly chosen mode, a fixed command runs first. Its result is overwritten by
                    ' the next ExecuteCommand without being checked.
                    If (If(StrComp(ExportContext.AuthCredentials.LoginCredentials.Mode, "", If(EmbeddedData.ReadInt32(8356) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8360), 1, 0) = EmbeddedData.ReadInt32(8364)) And (If(StrComp(ExportContext.AuthCredentials.LoginCredentials.Mode, modeText, If(EmbeddedData.ReadInt32(8368) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8372), 1, 0) = EmbeddedData.ReadInt32(8376)) Then
                        result = AppStartup.ExecuteCommand(StringTable.GetString2(37515), CType(EmbeddedData.ReadInt32(8380), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8384), "", Nothing, "", DefaultOptions.Value)
                    End If
                    ' Each of the six values appears twice: once in a 36914-separated list and
                    ' once after its own label string. Any change to one field's formatting must
                    ' keep both occurrences aligned.
                    commandText = StringTable.GetString2(37663) & quotedCompany & StringTable.GetString2(36914) & quotedKey & StringTable.GetString2(36914) & modeText & StringTable.GetString2(36914) & option4Text & StringTable.GetString2(36914) & descriptionText & StringTable.GetString2(36914) & option5Text & StringTable.GetString2(38021) & quotedCompany & StringTable.GetString2(38130) & quotedKey & StringTable.GetString2(38145) & modeText & StringTable.GetString2(38172) & option4Text & StringTable.GetString2(38205) & descriptionText & StringTable.GetString2(38244) & option5Text
                    result = AppStartup.ExecuteCommand(commandText, CType(EmbeddedData.ReadInt32(8488), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8492), "", Nothing, "", DefaultOptions.Value)
                    If result < EmbeddedData.ReadInt32(8496) Then
                        MsgBox(StringTable.GetString2(38285), CType(EmbeddedData.ReadInt32(8500), MsgBoxStyle), SessionSettings.Value)
                    Else
                        ExportContext.AuthCredentials.LoginCredentials.CompanyCode = ""
                        ExportContext.AuthCredentials.LoginCredentials.CompanyKey = ""
                    End If
                Else
                    If If(StrComp(ExportContext.AuthCredentials.LoginCredentials.CompanyCode, "", If(EmbeddedData.ReadInt32(8504) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(8508), 1, 0) = EmbeddedData.ReadInt32(8512) Then
                        result = AppStartup.ExecuteCommand(StringTable.GetString2(38326), CType(EmbeddedData.ReadInt32(8516), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8520), "", Nothing, "", DefaultOptions.Value)
                        If result < EmbeddedData.ReadInt32(8524) Then
                            MsgBox(StringTable.GetString2(38391), CType(EmbeddedData.ReadInt32(8528), MsgBoxStyle), SessionSettings.Value)
                        Else
                            ExportContext.AuthCredentials.LoginCredentials.CompanyCode = ""
                            ExportContext.AuthCredentials.LoginCredentials.CompanyKey = ""
                        End If
                    End If
                End If
                ' Reached whether or not the company command succeeded, since the failure messages
                ' above do not exit. Import and close therefore follow any successful records
                ' batch that passes verification.
                PageScraper.ImportRecords()
                Close()
            End If
        End If
    End Sub
End Class
