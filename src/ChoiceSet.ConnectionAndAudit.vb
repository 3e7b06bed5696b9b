Partial Public NotInheritable Class ChoiceSet
    Private Shared Function TryRunCommand(ByVal fieldName As String, Optional ByVal tableName As String = "Şantiye", Optional ByVal flag As Boolean = False) As Boolean
        Dim result As Integer
        Try
            result = AppStartup.ExecuteCommand(DefaultHolder55.ToText(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(NickelHolder.Append(NickelHolder.Append(NickelHolder.Append(NickelHolder.Append(NickelHolder.Append(NickelHolder.Append(StringTable.GetString(692848), fieldName), StringTable.GetString(692971)), tableName), StringTable.GetString(693002)), fieldName), StringTable.GetString(522671)), SharedHolder051.Map(flag, StringTable.GetString(21258), StringTable.GetString(21255))), StringTable.GetString(42852)), tableName), StringTable.GetString(457528))), CType(EmbeddedData.ReadInt32(157168), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(157172), "", Nothing, "", DefaultOptions.Value)
            If (result < EmbeddedData.ReadInt32(157176)) Then
                Return (EmbeddedData.ReadInt32(157180) <> 0)
            End If
            Return (EmbeddedData.ReadInt32(157184) <> 0)
        Catch ex As Exception
            InstanceHolder252.SetError(ex)
            SharedInstanceHolder121.Reset()
        End Try
    End Function

    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Public Shared Function CheckConnection(ByVal connection As AccessFlags.DbConnection) As Boolean
        Dim count As Integer
        Dim message As String
        Try
            If (If(AccessFlags.IsAvailable(InstanceHolder128.FormatValue(connection), DocumentFormatEnum.Standard), 1, 0) = EmbeddedData.ReadInt32(157188)) Then
                If (If(AccessFlags.Open(InstanceHolder128.FormatValue(connection), StringTable.GetString(99199), "", DocumentFormatEnum.Standard, StringTable.GetString(200947)), 1, 0) = EmbeddedData.ReadInt32(157192)) Then
                    Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(693148), CType(EmbeddedData.ReadInt32(157196), MsgBoxStyle), SessionSettings.Value)
                    DialogHost.EndSession()
                End If
            Else
                Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(693148), CType(EmbeddedData.ReadInt32(157200), MsgBoxStyle), SessionSettings.Value)
                DialogHost.EndSession()
            End If
            Return (EmbeddedData.ReadInt32(157204) <> 0)
        Catch ex As Exception
            InstanceHolder252.SetError(ex)
            SharedInstanceHolder121.Reset()
            Return (EmbeddedData.ReadInt32(157208) <> 0)
        End Try
    End Function

    Private Shared Function SaveAuditRecord(ByVal value As String, ByVal tableName As String, ByVal connection As AccessFlags.DbConnection) As Boolean
        Dim table As DataTable
        Dim record As String
        Dim affected As Integer
        Dim commands As String()
        Try
            commands = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(157212))
            record = SharedHolder432.Join(StringTable.GetString(693199), tableName, StringTable.GetString(139984), value)
            table = AppStartup.QueryTable(TextFormatter.Concat(StringTable.GetString(693206), tableName, StringTable.GetString(35428)), CType(EmbeddedData.ReadInt32(157216), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(157220))
            If (PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(157224)) Then
                Dim isSame As Boolean = PopoverHost.Matches(SingletonHolder32.GetField(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(157228)), StringTable.GetString(693394)), record, EmbeddedData.ReadInt32(157232) <> 0)
                If (isSame = True) Then
                    Return (EmbeddedData.ReadInt32(157236) <> 0)
                End If
                commands(EmbeddedData.ReadInt32(157240)) = DefaultHolder55.ToText(InstanceHolder162.Append(NickelHolder.Append(NickelHolder.Append(StringTable.GetString(535794), tableName), StringTable.GetString(693403)), PrintSettings.GetField(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(157244)), EmbeddedData.ReadInt32(157248))))
            End If
            commands(EmbeddedData.ReadInt32(157252)) = Cobalt.Join(New String() {StringTable.GetString(535794), tableName, StringTable.GetString(693438), record, StringTable.GetString(693471), value, StringTable.GetString(43269)})
            affected = AppStartup.ExecuteCommand("", connection, "", EmbeddedData.ReadInt32(157288), "", Nothing, StringTable.GetString(693520), commands)
            If (If(affected < EmbeddedData.ReadInt32(157292), 1, 0) = EmbeddedData.ReadInt32(157296)) Then
                Return (EmbeddedData.ReadInt32(157300) <> 0)
            End If
        Catch ex As Exception
            InstanceHolder252.SetError(ex)
            SharedInstanceHolder121.Reset()
        End Try
    End Function
End Class
