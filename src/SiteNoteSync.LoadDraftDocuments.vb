' Fetches draft document records from a SOAP service and copies them into a nine-column DataTable.
' A BasicHttpBinding client sends istekId and tanitimKod, and is closed whether or not the call
' succeeds. Any exception is handled locally: its message selects a message box or a handler call,
' and the table held by EmptyTableHolder is returned.
Imports System.ServiceModel
Imports SelroTor.ZaltaTix

Partial Public NotInheritable Class SiteNoteSync

    Public Shared Function LoadDraftDocuments(text1 As String, text2 As String, Optional istekId As Integer = -1, Optional tanitimKod As String = "") As DataTable
        Try
            ' Column order must match the argument order of Rows.Add below; changing one without
            ' the other misplaces values or fails type conversion.
            Dim table As New DataTable
            table.Columns.Add(StringTable.GetString(20649), GetType(Integer))
            table.Columns.Add(StringTable.GetString(202108), GetType(String))
            table.Columns.Add(StringTable.GetString(280051), GetType(String))
            table.Columns.Add(StringTable.GetString(202021), GetType(String))
            table.Columns.Add(StringTable.GetString(20632), GetType(String))
            table.Columns.Add(StringTable.GetString(202125), GetType(String))
            table.Columns.Add(StringTable.GetString(202187), GetType(Boolean))
            table.Columns.Add(StringTable.GetString(17442), GetType(Byte()))
            table.Columns.Add(StringTable.GetString(279905), GetType(DateTime))

            Dim binding As New BasicHttpBinding()
            ' Both timeouts are read as millisecond counts from embedded data.
            binding.SendTimeout = TimeSpan.FromMilliseconds(EmbeddedData.ReadInt32(150380))
            binding.ReceiveTimeout = TimeSpan.FromMilliseconds(EmbeddedData.ReadInt32(150384))

            Dim address As New EndpointAddress(ServiceKey)
            Dim client As New YdsServiceClient(binding, address)
            Dim request As New TaslakBelgeIstek
            ' When the caller omits them, -1 and an empty code are sent as-is.
            request.IstekId = istekId
            request.TanitimKod = tanitimKod
            Dim sonuc As BelgeIcerikList()
            Try
                sonuc = client.BelgeGetir(request)
            Finally
                ' Finally closes the client even when BelgeGetir throws, before the outer Catch
                ' runs.
                CloseClient(client)
            End Try
            For Each item As BelgeIcerikList In sonuc
                table.Rows.Add(item.Id, item.BelgeAdi, item.BelgeTipi, item.GrupAdi, item.Aciklama, item.TanitimKod, item.Zorunlu, item.Icerik, item.GuncellemeTarih)

            Next

            Return table
        Catch ex As Exception
            Dim msg As String = InstanceHolder403.GetValue(WebExceptionCaster.Cast(ExceptionMessageAccessor.GetValue(ex)))
            If msg = StringTable.GetString(525990) Then
                MsgBox("MTOM Hata aldı, ayarlar güncellenecek", CType(EmbeddedData.ReadInt32(150444), MsgBoxStyle), SessionSettings.Value)

            ElseIf PhotoHolder046.GetValue() = True Then

                ' Reached only when the message did not match and the flag is True; otherwise
                ' nothing is shown.
                InstanceHolder12.Invoke()
            End If
            Return EmptyTableHolder.Value
        End Try
    End Function


End Class
