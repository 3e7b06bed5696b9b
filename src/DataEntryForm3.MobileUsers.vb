Imports System.Data.SqlClient
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils

Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub SendUserReport()
        Dim kullanicilar As SelroTor.ServisYapDenMobil.FirmaKullanici() = SiteNoteSync.GetCompanyUsers()
        Dim sonuc As Integer
        For Each kullanici As SelroTor.ServisYapDenMobil.FirmaKullanici In kullanicilar
            sonuc = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(42510) & kullanici.KullaniciId & ResourceStrings2.GetString2(42650) & kullanici.KullaniciId & ResourceStrings2.GetString2(42852) & Replace(kullanici.KullaniciAdi, "'", "''") & ResourceStrings2.GetString2(40244) & Replace(kullanici.AdiSoyadi, "'", "''") & ResourceStrings2.GetString2(40244) & Replace(kullanici.Eposta, "'", "''") & ResourceStrings2.GetString2(40244) & Replace(kullanici.CepTel, "'", "''") & ResourceStrings2.GetString2(40244) & Replace(kullanici.Yetki, "'", "''") & ResourceStrings2.GetString2(42857) & Replace(kullanici.KullaniciAdi, "'", "''") & ResourceStrings2.GetString2(42968) & Replace(kullanici.AdiSoyadi, "'", "''") & ResourceStrings2.GetString2(42995) & Replace(kullanici.Eposta, "'", "''") & ResourceStrings2.GetString2(43016) & Replace(kullanici.CepTel, "'", "''") & ResourceStrings2.GetString2(43037) & Replace(kullanici.Yetki, "'", "''") & ResourceStrings2.GetString2(17764) & kullanici.KullaniciId, CommandKind.DbConnection.Main, "", 0, "", Nothing, "", DefaultOptions.Value)
            If sonuc < 1 Then
                MsgBox(ResourceStrings2.GetString2(43056) & kullanici.KullaniciAdi & ResourceStrings2.GetString2(43103), vbExclamation, SessionSettings.Value)
            End If
        Next
        If kullanicilar.Count > 0 Then MsgBox(ResourceStrings2.GetString2(43162) & kullanicilar.Count & ResourceStrings2.GetString2(43269), vbExclamation, SessionSettings.Value)
        LoadUserGrid()
    End Sub

    Private Sub LoadUserGrid()
        Dim jobTable As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(43272), CommandKind.DbConnection.Main, "", 0)
        grdIsyeri.DataSource = jobTable
    End Sub

    Private Sub OnAddUserClick(ByVal sender As Object, ByVal e As EventArgs)
        If txtFirmaKodu.Text <> "" Then

            Dim kacSatır As Integer = grdView1.RowCount - 1
            For i As Integer = 0 To kacSatır
                If txtCariKodu.Text = grdView1.GetRowCellValue(i, ResourceStrings2.GetString2(29982)) Then
                    MsgBox(txtCariKodu.Text & ResourceStrings2.GetString2(43383), vbExclamation, SessionSettings.Value)
                    Exit Sub
                End If
            Next

            If SiteNoteSync.SaveCompanyUser(txtCariKodu.Text, CStr(lueIsyeri.EditValue)) Then
                SendUserReport()
                txtCariKodu.Text = ""
            Else
                MsgBox(txtCariKodu.Text & ResourceStrings2.GetString2(43434), vbExclamation, SessionSettings.Value)
            End If
        End If
    End Sub

    Private Sub OnValidateRow2(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
        Dim IsyeriAdi As String = CStr(grdView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(30207)))
        Dim CariKodu As String = CStr(grdView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(29982)))

        Dim SilinecekYerSayisi As Integer

        If SiteNoteSync.SaveCompanyUser(CariKodu, IsyeriAdi) Then
            SilinecekYerSayisi = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(43487) & Replace(IsyeriAdi, "'", "''") & ResourceStrings2.GetString2(43570) & Replace(CariKodu, "'", "''") & ResourceStrings2.GetString2(35428), CommandKind.DbConnection.Main, "", 0, "", Nothing, "", DefaultOptions.Value)

            If SilinecekYerSayisi < 1 Then
                MsgBox(ResourceStrings2.GetString2(43609), vbExclamation, SessionSettings.Value)
                e.Valid = False
            End If
        End If
    End Sub

    Private Sub CheckAccessRights(ByVal sender As Object, ByVal e As EventArgs)
        If SiteNoteSync.SyncWithMobileService(Me, 0, True) Then
            MsgBox(ResourceStrings2.GetString2(43664), vbInformation, SessionSettings.Value)
        End If
    End Sub

    Private Sub OnDeleteCompanySitesClick(ByVal sender As Object, ByVal e As EventArgs)
        If SiteNoteSync.DeleteCompanySites(txtFirmaKodu.Text, txtFirmaAdi.Text) Then
            txtFirmaKodu.Text = ""
            txtFirmaAdi.Text = ""

            Dim sonuc As Boolean = PageScraper.ImportRecords()
            MsgBox(ResourceStrings2.GetString2(43723), vbExclamation, SessionSettings.Value)

        End If
    End Sub

    Private Function ValidateUserData() As Boolean
        Try
            If ValidateInputs() = True Then
                MsgBox(ResourceStrings2.GetString2(43774), vbExclamation, SessionSettings.Value)
                Return True
            End If

            Dim jobTable As DataTable
            jobTable = AppStartup.QueryTable(ResourceStrings2.GetString2(43863), CommandKind.DbConnection.Main, "", 0)
            For i As Integer = 0 To jobTable.Rows.Count - 1
                Dim kullaniciId As Integer = CInt(jobTable.Rows(i)(ResourceStrings2.GetString2(16747)))
                Dim tbCariIsyeri As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(43964) & kullaniciId, CommandKind.DbConnection.Main, "", 0)

                If tbCariIsyeri.Rows.Count = 1 Then
                    Dim YetkiliKullanici As String = CStr(tbCariIsyeri.Rows(0)(ResourceStrings2.GetString2(44087)))
                    Dim YapanKullanici As String = CStr(tbCariIsyeri.Rows(0)(ResourceStrings2.GetString2(44094)))
                    If tbCariIsyeri.Rows.Count = 1 Then

                        If ExportRecords(kullaniciId, YetkiliKullanici, YapanKullanici) = True Then

                            MsgBox(ResourceStrings2.GetString2(44105) & kullaniciId, vbExclamation, SessionSettings.Value)

                            Return True
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
