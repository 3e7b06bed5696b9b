' Downloads from the web service the production photos it lists as unmatched, stores each one
' locally as a new attachfiles row tied to an existing attachfiles row, then sends the processed
' photo Ids back to the service to be matched. Control runs through credential checks, then
' EslenmemisImalatFotoList, then the local insert loop, then ImalatFotolariEsle. The function
' returns False on any failure, True when there is nothing to sync, and otherwise the service's
' Basarili flag.
Imports System.ServiceModel
Imports DevExpress.Utils
Imports SelroTor

Partial Public NotInheritable Class SiteNoteSync

#Region "  Servis Bağlantı Tanımları, Sabitler, Global Değişkenler, Enums"

#End Region

#Region " Servis Fonskiyonlarına Doğrudan Erişim"


#Region " ImalatFoto"

    ''' <summary>
    ''' A positive SunucuyaGonderildi is passed to the list call as its filter; zero or a negative
    ''' value sends SessionSettings.Value converted to Long? instead.
    ''' </summary>
    Public Shared Function SyncUnsentPhotos(Optional SunucuyaGonderildi As Long = 0) As Boolean
        Dim basicHttp As BasicHttpBinding
        Dim dtFoto As DataTable
        Dim EndpointAdresi As EndpointAddress
        Dim result As ServisYapDenMobil.SonucOfArrayOfImalatFotoOF0CRfDP
        Dim DongemiIndex As Integer
        Dim Eslenmemisler() As Long
        Dim EtkilenenKayit As Integer
        Dim Sorgu As String
        Dim client As ServerServiceClient = Nothing
        Dim FotoDosyasi() As Byte
        Dim KayitId As Long
        Dim SiraNo As Integer
        Dim RecId As Integer
        Dim IFoto As ServisYapDenMobil.ImalatFoto
        Dim ImalatId As Long
        Dim DosyaTuru As String
        Dim dtTemp As DataTable
        Dim r As ServisYapDenMobil.Sonuc

        Try

            ' All three conditions are evaluated because Or does not short-circuit; any missing
            ' credential ends the call before the service is contacted.
            If ExportContext.AuthCredentials.LoginCredentials.FirmaKodu = "" Or
               ExportContext.AuthCredentials.LoginCredentials.SubeKodu = "" Or
               ExportContext.AuthCredentials.Status = 0 Then
                Return False
            End If

            basicHttp = New BasicHttpBinding()
            ' Both limits are raised to Integer.MaxValue so that responses carrying whole photo
            ' byte arrays are not rejected by WCF's much smaller default limits.
            basicHttp.MaxBufferPoolSize = Integer.MaxValue
            basicHttp.MaxReceivedMessageSize = Integer.MaxValue

            EndpointAdresi = New EndpointAddress(EndpointUrl)

            client = New ServerServiceClient(basicHttp, EndpointAdresi)
            result = New ServisYapDenMobil.SonucOfArrayOfImalatFotoOF0CRfDP


            result = client.EslenmemisImalatFotoList(ExportContext.AuthCredentials.LoginCredentials.FirmaKodu,
                                                     ExportContext.AuthCredentials.LoginCredentials.SubeKodu,
                                                     CType(IIf(SunucuyaGonderildi > 0, SunucuyaGonderildi, SessionSettings.Value), Long?))


            ' With an empty list the function returns True without ever calling
            ' ImalatFotolariEsle.
            If result.Deger.Count = 0 Then Return True

            ReDim Eslenmemisler(result.Deger.Count - 1)
            DongemiIndex = 0

            Try

                For Each IFoto In result.Deger
                    FotoDosyasi = IFoto.Foto
                    ImalatId = IFoto.ImalatId
                    KayitId = IFoto.Id
                    ' The photo's ImalatId is matched against RecId. Only exactly one row counts
                    ' as a match, so zero rows or duplicates both end in the message and False.
                    dtFoto = AppStartup.QueryTable("SELECT * FROM attachfiles WHERE RecId=" & ImalatId,
                                                   CommandKind.DbConnection.Default, "", 0)

                    If dtFoto.Rows.Count = 1 Then

                        If (dtFoto.Rows(0).Item("SiraNo") Is DBNull.Value) = False Then SiraNo = CInt(dtFoto.Rows(0).Item("SiraNo")) Else SiraNo = 0

                        ' InStr returns the position of ".pdf", and the comparison ignores case;
                        ' for example "a.PDF" gives 2, so the file is PDF, while any name without
                        ' it gives 0, so JPG.
                        If CBool(InStr(dtFoto.Rows(0).Item("SpareField2").ToString(), ".pdf", CompareMethod.Text)) Then
                            DosyaTuru = "PDF"
                        Else
                            DosyaTuru = "JPG"
                        End If

                        RecId = CInt(dtFoto.Rows(0).Item("RecId"))

                        ' A row whose SpareField1 already holds this photo's Id skips the insert.
                        ' The Id is still recorded below, so a rerun after a partial failure does
                        ' not store the photo twice.
                        dtTemp = AppStartup.QueryTable("SELECT * FROM attachfiles WHERE SpareField1=" & KayitId,
                                                       CommandKind.DbConnection.Default, "", 0)

                        If dtTemp.Rows.Count = 0 Then

                            Sorgu = "INSERT INTO attachfiles (RecId, SpareField3, fil_pic, SpareField1) VALUES (" & RecId &
                                    ", '" & DosyaTuru & "', @p1, " & KayitId & ")"

                            ' The photo bytes go in as parameter @p1, while RecId and KayitId are
                            ' concatenated into the SQL text.
                            EtkilenenKayit = AppStartup.ExecuteCommand(Sorgu, CommandKind.DbConnection.Default, "", 0, "@p1", FotoDosyasi, "", DefaultOptions.Value)
                            If EtkilenenKayit < 0 Then Return False

                            If SiraNo = 0 Then

                                ' The value ExecuteCommand returned for the insert is written to
                                ' SpareField4 for JPG or SpareField5 for PDF, on every row with
                                ' this RecId, including the row just inserted.
                                Sorgu = CStr("UPDATE attachfiles SET " & IIf(DosyaTuru = "JPG", "SpareField4", "SpareField5") &
                                             "=" & EtkilenenKayit & " WHERE RecId=" & RecId)

                                EtkilenenKayit = AppStartup.ExecuteCommand(Sorgu, CommandKind.DbConnection.Default, "", 0, "@p1", FotoDosyasi, "", DefaultOptions.Value)

                                If EtkilenenKayit < 0 Then Return False

                            End If

                        End If

                    Else
                        MsgBox("Eşleşen imalat kaydı bulunamadı. ImalatId=" & ImalatId, MsgBoxStyle.Exclamation, SessionSettings.Value)
                        Return False

                    End If

                    Eslenmemisler(DongemiIndex) = IFoto.Id
                    DongemiIndex += 1

                Next

            Catch ex As Exception
                ' An exception inside the loop returns before the match call, so none of this
                ' run's Ids reach the service.
                PageScraper.RunGuarded("Eşleştirme Sırasında Hata!", "", Nothing, ex)
                Return False
            End Try

            If (EtkilenenKayit < 0) = False Then

                Try

                    r = New ServisYapDenMobil.Sonuc

                    r = client.ImalatFotolariEsle(ExportContext.AuthCredentials.LoginCredentials.FirmaKodu,
                                                  ExportContext.AuthCredentials.LoginCredentials.SubeKodu, Eslenmemisler)

                    Return r.Basarili

                Catch ex As Exception
                    PageScraper.RunGuarded("Eşleştirme Sırasında Hata!", "", Nothing, ex)
                    Return False
                End Try

            End If

        Catch ex As Exception
            ' After logging and the message box, the function falls off its end and returns
            ' Boolean's default, False.
            PageScraper.RunGuarded("Foto gönderimi sırasında hata!", "SunucuyaGonderildi=" & SunucuyaGonderildi, Nothing, ex)
            MsgBox("Hata: " & ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)

        Finally
            ' This runs on every exit path. client is still Nothing if the credential check
            ' returned early.
            CloseClient(client)
        End Try

    End Function

#End Region

#End Region

End Class
