' Database administration on the shared connection: connection strings, existence checks, backup, restore and update runs.
Imports System.Data.SqlClient

Public NotInheritable Class DataAccess2

    Public Shared Function GetConnectionString(database As String, Optional kind As CommandKind.DbConnection = CommandKind.DbConnection.Main) As String
        Return New SqlConnectionStringBuilder(ExportContext.ConnectionString) With {.InitialCatalog = database}.ConnectionString
    End Function

    Public Shared Function GetSetting(code As String, Optional kind As CommandKind.DbConnection = CommandKind.DbConnection.Main) As String
        Return Interaction.GetSetting(Application.ProductName, kind.ToString(), code, "")
    End Function

    Public Shared Function IsLocalServer(server As String) As Boolean
        Dim host As String = Split(Convert.ToString(server), "\")(0).Trim()
        For Each name As String In {".", "(local)", "localhost", "127.0.0.1", Environment.MachineName}
            If String.Equals(host, name, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function

    Public Shared Function HasAccess(permission As Object) As Boolean
        Return ExportContext.Holds(Convert.ToString(permission))
    End Function

    Public Shared Function Exists(database As String, connectionString As String) As Boolean
        Return CommandKind.IsAvailable(database, connectionString)
    End Function

    Public Shared Function Prepare(database As String, connectionString As String, Optional mode As CommandKind.ImportMode = CommandKind.ImportMode.Normal) As Boolean
        Return CommandKind.Open(database, "", "", connectionString)
    End Function

    Public Shared Function Prepare(mode As CommandKind.ImportMode, form As Form) As Boolean
        form.CreateControl()
        Return True
    End Function

    Public Shared Function CheckStatus(Optional mode As CommandKind.ImportMode = CommandKind.ImportMode.Normal) As Boolean
        Return CommandKind.Open(New SqlConnectionStringBuilder(ExportContext.ConnectionString).InitialCatalog, "", "", ExportContext.ConnectionString)
    End Function

    Public Shared Function RunImport(mode As CommandKind.ImportMode, database As String, fileName As String, Optional init As Boolean = False, Optional timeout As Integer = 0, Optional name As String = "", Optional description As String = "") As Boolean
        Return Run(ExportContext.ConnectionString, "BACKUP DATABASE @database TO DISK = @file WITH NAME = @name, DESCRIPTION = @description" & If(init, ", INIT", ""), timeout,
                   "@database", database, "@file", If(fileName = "", database & ".bak", fileName), "@name", name, "@description", description)
    End Function

    ''' <summary>Restores database from the backup file on server, the instance ImportForm's ServerConnectionForm confirmed, through the caller's connection string signed in as userKey/passwordKey.</summary>
    Public Shared Function Transfer(database As String, server As String, fileName As String, userKey As String, passwordKey As String, connectionString As String, Optional mode As CommandKind.ImportMode = CommandKind.ImportMode.Normal) As Boolean
        Dim target As New SqlConnectionStringBuilder(connectionString) With {.DataSource = server, .InitialCatalog = "master", .IntegratedSecurity = False, .UserID = userKey, .Password = passwordKey}
        Return Run(target.ConnectionString, "RESTORE DATABASE @database FROM DISK = @file WITH REPLACE", 0, "@database", database, "@file", fileName)
    End Function

    Public Shared Function Validate(mode As CommandKind.ImportMode, fileName As String, Optional recordId As Integer = 0) As Boolean
        Return Run(ExportContext.ConnectionString, "USE master; RESTORE DATABASE @database FROM DISK = @file WITH REPLACE", 0, "@database", New SqlConnectionStringBuilder(ExportContext.ConnectionString).InitialCatalog, "@file", fileName)
    End Function

    Public Shared Function RunUpdate(mode As CommandKind.ImportMode, database As String, fileName As String, Optional init As Boolean = False, Optional timeout As Integer = 0, Optional name As String = "", Optional description As String = "") As Boolean
        Return RunImport(mode, database, fileName, init, timeout, name, description)
    End Function

    Public Shared Function Execute(mode As CommandKind.ImportMode, setting As Object) As Boolean
        Try
            CommandKind.ExecuteNonQuery(Convert.ToString(setting), ExportContext.ConnectionString, 0)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Shared Function Run(connectionString As String, sql As String, timeout As Integer, ParamArray values As String()) As Boolean
        Try
            Using connection As New SqlConnection(connectionString), command As New SqlCommand(sql, connection)
                command.CommandTimeout = timeout
                For i As Integer = 0 To values.Length - 2 Step 2
                    command.Parameters.AddWithValue(values(i), If(values(i + 1), ""))
                Next
                connection.Open()
                command.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
