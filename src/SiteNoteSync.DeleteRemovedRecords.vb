' Pushes locally recorded deletions of one record type to the remote service, then cleans up the
' matching local data. DeleteRemovedRecords reads the pending rows for the given type from the
' local Silim_Mobil table and calls the service delete operation for that type once per row,
' noting which rows the server confirmed. Only after the client is closed does it build local
' commands for the confirmed rows and run them in one ExecuteCommand call. It returns True when
' nothing was confirmed or the local batch succeeded, and False on missing credentials, a failed
' batch or any exception.
Imports SelroTor.ServisYapDenMobil
Imports System.ServiceModel
Imports System.ServiceModel.Description

Partial Public NotInheritable Class SiteNoteSync

    ''' <summary>
    ''' The single argument selects the rows by their Tip column, the service operation to call and
    ''' the local command built for each confirmed row.
    ''' </summary>
    Public Shared Function DeleteRemovedRecords(ByVal e As String) As Boolean
        Try
            Dim silinenIdler As String = ""
            ' Single quotes in e are doubled so the value can sit inside the SQL string literal.
            Dim Tablo As DataTable = AppStartup.QueryTable("SELECT * FROM Silim_Mobil WHERE Tip='" & Replace(e, "'", "''") & "'", CommandKind.DbConnection.Local, "", 0)
            ' Stops before any network call when either credential is empty.
            If ExportContext.AuthCredentials.LoginCredentials.k01Kullanici = "" Or ExportContext.AuthCredentials.LoginCredentials.k02Sifre = "" Then
                Return False
            End If
            Dim EndPoint As EndpointAddress
            Dim Islem As SelroTor.ServisYapDenMobil.Sonuc
            Dim BasicHttp As BasicHttpBinding = New BasicHttpBinding
            EndPoint = New EndpointAddress(EndpointUrl)
            Dim client As New ServerServiceClient(BasicHttp, EndPoint)
            Islem = New SelroTor.ServisYapDenMobil.Sonuc
            ' A VB array declared with Rows.Count as its upper bound has one slot more than there
            ' are rows, so Silindi(i) lines up with row i and the last slot is never set.
            Dim Silindi(Tablo.Rows.Count) As Boolean
            Try
            For i As Integer = 0 To Tablo.Rows.Count - 1
                Select Case e
                    Case ResourceStrings2.GetString2(200765)
                        Islem = client.SantiyeSil(ExportContext.AuthCredentials.LoginCredentials.k01Kullanici, ExportContext.AuthCredentials.LoginCredentials.k02Sifre, CStr(Tablo.Rows(i)("IDTip")))
                    ' These two types share one server operation but get different local commands
                    ' further down.
                    Case ResourceStrings2.GetString2(501667), ResourceStrings2.GetString2(131718)
                        Islem = client.ImalatSil(ExportContext.AuthCredentials.LoginCredentials.k01Kullanici, ExportContext.AuthCredentials.LoginCredentials.k02Sifre, CStr(Tablo.Rows(i)("IDTip")))
                    Case ResourceStrings2.GetString2(501694)
                        Islem = client.ImalatFotoSil(ExportContext.AuthCredentials.LoginCredentials.k01Kullanici, ExportContext.AuthCredentials.LoginCredentials.k02Sifre, CStr(Tablo.Rows(i)("IDTip")))
                    Case ResourceStrings2.GetString2(501717)
                        Islem = client.SantiyeNotSil(ExportContext.AuthCredentials.LoginCredentials.k01Kullanici, ExportContext.AuthCredentials.LoginCredentials.k02Sifre, CStr(Tablo.Rows(i)("IDTip")))
                    Case ResourceStrings2.GetString2(131790)
                        Islem = client.HakedisSil(ExportContext.AuthCredentials.LoginCredentials.k01Kullanici, ExportContext.AuthCredentials.LoginCredentials.k02Sifre, CStr(Tablo.Rows(i)("IDTip")))
                    Case ResourceStrings2.GetString2(501730)
                        Islem = client.SantiyeRehberSil(ExportContext.AuthCredentials.LoginCredentials.k01Kullanici, ExportContext.AuthCredentials.LoginCredentials.k02Sifre, CStr(Tablo.Rows(i)("IDTip")))
                End Select
                If Islem.Basarili Then
                    ' silinenIdler only signals whether any server deletion succeeded. The commands below
                    ' are built only for rows the server deleted.
                    Silindi(i) = True
                    ' Confirmed IDs are joined with a separator, so IDs 5 then 9 give 5, the
                    ' separator, then 9.
                    silinenIdler = CStr(silinenIdler & IIf((silinenIdler = "") = False, ResourceStrings2.GetString2(36914), "") & Tablo.Rows(i)("IDTip"))
                End If
            Next
            Finally
                ' Runs even when a service call throws, so the client is closed before the
                ' exception reaches the outer Catch.
                CloseClient(client)
            End Try
            If (silinenIdler = "") = False Then
                ' Entries for rows the server did not confirm, and the extra last slot, stay
                ' Nothing.
                Dim Komutlar(Tablo.Rows.Count) As String
                For j As Integer = 0 To Tablo.Rows.Count - 1
                    If Not Silindi(j) Then Continue For
                    Select Case e
                        Case ResourceStrings2.GetString2(200765)
                            Komutlar(j) = CStr(ResourceStrings2.GetString2(501915) & Tablo.Rows(j)("IDTip"))
                        Case ResourceStrings2.GetString2(501667)
                            Komutlar(j) = CStr(ResourceStrings2.GetString2(502034) & Tablo.Rows(j)("IDTip"))
                        Case ResourceStrings2.GetString2(131718)
                            Komutlar(j) = CStr(ResourceStrings2.GetString2(502155) & Tablo.Rows(j)("IDTip"))
                        Case ResourceStrings2.GetString2(501717)
                            Komutlar(j) = CStr(ResourceStrings2.GetString2(502278) & Tablo.Rows(j)("IDTip"))
                        Case ResourceStrings2.GetString2(501694)
                            ' For this type the command needs a value from another local row,
                            ' found by the IDTip.
                            Dim Kontrol As DataTable = AppStartup.QueryTable(CStr(ResourceStrings2.GetString2(502385) & Tablo.Rows(j)("IDTip")), CommandKind.DbConnection.Local, "", 0)
                            ' With zero or several matches no command is set for this row.
                            If Kontrol.Rows.Count = 1 Then
                                Komutlar(j) = CStr(ResourceStrings2.GetString2(502504) & Kontrol.Rows(0)(0) & ResourceStrings2.GetString2(502519) & Tablo.Rows(j)("IDTip"))
                            End If
                        Case ResourceStrings2.GetString2(131790)
                            Komutlar(j) = CStr(ResourceStrings2.GetString2(502616) & Tablo.Rows(j)("IDTip"))
                        Case ResourceStrings2.GetString2(501730)
                            Komutlar(j) = CStr(ResourceStrings2.GetString2(502725) & Tablo.Rows(j)("IDTip"))
                    End Select
                Next
                ' All commands go in one call; a negative count means the local batch failed.
                Dim Adet As Integer = AppStartup.ExecuteCommand("", CommandKind.DbConnection.Local, "", 0, "", Nothing, ResourceStrings2.GetString2(358909), Komutlar)
                If Adet < 0 Then
                    MsgBox(ResourceStrings2.GetString2(502846), MsgBoxStyle.Critical, SessionSettings.Value)
                    Return False
                End If
            End If
            Return True
        Catch ex As Exception
            ' After the message the function reaches its end with no Return, so it yields False,
            ' the Boolean default.
            MsgBox(ResourceStrings2.GetString2(502887) & ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Function

End Class
