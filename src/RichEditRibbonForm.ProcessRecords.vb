' Fills placeholder fields in the rich edit document with values read from the database.
' ProcessRecords takes the field names from the editor text and loads a template table that says
' where each field's value comes from. For each matching template row, it picks one of four source
' tables by the row's kind and reads one column from that table's first row. Source tables are
' queried lazily and at most once per call, keyed by the form's _documentId or _selectedIndex,
' which must be set beforehand. Each field is then replaced through ReplaceAllText, and two fixed
' markers receive today's date.
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ProcessRecords()

        ' Any exception ends processing without a message, and the replacements already made stay
        ' in the document.
        Try
            Dim fieldNames() As String
            Dim lineTable, detailTable, extraTable, documentTable, templateTable As DataTable
            Dim fieldName As String
            Dim rows() As DataRow
            Dim columnName, formatText, value As String
            Dim row As DataRow
            Dim sourceKind As String

            fieldNames = FindFieldNames(RichEditControl1.Text)
            ' If the template table is empty, the method returns before touching the document, so
            ' even the date markers stay unreplaced.
            templateTable = AppStartup.QueryTable(StringTable.GetString(299409), CType(EmbeddedData.ReadInt32(53632), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(53636))
            If templateTable.Rows.Count = 0 Then Exit Sub

            For Each fieldName In fieldNames
                ' Every occurrence of one fixed string is stripped from the field name and the
                ' string is then appended once, so the filter always ends with exactly one copy of
                ' it.
                rows = templateTable.Select(StringTable.GetString(299482) & fieldName.Replace(StringTable.GetString(35428), "") & StringTable.GetString(35428))
                For Each row In rows
                    ' The value is reset for each row, so an empty column name, a null or missing
                    ' first row, or an unknown kind replaces the field with empty text.
                    value = ""
                    sourceKind = CStr(row(StringTable.GetString(299507)))
                    columnName = CStr(row(StringTable.GetString(299522)))
                    formatText = CStr(row(StringTable.GetString(299537)))
                    If columnName <> "" Then
                        Select Case sourceKind
                            Case StringTable.GetString(299558)
                                ' This table is loaded only for the first row of this kind and
                                ' reused afterwards; it is the only source keyed by _documentId.
                                If IsNothing(documentTable) Then documentTable = AppStartup.QueryTable(StringTable.GetString(299587) & _documentId, CType(EmbeddedData.ReadInt32(53672), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(53676))
                                If documentTable.Rows.Count > 0 Then
                                    If Not IsDBNull(documentTable.Rows(0)(columnName)) Then
                                        ' Formatting applies only when both the format text and
                                        ' the value are non-empty. The format text is wrapped
                                        ' between two fixed pieces to build the composite format
                                        ' for String.Format, with the column value as its only
                                        ' argument.
                                        If formatText <> "" And CStr(documentTable.Rows(0)(columnName)) <> "" Then
                                            value = String.Format(StringTable.GetString(299811) & formatText & StringTable.GetString(299818), documentTable.Rows(0)(columnName))
                                        Else
                                            value = CStr(documentTable.Rows(0)(columnName))
                                        End If
                                    End If
                                End If

                            Case StringTable.GetString(299701)
                                ' The same lazy, first-row pattern applies, keyed by
                                ' _selectedIndex.
                                If IsNothing(detailTable) Then detailTable = AppStartup.QueryTable(StringTable.GetString(299724) & _selectedIndex, CType(EmbeddedData.ReadInt32(53784), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(53788))
                                If detailTable.Rows.Count > 0 Then
                                    If Not IsDBNull(detailTable.Rows(0)(columnName)) Then
                                        If formatText <> "" And CStr(detailTable.Rows(0)(columnName)) <> "" Then
                                            value = String.Format(StringTable.GetString(299811) & formatText & StringTable.GetString(299818), detailTable.Rows(0)(columnName))
                                        Else
                                            value = CStr(detailTable.Rows(0)(columnName))
                                        End If
                                    End If
                                End If

                            Case StringTable.GetString(299821)
                                ' Like detailTable, this is queried once with _selectedIndex and
                                ' only its first row is read.
                                If IsNothing(lineTable) Then lineTable = AppStartup.QueryTable(StringTable.GetString(299842) & _selectedIndex, CType(EmbeddedData.ReadInt32(53848), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(53852))
                                If lineTable.Rows.Count > 0 Then
                                    If Not IsDBNull(lineTable.Rows(0)(columnName)) Then
                                        If formatText <> "" And CStr(lineTable.Rows(0)(columnName)) <> "" Then
                                            value = String.Format(StringTable.GetString(299811) & formatText & StringTable.GetString(299818), lineTable.Rows(0)(columnName))
                                        Else
                                            value = CStr(lineTable.Rows(0)(columnName))
                                        End If
                                    End If
                                End If

                            Case StringTable.GetString(299927)
                                ' This is the last known kind and follows the same lazy pattern as
                                ' the cases above.
                                If IsNothing(extraTable) Then extraTable = AppStartup.QueryTable(StringTable.GetString(299962) & _selectedIndex, CType(EmbeddedData.ReadInt32(53912), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(53916))
                                If extraTable.Rows.Count > 0 Then
                                    If Not IsDBNull(extraTable.Rows(0)(columnName)) Then
                                        If formatText <> "" And CStr(extraTable.Rows(0)(columnName)) <> "" Then
                                            value = String.Format(StringTable.GetString(299811) & formatText & StringTable.GetString(299818), extraTable.Rows(0)(columnName))
                                        Else
                                            value = CStr(extraTable.Rows(0)(columnName))
                                        End If
                                    End If
                                End If

                            Case Else
                                ' An unrecognised kind is shown to the user, and processing
                                ' continues with an empty value.
                                MsgBox(sourceKind, CType(EmbeddedData.ReadInt32(53968), MsgBoxStyle), SessionSettings.Value)
                        End Select
                    End If
                    ' This runs once for each matching template row, so a field with several rows
                    ' is replaced several times.
                    ReplaceAllText(fieldName, value)
                Next
            Next

            ' Now.Date has a midnight time, so CStr yields only the date part.
            ReplaceAllText(StringTable.GetString(300061), CStr(Now.Date))
            ReplaceAllText(StringTable.GetString(300076), CStr(Now.Date))
            ' Only these two locals are reassigned; the other cached tables are simply dropped
            ' when the method returns.
            documentTable = EmptyTableHolder.Value
            templateTable = EmptyTableHolder.Value
        Catch ex As Exception

        End Try
    End Sub
End Class
