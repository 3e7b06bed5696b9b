Partial Public NotInheritable Class PageScraper

#Region "Public Methods"
    Public Shared Function BindUserGrid(ByVal grid As DevExpress.XtraGrid.GridControl, Optional ByVal id As Integer = 0)
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.ToText(InstanceHolder162.Join(InstanceHolder162.Join(NickelHolder.Concat(NickelHolder.Concat(ResourceStrings2.GetString2(820528), InstanceHolder128.FormatValue(ExportContext.AuthCredentials.CurrentId)), ResourceStrings2.GetString2(820770)), SharedHolder051.Map((id > EmbeddedData.ReadInt32(213564)), NickelHolder.Concat(ResourceStrings2.GetString2(820944), InstanceHolder02.ToText(id)), "")), ResourceStrings2.GetString2(817578))), EmbeddedData.ReadInt32(213568), "", EmbeddedData.ReadInt32(213572))
            InstanceHolder013.Bind(grid, table)
            Return result
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, grid, id, table, result)
            Throw
        End Try
    End Function

    Public Shared Function BindFilteredGrid(ByVal grid As DevExpress.XtraGrid.GridControl, Optional ByVal id As Integer = 0, Optional ByVal secondId As Integer = 0)
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.ToText(InstanceHolder162.Join(InstanceHolder162.Join(InstanceHolder162.Join(InstanceHolder162.Join(NickelHolder.Concat(NickelHolder.Concat(ResourceStrings2.GetString2(820975), InstanceHolder02.ToText(EmbeddedData.ReadInt32(213576))), ResourceStrings2.GetString2(821363)), SharedHolder051.Map((id > EmbeddedData.ReadInt32(213580)), NickelHolder.Concat(ResourceStrings2.GetString2(821386), InstanceHolder02.ToText(id)), "")), ""), SharedHolder051.Map((secondId > EmbeddedData.ReadInt32(213584)), NickelHolder.Concat(ResourceStrings2.GetString2(821409), InstanceHolder02.ToText(secondId)), "")), ResourceStrings2.GetString2(817578))), EmbeddedData.ReadInt32(213588), "", EmbeddedData.ReadInt32(213592))
            InstanceHolder013.Bind(grid, table)
            Return result
        Catch ex As Exception
            ErrorReporter.HandleError(ex, grid, id, secondId, table, result)
            Throw
        End Try
    End Function

    Public Shared Function BindListGrid(ByVal grid As DevExpress.XtraGrid.GridControl, Optional ByVal excludeDeleted As Boolean = False)
        Dim table As DataTable
        Dim result As Object
        Try
            table = AppStartup.QueryTable(DefaultHolder55.ToText(InstanceHolder162.Join(InstanceHolder162.Join(ResourceStrings2.GetString2(61072), SharedHolder051.Map(excludeDeleted, ResourceStrings2.GetString2(821436), "")), ResourceStrings2.GetString2(821477))), EmbeddedData.ReadInt32(213596), "", EmbeddedData.ReadInt32(213600))
            InstanceHolder013.Bind(grid, table)
            Return result
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, grid, excludeDeleted, table, result)
            Throw
        End Try
    End Function

    Public Shared Function GetFileTable(Optional ByVal filter As String = "") As DataTable
        Dim result As DataTable
        Dim table As DataTable
        Dim lastError As Exception
        Try
            Try
                Dim sql As String = ResourceStrings2.GetString2(821635)
                Dim whereClause As String
                If SharedHolder048.Compare(filter, "", EmbeddedData.ReadInt32(213604) <> 0) = EmbeddedData.ReadInt32(213608) Then
                    whereClause = ""
                Else
                    whereClause = NickelHolder.Concat(ResourceStrings2.GetString2(817651), filter)
                End If
                table = AppStartup.QueryTable(TextFormatter.Concat(sql, whereClause, ResourceStrings2.GetString2(821873)), EmbeddedData.ReadInt32(213612), "", EmbeddedData.ReadInt32(213616))
                result = table
            Catch innerEx As Exception
                InstanceHolder252.SetError(innerEx)
                lastError = innerEx
                SharedInstanceHolder121.Reset()
            End Try
            Return result
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, filter, result, table, lastError)
            Throw
        End Try
    End Function
#End Region

End Class
