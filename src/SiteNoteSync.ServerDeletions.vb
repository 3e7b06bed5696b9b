' Deletes data on a remote service through a SOAP client and reports the outcome through
' AppStartup.ExecuteCommand as a ping-test command carrying an array of text lines. One method,
' after the user confirms, deletes the company sites for a user name and password. The other
' fetches the server's list of deleted records for the active year and month, reports them, and
' only then asks the server to remove that list. Each method builds its own client on EndpointUrl
' and closes it in a Finally.
Imports [Module]
Imports ZalsaLin.Models
Imports ZalsaLin.DuruHelper

Partial Public NotInheritable Class SiteNoteSync

    ''' <summary>
    ''' Asks the user first, then asks the server to delete the sites for kullaniciAdi and sifre.
    ''' It returns True after any server reply; a refusal or an exception ends with False.
    ''' </summary>
    Public Shared Function DeleteCompanySites(kullaniciAdi As String, sifre As String) As Boolean

        ' Any exception from the dialog, the service call or the report lands in the Catch below;
        ' the function then reaches End Function without a Return and so yields False, the Boolean
        ' default.
        Try
            Dim q = MsgBox(My.Resources.Resource.Silmek_istediginizden_emin_misini, MsgBoxStyle.Question + MsgBoxStyle.YesNo, Application.ProductName)
            ' A refusal returns False, so the caller does not go on as if the sites were deleted.
            If q = MsgBoxResult.No Then Return False

            Dim binding As New ServiceModel.BasicHttpBinding
            Dim address As New ServiceModel.EndpointAddress(EndpointUrl)
            Dim client As New ServerServiceClient(binding, address)

            Dim sonuc As New SelroTor.ServisYapDenMobil.Sonuc
            Dim ows() As String
            Dim a As Integer = 0

            Try
                sonuc = client.FirmaSantiyeleriSil(kullaniciAdi, sifre)
            Finally
                CloseClient(client)
            End Try
            ' Only a successful reply is reported; a reply with Basarili False still reaches
            ' Return True below.
            If sonuc.Basarili = True Then
                ' ReDim ows(8) gives nine slots, indices 0 to 8; only the first three are filled,
                ' a ends at 3, and the rest stay Nothing.
                ReDim ows(8)
                ows(a) = My.Resources.Resource.SVC_FirmaSantiyeleriSil
                a += 1
                ows(a) = My.Resources.Resource.ID & " : " & sifre
                a += 1
                ows(a) = My.Resources.Resource.Hata_Bilgisi & " : " & sonuc.HataBilgisi
                a += 1

                ' The result of ExecuteCommand is not checked here, so it has no effect on the
                ' returned value.
                Dim bc = AppStartup.ExecuteCommand("", CommandKind.DbConnection.PingTest, "", CommandKind.RunProgramParameters.Yok, "", Nothing, My.Resources.Resource.PingTesti, ows)
            End If

            Return True
        Catch ex As Exception
            Dim bf = PageScraper.RunGuarded("DeleteCompanySites", "", Nothing, ex)
            Dim t = MsgBox(My.Resources.Resource.islem_sirasinda_beklenmedik_bir_hata_ile_karsilasi & vbNewLine & vbNewLine & My.Resources.Resource.ErrorMesaji & ClsHata.HataAciklama(ex), MsgBoxStyle.Exclamation, Application.ProductName)
        End Try

    End Function

    ''' <summary>
    ''' Returns True when the server list is empty or the removal call succeeds; it returns False
    ''' when the active year, month or service is missing, when ExecuteCommand does not return Ok,
    ''' or when any exception occurs.
    ''' </summary>
    Public Shared Function DeleteRemovedRecords() As Boolean


        Try
            ' Or evaluates all three tests; any one of them stops the method before a client is
            ' created.
            If ExportContext.AuthCredentials.LoginCredentials.AktifYil = "" Or ExportContext.AuthCredentials.LoginCredentials.AktifAy = "" Or ExportContext.AuthCredentials.MainHttpService = 0 Then Return False

            Dim binding As New ServiceModel.BasicHttpBinding
            Dim address As New ServiceModel.EndpointAddress(EndpointUrl)
            Dim client As New ServerServiceClient(binding, address)
            Try
            Dim SC As New SelroTor.ServisYapDenMobil.SilinenKayit
            Dim silinenler As New SelroTor.ServisYapDenMobil.SonucOfArrayOfSilinenKayitOF0CRfDP
            silinenler = client.SilinenKayitList(ExportContext.AuthCredentials.LoginCredentials.AktifYil, ExportContext.AuthCredentials.LoginCredentials.AktifAy)
            If silinenler.Deger.Count = 0 Then
                Return True
            End If
            Dim ows() As String
            ' Each record adds at most four lines, so eight per record plus three slots leaves
            ' room; with 2 records ows has 19 slots, 0 to 18, and at most 8 are filled.
            ReDim ows(8 * silinenler.Deger.Count + 2)
            Dim List(silinenler.Deger.Count - 1) As Long
            Dim n As Integer = 0
            Dim L As Integer = 0
            ' An exception inside the loop is logged and ends the loop, but the method goes on to
            ' report and remove using the lines and ids gathered so far.
            Try
                ' Every record's Id goes into List whatever its EntityName, so the removal also
                ' covers records that add no report line.
                For Each SC In silinenler.Deger
                    Select Case SC.EntityName
                        Case "FirmaBaglanti"
                            ows(n) = My.Resources.Resource.SVC_FirmaSilindi : n += 1
                            ows(n) = My.Resources.Resource.Firma1 & " : " & SC.EntityId : n += 1
                            ows(n) = My.Resources.Resource.ID_Firma1 & " : " & SC.EntityId : n += 1
                            ows(n) = My.Resources.Resource.YapilanIslem & " : Firma Silindi " : n += 1
                        Case "FirmaDetayBaglanti"
                            ows(n) = My.Resources.Resource.Santiye1 & " : " & SC.EntityId : n += 1
                        Case "FirmaDetayKullaniciBaglanti", "FirmaDetayKullaniciAfadbBaglanti"
                            ows(n) = My.Resources.Resource.SVC_FirmaPersoneliSilindi : n += 1
                            ows(n) = My.Resources.Resource.Firma1 & " : AliciEntityId : " & SC.EntityId : n += 1
                            ows(n) = My.Resources.Resource.SVC_FirmaPersoneliSilindi & " : " & SC.EntityId : n += 1
                            ows(n) = My.Resources.Resource.YapilanIslem & " : Firma Personeli Silindi " : n += 1
                    End Select

                    List(L) = SC.Id : L += 1
                Next
            Catch ex As Exception
                PageScraper.RunGuarded(My.Resources.Resource.CariDurumlariListesiDataGridViewdoldu, "", Nothing, ex)
            End Try

            Dim x = AppStartup.ExecuteCommand("", CommandKind.DbConnection.PingTest, "", CommandKind.RunProgramParameters.Yok, "", Nothing, My.Resources.Resource.PingTesti, ows)
            ' Any result other than Ok skips the removal; control then reaches End Function
            ' without a Return, so the function yields False.
            If x = clsResultType.Ok Then
                Try
                    ' The same year and month that scoped the fetch scope the removal, and the ids
                    ' are passed in fetch order.
                    client.SilinenKayitListSil(ExportContext.AuthCredentials.LoginCredentials.AktifYil, ExportContext.AuthCredentials.LoginCredentials.AktifAy, List)
                    Return True
                Catch ex As Exception
                    Dim t = PageScraper.RunGuarded(My.Resources.Resource.CariDurumlariListesiDataGridViewdoldu, "", Nothing, ex)
                    Return False
                End Try

            End If
            Finally
                CloseClient(client)
            End Try

        Catch ex As Exception
            ' This Catch covers the early checks, client creation and the fetch; after logging and
            ' the message box the function ends with the default False.
            PageScraper.RunGuarded(My.Resources.Resource.CariDurumlariListesiDataGridViewdoldu, "", Nothing, ex)
            Dim t1 As MsgBoxResult = MsgBox(My.Resources.Resource.islem_sirasinda_beklenmedik_bir_hata_ile_karsilasi & vbNewLine & vbNewLine & My.Resources.Resource.ErrorMesaji & ClsHata.HataAciklama(ex), MsgBoxStyle.Exclamation, Application.ProductName)
        End Try

    End Function

End Class
