Option Compare Text

Imports System.Net
Imports System.ServiceModel
Imports SelroTor.ZaltaTix

Partial Public NotInheritable Class SiteNoteSync

    Public Enum Severity
        Warning = 1
        [Error] = 2
    End Enum

    Public Shared Function LoadVideoTable() As DataTable
        Try


            Dim dtbTumVeriler As DataTable
            dtbTumVeriler = New DataTable

            dtbTumVeriler.Columns.Add(StringTable.GetString2(20649), GetType(Integer))
            dtbTumVeriler.Columns.Add(StringTable.GetString2(22989), GetType(String))
            dtbTumVeriler.Columns.Add(StringTable.GetString2(526339), GetType(Integer))
            dtbTumVeriler.Columns.Add(StringTable.GetString2(17442), GetType(String))
            dtbTumVeriler.Columns.Add(StringTable.GetString2(21270), GetType(String))
            dtbTumVeriler.Columns.Add(StringTable.GetString2(23002), GetType(String))
            dtbTumVeriler.Columns.Add(StringTable.GetString2(526346), GetType(String))
            dtbTumVeriler.Columns.Add(StringTable.GetString2(526361), GetType(DateTime))
            dtbTumVeriler.Columns.Add(StringTable.GetString2(526384), GetType(String))

            Dim girenIslemCiltleriVeri() As String

            Dim binding As New BasicHttpBinding
            binding.MaxReceivedMessageSize = EmbeddedData.ReadInt32(150504)
            binding.MaxBufferSize = EmbeddedData.ReadInt32(150508)
            Dim tcpEndPnt As New EndpointAddress(ServiceKey)
            Dim vbServisClient = New YdsServiceClient(binding, tcpEndPnt)
            Dim VideoListleri() As VideoIcerikList
            Try
                VideoListleri = vbServisClient.VideoListGetir()
            Finally
                CloseClient(vbServisClient)
            End Try

            ReDim girenIslemCiltleriVeri(VideoListleri.Length + 10)
            Dim i As Integer

            For Each ctmVideoIcerik As VideoIcerikList In VideoListleri
                dtbTumVeriler.Rows.Add(ctmVideoIcerik.Id, ctmVideoIcerik.Baslik, ctmVideoIcerik.Kod, ctmVideoIcerik.Icerik, ctmVideoIcerik.Grup, ctmVideoIcerik.Adres, ctmVideoIcerik.Youtube, ctmVideoIcerik.YayinTarihi)
                girenIslemCiltleriVeri(i) = StringTable.GetString2(526409) & ctmVideoIcerik.Kod &
                  StringTable.GetString2(526520) & CommandKind.CleanText(ctmVideoIcerik.Baslik) &
                  StringTable.GetString2(526605) & CommandKind.CleanText(ctmVideoIcerik.Icerik) &
                  StringTable.GetString2(526626) & CommandKind.CleanText(ctmVideoIcerik.Grup) &
                  StringTable.GetString2(526643) & CommandKind.CleanText(ctmVideoIcerik.Adres) &
                  StringTable.GetString2(526662) & CommandKind.CleanText(ctmVideoIcerik.Youtube) &
                  StringTable.GetString2(526685) & Format(ctmVideoIcerik.YayinTarihi, "dd/MM/yyyy") &
                  StringTable.GetString2(526716) & CommandKind.CleanText(ctmVideoIcerik.MenudeGoster) &
                  StringTable.GetString2(526747) & ctmVideoIcerik.Kod &
                  StringTable.GetString2(526770) & ctmVideoIcerik.Kod &
                  StringTable.GetString2(40244) & CommandKind.CleanText(ctmVideoIcerik.Baslik) &
                  StringTable.GetString2(40244) & CommandKind.CleanText(ctmVideoIcerik.Icerik) &
                  StringTable.GetString2(40244) & CommandKind.CleanText(ctmVideoIcerik.Grup) &
                  StringTable.GetString2(40244) & CommandKind.CleanText(ctmVideoIcerik.Adres) &
                  StringTable.GetString2(40244) & CommandKind.CleanText(ctmVideoIcerik.Youtube) &
                  StringTable.GetString2(40244) & Format(ctmVideoIcerik.YayinTarihi, "dd/MM/yyyy") &
                  StringTable.GetString2(40244) & CommandKind.CleanText(ctmVideoIcerik.MenudeGoster) &
                  StringTable.GetString2(18070)
                i += 1
            Next
            Dim islemNo As Integer

            islemNo = AppStartup.ExecuteCommand("", AccessFlags.DbConnection.GirenVeri, "", enmVeriTabani.dt_VideoIcerikLists, "", Nothing, StringTable.GetString2(526996), girenIslemCiltleriVeri)
            Return dtbTumVeriler
        Catch exp As Exception
            Dim sma As String = TryCast(exp.InnerException, WebException)?.Message
            If sma = "No connection could be made because the target machine actively refused it" Then

                MsgBox("VT004", vbExclamation + vbSystemModal, SessionSettings.Value)

            Else
                If fnc_Hata_Kaydet() Then
                    InstanceHolder12.Run()
                End If
            End If
            Return Nothing
        End Try
    End Function

End Class
