Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub HandleFormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

        Dim r As Integer
        Dim lastError As Exception = Nothing

        Try

            Dim sent As Boolean = AppStartup.TrySendContent(StringTable.GetString(17421), StringTable.GetString(17442), StringTable.GetString(17455), Xeric.Invoke(SlotHolder101.GetValue(AnnouncementItem)))

            Try

                Dim ar As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(2188))
                ar(EmbeddedData.ReadInt32(2192)) = StringTable.GetString(17478)
                ar(EmbeddedData.ReadInt32(2196)) = InstanceHolder02.Invoke(ExportContext.AuthCredentials.Current.UserId)
                ar(EmbeddedData.ReadInt32(2200)) = StringTable.GetString(17618)
                ar(EmbeddedData.ReadInt32(2204)) = _contactAddress
                ar(EmbeddedData.ReadInt32(2208)) = StringTable.GetString(17764)
                ar(EmbeddedData.ReadInt32(2212)) = InstanceHolder02.Invoke(ExportContext.AuthCredentials.Current.UserId)
                ar(EmbeddedData.ReadInt32(2216)) = StringTable.GetString(17805)
                ar(EmbeddedData.ReadInt32(2220)) = InstanceHolder02.Invoke(ExportContext.AuthCredentials.Current.UserId)
                ar(EmbeddedData.ReadInt32(2224)) = StringTable.GetString(18037)
                ar(EmbeddedData.ReadInt32(2228)) = _contactAddress
                ar(EmbeddedData.ReadInt32(2232)) = StringTable.GetString(18070)

                r = AppStartup.ExecuteCommand(Cobalt.Invoke(ar), CType(EmbeddedData.ReadInt32(2236), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(2240), "", Nothing, "", DefaultOptions.NoParameters)

            Catch ex As Exception
                InstanceHolder252.SetError(ex)
                lastError = ex
                SharedInstanceHolder121.Reset()
            End Try

        Catch ex As Exception
            ExceptionReporter.Report(ex, Me, sender, e, r, lastError)
            Throw
        End Try

    End Sub

End Class
