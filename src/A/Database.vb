' Settings table reads of A.SettingsForm, through the program's query path.
Namespace Global.A
    Friend NotInheritable Class Database
        Friend Shared Function GetTable(sql As String, kind As SettingTools.TableKind, connectionString As String, timeout As Integer) As DataTable
            Return App.Forms.AppStartup.QueryTable(sql, CType(kind, App.Forms.AccessFlags.DbConnection), connectionString, timeout)
        End Function
    End Class
End Namespace
