Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function ExportRecords(reportId As Integer, filter As String, groupCode As String) As Boolean
        Try
            Dim connection As CommandKind.DbConnection
            Dim sourceTable As DataTable
            Dim affected As Integer
            Dim sql As String
            Dim existing As DataTable
            Dim extraValue As String
            Dim value01 As String
            Dim value02 As String
            Dim value03 As String
            Dim value04 As String
            Dim value05 As String
            Dim value06 As String
            Dim value07 As String
            Dim value08 As String
            Dim value09 As String
            Dim value10 As String
            Dim value11 As String
            Dim value12 As String
            Dim value13 As String
            Dim value14 As String
            Dim value15 As String
            Dim value16 As String
            Dim value17 As String
            Dim value18 As String
            Dim value19 As String
            Dim value20 As String
            Dim recordKey As String
            Dim i As Integer

            If groupCode = "KCB" Then
                connection = CType(EmbeddedData.ReadInt32(9540), CommandKind.DbConnection)
            Else
                connection = CType(EmbeddedData.ReadInt32(9544), CommandKind.DbConnection)
            End If

            sourceTable = AppStartup.QueryTable(ResourceStrings2.GetString2(48121) & filter & ResourceStrings2.GetString2(35428), connection, "", EmbeddedData.ReadInt32(9548))

            For i = 0 To sourceTable.Rows.Count - 1
                value02 = "NULL" : value05 = "NULL" : value06 = "NULL" : value07 = "NULL" : value08 = "NULL" : value09 = "NULL" : value10 = "NULL" : value11 = "NULL"
                value12 = "NULL" : value13 = "NULL" : value14 = "NULL" : value15 = "NULL" : value16 = "NULL" : value17 = "NULL" : value18 = "NULL" : value19 = "NULL" : value20 = "NULL"

                value01 = ResourceStrings2.GetString2(35428) & CommandKind.CleanText(Format(sourceTable.Rows(i)(ResourceStrings2.GetString2(48184)), ResourceStrings2.GetString2(19945))) & ResourceStrings2.GetString2(35428)
                value03 = ResourceStrings2.GetString2(35428) & CommandKind.CleanText(Format(sourceTable.Rows(i)(ResourceStrings2.GetString2(48197)), ResourceStrings2.GetString2(19945))) & ResourceStrings2.GetString2(35428)
                value04 = ResourceStrings2.GetString2(35428) & CommandKind.CleanText(Format(sourceTable.Rows(i)(ResourceStrings2.GetString2(48214)), ResourceStrings2.GetString2(19945))) & ResourceStrings2.GetString2(35428)

                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48231)) Is DBNull.Value) = False Then value02 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48231)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48238)) Is DBNull.Value) = False Then value08 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48238)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48263)) Is DBNull.Value) = False Then value05 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48263)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48278)) Is DBNull.Value) = False Then value12 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48278)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48291)) Is DBNull.Value) = False Then value13 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48291)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48304)) Is DBNull.Value) = False Then value10 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48304)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48315)) Is DBNull.Value) = False Then value15 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48315)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48322)) Is DBNull.Value) = False Then value14 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48322)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48343)) Is DBNull.Value) = False Then value06 = ResourceStrings2.GetString2(35428) & CStr(sourceTable.Rows(i)(ResourceStrings2.GetString2(48343))).Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48359)) Is DBNull.Value) = False Then value07 = ResourceStrings2.GetString2(35428) & Replace(sourceTable.Rows(i)(ResourceStrings2.GetString2(48359)), ResourceStrings2.GetString2(21258), ResourceStrings2.GetString2(21255)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48380)) Is DBNull.Value) = False Then value09 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48380)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48403)) Is DBNull.Value) = False Then value11 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48403)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48414)) Is DBNull.Value) = False Then value17 = ResourceStrings2.GetString2(35428) & Replace(sourceTable.Rows(i)(ResourceStrings2.GetString2(48414)), ResourceStrings2.GetString2(21258), ResourceStrings2.GetString2(21255)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48433)) Is DBNull.Value) = False Then value18 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48433)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48446)) Is DBNull.Value) = False Then value19 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48446)) & ResourceStrings2.GetString2(35428)
                If (sourceTable.Rows(i)(ResourceStrings2.GetString2(48465)) Is DBNull.Value) = False Then value20 = ResourceStrings2.GetString2(35428) & sourceTable.Rows(i)(ResourceStrings2.GetString2(48465)) & ResourceStrings2.GetString2(35428)

                recordKey = groupCode & sourceTable.Rows(i)(ResourceStrings2.GetString2(48492))

                existing = AppStartup.QueryTable(ResourceStrings2.GetString2(48501) & reportId & ResourceStrings2.GetString2(48600) & recordKey & ResourceStrings2.GetString2(35428), CType(EmbeddedData.ReadInt32(9648), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(9652))

                If existing.Rows.Count = 0 Then
                    sql = ResourceStrings2.GetString2(48631) & reportId &
                          ResourceStrings2.GetString2(36914) & value01 &
                          ResourceStrings2.GetString2(36914) & value02 &
                          ResourceStrings2.GetString2(36914) & value03 &
                          ResourceStrings2.GetString2(36914) & value04 &
                          ResourceStrings2.GetString2(36914) & value05 &
                          ResourceStrings2.GetString2(36914) & value06 &
                          ResourceStrings2.GetString2(36914) & value07 &
                          ResourceStrings2.GetString2(36914) & value08 &
                          ResourceStrings2.GetString2(36914) & value09 &
                          ResourceStrings2.GetString2(36914) & value10 &
                          ResourceStrings2.GetString2(36914) & value11 &
                          ResourceStrings2.GetString2(36914) & value12 &
                          ResourceStrings2.GetString2(36914) & value13 &
                          ResourceStrings2.GetString2(36914) & value14 &
                          ResourceStrings2.GetString2(36914) & value15 &
                          ResourceStrings2.GetString2(36914) & value16 &
                          ResourceStrings2.GetString2(36914) & value17 &
                          ResourceStrings2.GetString2(36914) & value18 &
                          ResourceStrings2.GetString2(36914) & value19 &
                          ResourceStrings2.GetString2(36914) & value20 &
                          ResourceStrings2.GetString2(36914) & recordKey &
                          ResourceStrings2.GetString2(43269)
                Else
                    sql = ResourceStrings2.GetString2(49183) & value17 &
                          ResourceStrings2.GetString2(49274) & value01 &
                          ResourceStrings2.GetString2(49293) & value02 &
                          ResourceStrings2.GetString2(49308) & value03 &
                          ResourceStrings2.GetString2(49335) & value04 &
                          ResourceStrings2.GetString2(49362) & value05 &
                          ResourceStrings2.GetString2(49391) & value06 &
                          ResourceStrings2.GetString2(49412) & value07 &
                          ResourceStrings2.GetString2(49439) & value08 &
                          ResourceStrings2.GetString2(49472) & value09 &
                          ResourceStrings2.GetString2(49501) & value10 &
                          ResourceStrings2.GetString2(49520) & value11 &
                          ResourceStrings2.GetString2(49539) & value12 &
                          ResourceStrings2.GetString2(49568) & value13 &
                          ResourceStrings2.GetString2(49601) & value14 &
                          ResourceStrings2.GetString2(49620) & value15 &
                          ResourceStrings2.GetString2(49645) & value16 &
                          ResourceStrings2.GetString2(49664) & value20 &
                          ResourceStrings2.GetString2(49695) & value18 &
                          ResourceStrings2.GetString2(49712) & value19 &
                          ResourceStrings2.GetString2(49735) & reportId &
                          ResourceStrings2.GetString2(49766) & recordKey
                End If

                affected = AppStartup.ExecuteCommand(sql, CType(EmbeddedData.ReadInt32(10024), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(10028), "", Nothing, "", DefaultOptions.EmptyParameters)
            Next

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

End Class
