' Uploads rows from a local query to a remote service one at a time over a BasicHttpBinding
' client, showing a wait form with progress. For each row it loads the photo bytes with a second
' query and sends them with the stored login credentials. On success it runs a command built from
' the returned Deger. On failure it logs, shows a message box and moves on. The client is closed
' in Finally on every exit.
Imports System.ServiceModel
Imports DevExpress.XtraSplashScreen

Partial Public NotInheritable Class SiteNoteSync

    Public Shared Function SaveManufacturingPhoto(ByVal e As DevExpress.XtraEditors.XtraForm, Optional ByVal o As Int32 = 0) As Boolean
        Dim servis As ServerServiceClient = Nothing
        Try
            Dim kullaniciKodu As String = ExportContext.AuthCredentials.LoginCredentials.KullaniciKodu

            ' A blank KullaniciAdi or Sifre, or a zero FirmaId, skips all work and jumps to Cik,
            ' which still returns True.
            If ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi = "" Or ExportContext.AuthCredentials.LoginCredentials.Sifre = "" Or ExportContext.AuthCredentials.FirmaId = 0 Then

                GoTo Cik

            End If

            Dim sorgu = StringTable.GetString(511637)
            ' An o above zero appends a filter that contains o twice, so o = 5 inserts "5" in two
            ' places. The default 0 runs the base query alone.
            Dim imzaYetki = o > 0

            Dim dtAra = AppStartup.QueryTable(CStr(sorgu & IIf(imzaYetki, StringTable.GetString(512359) & CStr(o) & StringTable.GetString(512392) & CStr(o) & StringTable.GetString(43269), "")), CType(EmbeddedData.ReadInt32(147828), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(147832))

            Dim binding = New BasicHttpBinding()

            Dim endpointAddress = New EndpointAddress(EndpointUrl)
            servis = New ServerServiceClient(binding, endpointAddress)

            ' With no rows the function returns False before the wait form is shown.
            If dtAra.Rows.Count > 0 Then

                SplashScreenManager.ShowForm(e, Type.GetTypeFromHandle(UsedTypeFourHandles.TypeHandleOfUsedTypeFour()), True, True, False)

            Else
                Return False
            End If

            For z As Int32 = 0 To dtAra.Rows.Count - 1

                Dim f = SplashScreenManager.Default
                ' The progress text uses z and Rows.Count - 1, so 3 rows show 0 of 2, 1 of 2, then
                ' 2 of 2.
                f.SetWaitFormDescription(StringTable.GetString(512421) & CStr(z) & StringTable.GetString(272940) & CStr(dtAra.Rows.Count - 1) & StringTable.GetString(43269))

                Dim foto As New SelroTor.ServisYapDenMobil.ImalatFoto

                Dim dtFoto = AppStartup.QueryTable(CStr(StringTable.GetString(512496) & dtAra.Rows(z)(StringTable.GetString(20649))), CType(EmbeddedData.ReadInt32(147892), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(147896))

                foto.KullaniciAdi = ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi
                foto.Sifre = ExportContext.AuthCredentials.LoginCredentials.Sifre
                ' An empty photo query result makes Rows(0) throw, which lands in the Catch.
                foto.Foto = CType(dtFoto.Rows(0)(StringTable.GetString(85717)), Byte())

                ' ImalatId keeps its default when the column is DBNull.
                If dtAra.Rows(z)(StringTable.GetString(512609)) Is DBNull.Value = False Then foto.ImalatId = dtAra.Rows(z)(StringTable.GetString(512609))

                Dim sonuc = New SelroTor.ServisYapDenMobil.SonucOflong
                sonuc = servis.ImalatFotoKaydet(foto)

                If sonuc.Basarili = True Then

                    ' The command is keyed by the same row column used to fetch the photo.
                    Dim RowNo2 = AppStartup.ExecuteCommand(CStr(StringTable.GetString(502504) & dtAra.Rows(z)(StringTable.GetString(318078)) & StringTable.GetString(512636) & sonuc.Deger & StringTable.GetString(185115) & dtAra.Rows(z)(StringTable.GetString(20649))), CType(EmbeddedData.ReadInt32(147908), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(147912), "", Nothing, "", DefaultOptions.Value)

                Else

                    Dim mesajMetni = CStr(StringTable.GetString(506161) & dtAra.Rows(z)(StringTable.GetString(16747)) & StringTable.GetString(20604) & StringTable.GetString(20609) & foto.ImalatId & StringTable.GetString(511156) & foto.Id)
                    ' A failed row is logged and reported, but the loop continues with the next
                    ' row.
                    PageScraper.RunGuarded(StringTable.GetString(512695), mesajMetni & StringTable.GetString(506234) & sonuc.Aciklama, Nothing, ErrorHolder.Error)

                    Dim mesaj = MsgBox(StringTable.GetString(511230) & mesajMetni & StringTable.GetString(512754), 0 + MsgBoxStyle.YesNo, SessionSettings.Value)

                End If

            Next z
            SplashScreenManager.CloseForm(True)
            Return True

Cik:

            Return True

        Catch ex As Exception
            ' With no Return in this block, the function ends with its default value, False.
            Dim msj = PageScraper.RunGuarded(StringTable.GetString(512952), "", Nothing, ex)
            SplashScreenManager.CloseForm(False)
            Dim mesaj = MsgBox(StringTable.GetString(506832) & ex.Message, 0 + MsgBoxStyle.YesNo, SessionSettings.Value)
        Finally
            ' servis may still be Nothing here if the failure came before the client was created.
            CloseClient(servis)
        End Try

    End Function

End Class
