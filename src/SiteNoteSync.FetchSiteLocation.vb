Imports System.ServiceModel
Imports SelroTor.ServisYapDenMobil

Partial Public NotInheritable Class SiteNoteSync

    Public Shared Function FetchSiteLocation(santiyeId As Integer) As String
        Try
            '<<<<<<<<<<<<-------------------------------->>>>>>>>>>>>>>>>
            '--Tünellezmeye zorlanılıyor ise return kodu aktif edilerek Public değişkene Test ip adresi verilir
            '<<<<<<<<<<<<-------------------------------->>>>>>>>>>>>>>>>

            If ExportContext.AuthCredentials.LoginCredentials.UserName = "" Or ExportContext.AuthCredentials.LoginCredentials.Password = "" Or ExportContext.AuthCredentials.TestMode = 1 Then
                Return QuarryHolder.Text
            End If

            Dim binding As BasicHttpBinding = New BasicHttpBinding()

            Dim ep As New EndpointAddress(EndpointUrl)
            Dim servisIstemci As New ServerServiceClient(binding, ep)

            Dim _Sonuc As New SonucOfstring
            Try
                _Sonuc = servisIstemci.SantiyeKonumuGetir(ExportContext.AuthCredentials.LoginCredentials.UserName, ExportContext.AuthCredentials.LoginCredentials.Password, santiyeId)
            Finally
                CloseClient(servisIstemci)
            End Try
            If String.IsNullOrEmpty(_Sonuc.Deger) Then
                Return ""
            End If
            Dim etkilenen As Integer = AppStartup.ExecuteCommand(StringTable.GetString(506873) & CommandKind.CleanText(_Sonuc.Deger) & StringTable.GetString(506960) & santiyeId, CType(EmbeddedData.ReadInt32(147224), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(147228), "", Nothing, "", DefaultOptions.Value)
            Return _Sonuc.Deger
        Catch ex As Exception
            PageScraper.RunGuarded(StringTable.GetString(507027), "", Nothing, ex)
            Dim cevap As MsgBoxResult = MsgBox(StringTable.GetString(507064) & ex.Message, MsgBoxStyle.Exclamation, SessionSettings.Value)
            Return Nothing
        End Try
    End Function


End Class
