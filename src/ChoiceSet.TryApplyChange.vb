Partial Public NotInheritable Class ChoiceSet

    ''' <summary>
    ''' Returns a flag read from embedded data, with False as the fallback: the result is False if
    ''' any step throws, because the catch leaves Result at its initial value.
    ''' </summary>
    Public Shared Function TryApplyChange(ByVal dbName As String, ByVal dbSQLFileName As String, ByVal dbPathFileName As String, ByVal connectionName As String) As Boolean
        Dim Result As Boolean = False
        Dim sqlscripts() As String
        ' The array is sized from embedded data, and both generated scripts are stored in it at
        ' embedded-data indexes.
        sqlscripts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(157988))

        Try
            Dim QueryControl As DataTable
            Dim parts() As String

            ' Runs a query whose text wraps dbName between two resource strings; the number of
            ' rows it returns decides whether any scripts are run.
            QueryControl = AppStartup.QueryTable(TextFormatter.Concat(ResourceStrings2.GetString2(696159), dbName, ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(157992), CommandKind.DbConnection), connectionName, EmbeddedData.ReadInt32(157996))
            ' The scripts are built and run only when the row count matches the embedded value;
            ' otherwise control goes straight to the final assignment.
            If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(QueryControl)) = EmbeddedData.ReadInt32(158000) Then
                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(158008))
                parts(EmbeddedData.ReadInt32(158012)) = ResourceStrings2.GetString2(696286)
                parts(EmbeddedData.ReadInt32(158016)) = dbName
                parts(EmbeddedData.ReadInt32(158020)) = ResourceStrings2.GetString2(696315)
                parts(EmbeddedData.ReadInt32(158024)) = dbSQLFileName
                parts(EmbeddedData.ReadInt32(158028)) = ResourceStrings2.GetString2(696352)
                ' The first script places dbName and dbSQLFileName between resource-string
                ' fragments in a fixed order.
                sqlscripts(EmbeddedData.ReadInt32(158004)) = Cobalt.Concat(parts)

                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(158036))
                parts(EmbeddedData.ReadInt32(158040)) = ResourceStrings2.GetString2(696490)
                parts(EmbeddedData.ReadInt32(158044)) = dbName
                parts(EmbeddedData.ReadInt32(158048)) = ResourceStrings2.GetString2(696585)
                parts(EmbeddedData.ReadInt32(158052)) = dbPathFileName
                parts(EmbeddedData.ReadInt32(158056)) = ResourceStrings2.GetString2(35428)
                ' The second script combines dbName and dbPathFileName the same way.
                sqlscripts(EmbeddedData.ReadInt32(158032)) = Cobalt.Concat(parts)

                ' Each command's integer result is compared with a threshold, and a result below
                ' it returns at once, so the second script runs only after the first passes.
                Dim kontrolt1 As Integer = AppStartup.ExecuteCommand(sqlscripts(EmbeddedData.ReadInt32(158060)), CType(EmbeddedData.ReadInt32(158064), CommandKind.DbConnection), connectionName, EmbeddedData.ReadInt32(158068), "", Nothing, ResourceStrings2.GetString2(696620), DefaultOptions.Parameters)
                If kontrolt1 < EmbeddedData.ReadInt32(158072) Then
                    Return EmbeddedData.ReadInt32(158076) <> 0
                End If

                kontrolt1 = AppStartup.ExecuteCommand(sqlscripts(EmbeddedData.ReadInt32(158080)), CType(EmbeddedData.ReadInt32(158084), CommandKind.DbConnection), connectionName, EmbeddedData.ReadInt32(158088), "", Nothing, ResourceStrings2.GetString2(696620), DefaultOptions.Parameters)
                If kontrolt1 < EmbeddedData.ReadInt32(158092) Then
                    Return EmbeddedData.ReadInt32(158096) <> 0
                End If

                ' After both scripts run, the same query is repeated to check the row count again.
                QueryControl = AppStartup.QueryTable(TextFormatter.Concat(ResourceStrings2.GetString2(696159), dbName, ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(158100), CommandKind.DbConnection), connectionName, EmbeddedData.ReadInt32(158104))
                If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(QueryControl)) = EmbeddedData.ReadInt32(158108) Then
                    Return EmbeddedData.ReadInt32(158112) <> 0
                End If
            End If
            ' Reached when the first count does not match, or when every check above passes.
            Result = EmbeddedData.ReadInt32(158116) <> 0
        Catch ex As Exception
        End Try

        Return Result
    End Function
End Class
