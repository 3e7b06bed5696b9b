Imports DevExpress.XtraEditors

Partial Public NotInheritable Class PageScraper

    Public Shared Function ExecuteProcedure(paraRowIDItemComboField As Object, _
                                        Optional paraIncludeChooseAllItem As Boolean = True, _
                                        Optional paraSewingPointTableRowID As Integer = -1, _
                                        Optional paraSewingShiftTableRowID As Integer = -1, _
                                        Optional paraDormitoryTableIDI As Boolean = False, _
                                        Optional paraNotIncludeResignStaff As Boolean = False, _
                                        Optional paraWhereCondition As String = "", _
                                        Optional paraApplyDateTimePeriod As Boolean = False) As Object
        Dim lTable As DataTable
        Dim lSqlParam As String = ""
        Dim lSqlWhere As String = ""
        Dim lSql As String
        Dim lRow As DataRow
        Dim lArgs As Object()

        If paraSewingPointTableRowID > EmbeddedData.ReadInt32(214272) And paraSewingShiftTableRowID > EmbeddedData.ReadInt32(214276) Then
            ' The point ID and the shift ID each appear twice, interleaved with fixed text. A
            ' further piece is appended only when paraDormitoryTableIDI is true; otherwise an
            ' empty string is appended.
            lSqlParam = DefaultHolder55.Invoke(InstanceHolder162.Invoke( _
                NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke( _
                NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke(NickelHolder.Invoke( _
                    StringTable.GetString(826893), InstanceHolder02.Invoke(paraSewingPointTableRowID)), _
                    StringTable.GetString(826982)), _
                    InstanceHolder02.Invoke(paraSewingShiftTableRowID)), _
                    StringTable.GetString(826991)), _
                    InstanceHolder02.Invoke(paraSewingPointTableRowID)), _
                    StringTable.GetString(826982)), _
                    InstanceHolder02.Invoke(paraSewingShiftTableRowID)), _
                    StringTable.GetString(18070)), _
                SharedHolder051.Invoke(paraDormitoryTableIDI, StringTable.GetString(827102), "")))
        End If

        ' paraWhereCondition is compared with the empty string, and the outcome is tested against
        ' embedded values. When the test passes, the caller's condition is wrapped between two
        ' fixed strings; otherwise no filter text is added.
        If If(SharedHolder048.Invoke(paraWhereCondition, "", EmbeddedData.ReadInt32(214280) <> 0) = EmbeddedData.ReadInt32(214284), 1, 0) = EmbeddedData.ReadInt32(214288) Then
            lSqlWhere = TextFormatter.Invoke(StringTable.GetString(827161), paraWhereCondition, StringTable.GetString(827503))
        Else
            lSqlWhere = ""
        End If

        lSql = DefaultHolder55.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke( _
                    StringTable.GetString(827510), _
                    SharedHolder051.Invoke(paraNotIncludeResignStaff, StringTable.GetString(827910), StringTable.GetString(827975))), _
                StringTable.GetString(828016)), _
                SharedHolder051.Invoke(If(SharedHolder048.Invoke(lSqlParam, "", EmbeddedData.ReadInt32(214292) <> 0) = EmbeddedData.ReadInt32(214296), 1, 0) = EmbeddedData.ReadInt32(214300), lSqlParam, StringTable.GetString(828029))), _
                lSqlWhere), _
                StringTable.GetString(828072)))

        ' The connection is chosen by casting an embedded integer to AccessFlags.DbConnection, and
        ' the query goes through AppStartup.QueryTable.
        lTable = AppStartup.QueryTable(lSql, CType(EmbeddedData.ReadInt32(214304), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(214308))

        If paraApplyDateTimePeriod Then
            lRow = RowCreator.Apply(lTable)
            RowFieldSetter.Apply(lRow, StringTable.GetString(18382), StringTable.GetString(96991))
            RowFieldSetter.Apply(lRow, StringTable.GetString(19811), StringTable.GetString(386165))
            RowCollectionAdder.Apply(SharedInstanceHolder062.Apply(lTable), lRow, EmbeddedData.ReadInt32(214312))
            lRow = RowCreator.Apply(lTable)
            RowFieldSetter.Apply(lRow, StringTable.GetString(18382), StringTable.GetString(828107))
            RowFieldSetter.Apply(lRow, StringTable.GetString(19811), StringTable.GetString(386322))
            RowCollectionAdder.Apply(SharedInstanceHolder062.Apply(lTable), lRow, EmbeddedData.ReadInt32(214316))
            lRow = RowCreator.Apply(lTable)
            RowFieldSetter.Apply(lRow, StringTable.GetString(18382), StringTable.GetString(505607))
            RowFieldSetter.Apply(lRow, StringTable.GetString(19811), StringTable.GetString(386537))
            RowCollectionAdder.Apply(SharedInstanceHolder062.Apply(lTable), lRow, EmbeddedData.ReadInt32(214320))
        End If

        ' The same named property is read late-bound from the passed control three times. Each
        ' read gets one member call: the first receives the table, and the next two receive the
        ' column names that the extra rows filled.
        Dim lTarget1 As Object = InstanceHolder101.Invoke(paraRowIDItemComboField, Nothing, StringTable.GetString(826690), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(214324)), Nothing, Nothing, DefaultBinder.Empty)
        Dim lMemberName1 As String = StringTable.GetString(826711)
        lArgs = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(214328))
        lArgs(EmbeddedData.ReadInt32(214332)) = lTable
        TypeHolder03.Invoke(lTarget1, Nothing, lMemberName1, lArgs, Nothing, Nothing, EmbeddedData.ReadInt32(214336) <> 0, EmbeddedData.ReadInt32(214340) <> 0)

        Dim lTarget2 As Object = InstanceHolder101.Invoke(paraRowIDItemComboField, Nothing, StringTable.GetString(826690), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(214344)), Nothing, Nothing, DefaultBinder.Empty)
        Dim lMemberName2 As String = StringTable.GetString(826732)
        lArgs = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(214348))
        lArgs(EmbeddedData.ReadInt32(214352)) = StringTable.GetString(18382)
        TypeHolder03.Invoke(lTarget2, Nothing, lMemberName2, lArgs, Nothing, Nothing, EmbeddedData.ReadInt32(214356) <> 0, EmbeddedData.ReadInt32(214360) <> 0)

        Dim lTarget3 As Object = InstanceHolder101.Invoke(paraRowIDItemComboField, Nothing, StringTable.GetString(826690), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(214364)), Nothing, Nothing, DefaultBinder.Empty)
        Dim lMemberName3 As String = StringTable.GetString(826755)
        lArgs = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(214368))
        ' This column name matches the second field set on each extra row.
        lArgs(EmbeddedData.ReadInt32(214372)) = StringTable.GetString(19811)
        TypeHolder03.Invoke(lTarget3, Nothing, lMemberName3, lArgs, Nothing, Nothing, EmbeddedData.ReadInt32(214376) <> 0, EmbeddedData.ReadInt32(214380) <> 0)
    End Function

    ''' <summary>
    ''' Hàm thực hiện add dữ liệu vào bảng cho SearchLookupEdit
    ''' </summary>
    Public Shared Function BindLookUpData(ByVal paraItemEdit As DevExpress.XtraEditors.SearchLookUpEdit, Optional paraIncludeChooseAllItem As Boolean = False) As Object
        Dim IDTable As DataTable
        Dim lSql As String

        ' The extra fragment is inserted between the fixed head and tail only when
        ' paraIncludeChooseAllItem is true; otherwise an empty string goes in its place.
        lSql = DefaultHolder55.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke( _
                    StringTable.GetString(828112), _
                    SharedHolder051.Invoke(paraIncludeChooseAllItem, StringTable.GetString(493072), "")), _
                StringTable.GetString(828072)))

        ' This uses the same QueryTable call pattern as ExecuteProcedure, with its own embedded
        ' connection value.
        IDTable = AppStartup.QueryTable(lSql, CType(EmbeddedData.ReadInt32(214444), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(214448))

        ' The object obtained from the edit through SharedHolder131 receives the table and then
        ' two column names. These are the same two names ExecuteProcedure binds, so both binders
        ' expect result sets with those columns.
        InstanceHolder453.Apply(SharedHolder131.Apply(paraItemEdit), IDTable)
        TargetHost.Apply(SharedHolder131.Apply(paraItemEdit), StringTable.GetString(18382))
        ColumnFormatSetter.Apply(SharedHolder131.Apply(paraItemEdit), StringTable.GetString(19811))
    End Function

    Public Shared Function BindFilteredLookUpData(ByVal paraItemEdit As DevExpress.XtraEditors.SearchLookUpEdit, Optional paraIncludeChooseAllItem As Boolean = True, Optional paraWhereCondition As String = "") As Object
        Dim IDTable As DataTable
        Dim lSqlParam As String = ""
        Dim lSqlWhere As String = ""
        Dim lSql As String

        ' The SQL shape is the same as in BindLookUpData, but with different fixed text and a
        ' different optional fragment. That fragment is included only when
        ' paraIncludeChooseAllItem is true, which is also the default here.
        lSql = DefaultHolder55.Invoke(InstanceHolder162.Invoke(InstanceHolder162.Invoke( _
                    StringTable.GetString(828564), _
                    SharedHolder051.Invoke(paraIncludeChooseAllItem, StringTable.GetString(828645), "")), _
                StringTable.GetString(498419)))

        IDTable = AppStartup.QueryTable(lSql, CType(EmbeddedData.ReadInt32(214452), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(214456))

        InstanceHolder453.Apply(SharedHolder131.Apply(paraItemEdit), IDTable)
        ' Two column names different from those in BindLookUpData are bound here, so the query
        ' text above must return columns with these names.
        TargetHost.Apply(SharedHolder131.Apply(paraItemEdit), StringTable.GetString(20649))
        ColumnFormatSetter.Apply(SharedHolder131.Apply(paraItemEdit), StringTable.GetString(27514))
    End Function

    Public Shared Function RunGuarded(paraKey As String, paraValue As String, Optional paraArgs As String() = Nothing, Optional paraError As Exception = Nothing) As Object
        ' The call forwards to AccessFlags.RunGuarded, always passing the District and Area
        ' credentials, together with the caller's key, value, arguments and error object.
        Dim lResult As Boolean = AccessFlags.RunGuarded(paraKey, paraValue, DocumentFormatEnum.AuthCredentials.District, DocumentFormatEnum.AuthCredentials.Area, paraArgs, paraError)
    End Function

    Public Shared Function QueryIntValue(paraFirstValue As Integer, paraSecondValue As Integer) As Integer
        Dim lTable As DataTable
        Dim functionReturnValue As Integer

        ' The query text interleaves the two integers with fixed strings in the order: first
        ' value, separator text, second value.
        lTable = AppStartup.QueryTable(SharedHolder432.Invoke(StringTable.GetString(828674), InstanceHolder02.Invoke(paraFirstValue), StringTable.GetString(120604), InstanceHolder02.Invoke(paraSecondValue)), _
                                       CType(EmbeddedData.ReadInt32(214460), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(214464))

        ' A value read from the table's row collection is compared with an embedded number; this
        ' is the same accessor that yields the collection rows are added to in ExecuteProcedure.
        ' Only on a match is a cell read from a row and column given by embedded indexes, then
        ' converted to Integer.
        If PhotoHolder117.Apply(SharedInstanceHolder062.Apply(lTable)) = EmbeddedData.ReadInt32(214468) Then
            functionReturnValue = InstanceHolder70.Invoke(PrintSettings.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(lTable), EmbeddedData.ReadInt32(214472)), EmbeddedData.ReadInt32(214476)))
        Else
            ' When the check fails, a fixed fallback from embedded data is returned instead of a
            ' queried value, so callers cannot tell a fallback from a stored value equal to it.
            functionReturnValue = EmbeddedData.ReadInt32(214480)
        End If

        Return functionReturnValue
    End Function

End Class
