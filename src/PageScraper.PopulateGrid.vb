' Builds the editor rows of a vertical grid from a metadata query and binds them to a one-row
' DataTable holding one record's values. The first loop reads one metadata row per field, giving
' its caption, field name and kind. For each it adds an EditorRow and a DataColumn with the same
' name, and the kind decides the editor and column type. The second loop runs one value query per
' field, using recordID and, when positive, filterID, and fills the single row. That row is bound
' last.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows

Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' The passed-in editor items are shared by every row of their kind, and tblName is joined into
    ''' the metadata query text.
    ''' </summary>
    Public Shared Function PopulateGrid(vg As VGridControl, recordID As Integer, txtID As RepositoryItemTextEdit, chk As RepositoryItemCheckEdit, combo As RepositoryItemComboBox, txt As RepositoryItemTextEdit, dtTarih As RepositoryItemDateEdit, Optional tblName As String = "S", Optional filterID As Integer = 0) As Object
        Try

            Dim SonuclarDT As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(820201) & tblName & ResourceStrings2.GetString2(55441), CommandKind.DbConnection.Main, "", 0)
            Dim dt As New DataTable
            ' Clearing first means a repeated call replaces the rows instead of appending to them.
            vg.Rows.Clear()
            For index = 0 To SonuclarDT.Rows.Count - 1 Step 1

                Dim satir As New EditorRow
                satir.Properties.Caption = CStr(SonuclarDT.Rows(index)(ResourceStrings2.GetString2(20632)))
                satir.Properties.FieldName = CStr(SonuclarDT.Rows(index)(ResourceStrings2.GetString2(54745)))
                satir.Appearance.TextOptions.HAlignment = HorzAlignment.Near
                ' The column takes the row's field name, so binding links each grid row to its
                ' column. A kind matching no Case keeps the default editor and column type.
                Dim kolon As New DataColumn
                Select Case SonuclarDT.Rows(index)(ResourceStrings2.GetString2(54823)).ToString

                    Case ResourceStrings2.GetString2(55472)
                        satir.Properties.RowEdit = txtID
                        kolon.DataType = Type.GetType(ResourceStrings2.GetString2(52755))
                    Case ResourceStrings2.GetString2(56891)
                        satir.Properties.RowEdit = txt
                        kolon.DataType = Type.GetType(ResourceStrings2.GetString2(425437))
                    Case ResourceStrings2.GetString2(56953)
                        ' Each field of this kind gets its own combo, filled from a lookup query
                        ' keyed by its field name. DisableTextEditor limits input to the listed
                        ' items.
                        Dim comboDT As DataTable = AppStartup.QueryTable(CStr(ResourceStrings2.GetString2(820318) & SonuclarDT.Rows(index)(ResourceStrings2.GetString2(54745))), CommandKind.DbConnection.Main, "", 0)
                        Dim cmb As New RepositoryItemComboBox
                        cmb.TextEditStyle = TextEditStyles.DisableTextEditor
                        For i = 0 To comboDT.Rows.Count - 1 Step 1
                            cmb.Items.Add(comboDT.Rows(i)(ResourceStrings2.GetString2(20632)))
                        Next
                        satir.Properties.RowEdit = cmb
                        kolon.DataType = Type.GetType(ResourceStrings2.GetString2(52755))
                    Case ResourceStrings2.GetString2(56985)
                        satir.Properties.RowEdit = dtTarih
                        kolon.DataType = Type.GetType(ResourceStrings2.GetString2(425466))
                    Case ResourceStrings2.GetString2(56921)
                        satir.Properties.RowEdit = chk
                        kolon.DataType = Type.GetType(ResourceStrings2.GetString2(425497))
                End Select
                kolon.ColumnName = CStr(SonuclarDT.Rows(index)(ResourceStrings2.GetString2(54745)))
                dt.Columns.Add(kolon)
                satir.Properties.ReadOnly = False
                satir.Properties.AllowEdit = True
                vg.Rows.Add(satir)

            Next

            ' Only one record is built, so the grid shows a single column of values.
            Dim r As DataRow = dt.NewRow
            For index = 0 To SonuclarDT.Rows.Count - 1 Step 1
                ' The filter fragment is added only when filterID > 0, so filterID 0 leaves it
                ' out.
                Dim degerDT As DataTable = AppStartup.QueryTable(CStr(ResourceStrings2.GetString2(820427) & CStr(recordID) & IIf(filterID > 0, ResourceStrings2.GetString2(336874) & CStr(filterID), "") & ResourceStrings2.GetString2(336847) & SonuclarDT.Rows(index)(ResourceStrings2.GetString2(54745))), CommandKind.DbConnection.Main, "", 0)
                ' A value is set only for exactly one result row with non-empty text. Zero or
                ' several rows leave the field DBNull.
                If degerDT.Rows.Count = 1 Then
                    If degerDT.Rows(0)(ResourceStrings2.GetString2(733523)).ToString <> "" Then
                        ' For the kind edited with txt, the text goes through CDbl, so non-numeric
                        ' text throws and reaches the Catch.
                        If SonuclarDT.Rows(index)(ResourceStrings2.GetString2(54823)).ToString = ResourceStrings2.GetString2(56891) Then
                            r(SonuclarDT.Rows(index)(ResourceStrings2.GetString2(54745)).ToString) = CDbl(degerDT.Rows(0)(ResourceStrings2.GetString2(733523)).ToString)
                        Else
                            r(SonuclarDT.Rows(index)(ResourceStrings2.GetString2(54745)).ToString) = degerDT.Rows(0)(ResourceStrings2.GetString2(733523)).ToString
                        End If
                    End If
                End If
            Next
            dt.Rows.Add(r)

            ' Binding comes last, once all columns and the row exist.
            vg.DataSource = dt
        Catch ex As Exception
            ' Errors are passed on to the caller, and DataSource may be left unset.
            If Debugger.IsAttached Then Debugger.Break()
            ' A bare Throw keeps the original stack trace.
            Throw
        End Try
    End Function


End Class
