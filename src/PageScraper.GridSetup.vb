Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Partial Public NotInheritable Class PageScraper
    Public Overloads Shared Function ValidateGridRows(ByVal grid As DevExpress.XtraVerticalGrid.VGridControl, ByVal recordNo As Integer, Optional ByVal mode As String = "S", Optional ByVal referenceNo As Integer = 0) As Boolean
        Dim result As Boolean
        Dim table As DataTable
        Dim buffer As String
        Dim affected As Integer
        Try
            table = CType(grid.DataSource, DataTable)
            buffer = ""
            For Each row As DevExpress.XtraVerticalGrid.Rows.BaseRow In grid.Rows
                If Convert.ToString(table.AsEnumerable().ElementAtOrDefault(EmbeddedData.ReadInt32(214100)).Item(row.Properties.FieldName)) <> "" Then
                    affected = AppStartup.ExecuteCommand(StringTable.GetString2(825869) & recordNo & StringTable.GetString2(336847) & row.Properties.FieldName & StringTable.GetString2(361012) & StringTable.GetString2(761389) & StringTable.GetString2(826001) & recordNo & StringTable.GetString2(36914) & row.Properties.FieldName & StringTable.GetString2(42852) & CommandKind.FormatValue(table.AsEnumerable().ElementAtOrDefault(EmbeddedData.ReadInt32(214116)).Item(row.Properties.FieldName)) & StringTable.GetString2(62809) & IIf(referenceNo > EmbeddedData.ReadInt32(214120), referenceNo, StringTable.GetString2(35431)) & StringTable.GetString2(43269) & StringTable.GetString2(490544) & StringTable.GetString2(361308) & StringTable.GetString2(761389) & StringTable.GetString2(826163) & CommandKind.FormatValue(table.AsEnumerable().ElementAtOrDefault(EmbeddedData.ReadInt32(214124)).Item(row.Properties.FieldName)) & StringTable.GetString2(107896) & recordNo & IIf(referenceNo > EmbeddedData.ReadInt32(214128), StringTable.GetString2(336874) & referenceNo, "") & StringTable.GetString2(336847) & row.Properties.FieldName & StringTable.GetString2(490544), CType(EmbeddedData.ReadInt32(214132), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(214136), "", Nothing, "")
                Else
                    affected = AppStartup.ExecuteCommand(StringTable.GetString2(826256) & recordNo & IIf(referenceNo > EmbeddedData.ReadInt32(214140), StringTable.GetString2(336874) & referenceNo, "") & StringTable.GetString2(336847) & row.Properties.FieldName, CType(EmbeddedData.ReadInt32(214144), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(214148), "", Nothing, "")
                End If
            Next
            result = EmbeddedData.ReadInt32(214156) <> 0
        Catch ex As Exception
            result = EmbeddedData.ReadInt32(214160) <> 0
        End Try
        Return result
    End Function
    Public Shared Function IsKindValid(ByVal kind As ItemKind) As Boolean
        Dim result As Boolean
        result = CStr(ExportContext.AuthCredentials.Permissions) Like StringTable.GetString2(36914) & CInt(kind) & StringTable.GetString2(36914)
        Return result
    End Function
    Public Shared Function ApplyGridSettings(ByVal grid As Object, Optional ByVal recordNo As Integer = 0) As Object
        Dim table As DataTable
        Dim args As Object()
        table = AppStartup.QueryTable(StringTable.GetString2(826353) & IIf(recordNo > EmbeddedData.ReadInt32(214168), StringTable.GetString2(122180) & recordNo, "") & StringTable.GetString2(826657), CType(EmbeddedData.ReadInt32(214172), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(214176))
        Dim firstTarget As Object = CallByName(grid, StringTable.GetString2(826690), CallType.Get, New Object(EmbeddedData.ReadInt32(214180) - 1) {})
        args = New Object(EmbeddedData.ReadInt32(214184) - 1) {}
        args(EmbeddedData.ReadInt32(214188)) = table
        CallByName(firstTarget, StringTable.GetString2(826711), CallType.Set, args)
        Dim secondTarget As Object = CallByName(grid, StringTable.GetString2(826690), CallType.Get, New Object(EmbeddedData.ReadInt32(214200) - 1) {})
        args = New Object(EmbeddedData.ReadInt32(214204) - 1) {}
        args(EmbeddedData.ReadInt32(214208)) = StringTable.GetString2(16747)
        CallByName(secondTarget, StringTable.GetString2(826732), CallType.Set, args)
        Dim thirdTarget As Object = CallByName(grid, StringTable.GetString2(826690), CallType.Get, New Object(EmbeddedData.ReadInt32(214220) - 1) {})
        args = New Object(EmbeddedData.ReadInt32(214224) - 1) {}
        args(EmbeddedData.ReadInt32(214228)) = StringTable.GetString2(275322)
        CallByName(thirdTarget, StringTable.GetString2(826755), CallType.Set, args)
        Return grid
    End Function
    Public Shared Function ConfigureLookUpEdit(ByVal editor As SearchLookUpEdit, ByVal level As SiteNoteSync.Severity) As Object
        Dim table As DataTable
        table = AppStartup.QueryTable(StringTable.GetString2(42073) & CInt(level) & StringTable.GetString2(42176), CType(EmbeddedData.ReadInt32(214240), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(214244))
        If table.Rows.Count = EmbeddedData.ReadInt32(214248) Then
            Select Case SiteNoteSync.SyncMasterData(level)
                Case True
                    table = AppStartup.QueryTable(StringTable.GetString2(42073) & CInt(level) & StringTable.GetString2(42176), CType(EmbeddedData.ReadInt32(214252), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(214256))
                    If table.Rows.Count = EmbeddedData.ReadInt32(214260) Then MsgBox(StringTable.GetString2(826782) & IIf(CInt(level) = EmbeddedData.ReadInt32(214264), StringTable.GetString2(826817), StringTable.GetString2(130095)) & StringTable.GetString2(826840), CType(EmbeddedData.ReadInt32(214268), MsgBoxStyle))
            End Select
        End If
        editor.Properties.DataSource = table
        editor.Properties.DisplayMember = StringTable.GetString2(89925)
        editor.Properties.ValueMember = StringTable.GetString2(21345)
        Return editor
    End Function
End Class
