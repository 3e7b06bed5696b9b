' Both shared functions build an array of text fragments from a report and an account's last
' balance, then hand it to AppStartup.ExecuteCommand with the fisBaslik connection kind and the
' "amounts" name. ExecuteWithLogging reads the balance from the cash or bank source depending on
' accountKind. It fills its second and third fragments only when ShowWarnings is set.
' ExecuteStatusUpdate always reads the bank source and fills four fragments. Both write the shared
' _resultCode, treat a negative code as failure, and on any exception log the report's Subject,
' show an error and return False.
Imports DRAVATRA.API

Partial Public NotInheritable Class RecordImporter

    ''' <summary>
    ''' ShowWarnings is a shared field, so the value chosen here stays set after the call returns.
    ''' </summary>
    Public Shared Function ExecuteWithLogging(report As PageScraper.Report, accountKind As String,
                            accountCode As String, data As DataTable, currency As String) As Boolean
        Dim lastPart As String
        Dim lastDate As DateTime
        Dim balance As String
        Dim values() As String
        Dim tableName As String

        tableName = "amounts"
        values = New String(2) {}
        Try
            ' Reads the first row, so an empty table throws here, goes to the Catch and makes the
            ' call return False.
            If report.IssuedOn = data.Rows(0)("amountType") Then
                ShowWarnings = False
            Else
                ShowWarnings = True
            End If
            ' With no wildcard characters in the pattern, Like matches only the exact text "kasa".
            ' A match also flips the boolean argument passed to kasaSonBakiye.
            If accountKind Like "kasa" Then
                balance = Replace(Trim(ISLEMLER.kasaSonBakiye(accountKind, "sys_cashes", "", 0, True, "", False)), ResourceStrings2.GetString2(35428), "")
            Else
                balance = Replace(Trim(ISLEMLER.kasaSonBakiye(accountKind, "sys_banks", "", 0, False, "", False)), ResourceStrings2.GetString2(35428), "")
            End If
            ' The date and last part are read only when the balance text splits on "." into at
            ' least three parts, and the date only when the third part is parseable as a date.
            If balance.Split("."c).Length > 2 Then
                If IsDate(Trim(balance.Split("."c)(2))) Then lastDate = CDate(Trim(balance.Split("."c)(2)))
                lastPart = Replace(Trim(balance.Split("."c)(2)), ResourceStrings2.GetString2(35428), "")
            End If

            ' The array has three slots, 0 to 2. When ShowWarnings is False, slots 1 and 2 stay
            ' Nothing and are passed to ExecuteCommand that way.
            values(0) = ResourceStrings2.GetString2(108629) & balance & ResourceStrings2.GetString2(108742) & gridSayi(report.Number)

            If ShowWarnings Then
                values(1) = ResourceStrings2.GetString2(757874) & Format(report.IssuedOn, ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(107896) & gridSayi(report.Revision)
                values(2) = ResourceStrings2.GetString2(757953) & gridSayi(report.Revision)
            End If

            ' Zero or any positive code counts as success and leads to the final Return True.
            _resultCode = AppStartup.ExecuteCommand("", CommandKind.DbConnection.fisBaslik, "", 0, "", Nothing, "amounts", values)
            If _resultCode < 0 Then Return False
        Catch ex As Exception
            ManuelErrorLogKaydiOlustur(ResourceStrings2.GetString2(751467) & report.Subject, accountKind, ExportContext.AuthCredentials.Modul, ExportContext.AuthCredentials.Tumu, Nothing, ErrorHolder.Error)
            ' The result of İşlemİptalmi chooses between hata_goster and a generic critical
            ' message box titled with SessionSettings.Value.
            If İşlemİptalmi() Then
                hata_goster()
            Else
                MsgBox("Fiţ başlık yazýmý sýrasýnda bir hata oluţtu." &
                     vbNewLine & "Hata tekrar ederse programcý ile irtibata geçin.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SessionSettings.Value)
            End If
            Return False
        End Try

        Return True
    End Function

    Public Shared Function ExecuteStatusUpdate(report As PageScraper.Report, accountKind As String,
                            accountCode As String, data As DataTable, currency As String) As Boolean
        Dim currencyCode As String
        Dim values() As String
        Dim balance As String
        Dim tableName As String

        ' The currency text comes from report.Notes, not the currency parameter. It is passed
        ' through CommandKind.CleanText before being embedded.
        currencyCode = report.Notes
        tableName = "amounts"
        ' Four slots, 0 to 3, and every one is filled below, unlike ExecuteWithLogging.
        values = New String(3) {}
        Try
            ' The bank balance is trimmed and stripped of the resource string, then embedded in
            ' the last three fragments.
            balance = Replace(Trim(ISLEMLER.kasaSonBakiye(accountKind, "sys_banks", "", 0, False, "", False)), ResourceStrings2.GetString2(35428), "")

            values(0) = ResourceStrings2.GetString2(758249) & CommandKind.CleanText(currencyCode) & ResourceStrings2.GetString2(108742) & gridSayi(report.Number)
            values(1) = ResourceStrings2.GetString2(758362) & Format(report.IssuedOn, ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(461731) & balance & ResourceStrings2.GetString2(35428)
            values(2) = ResourceStrings2.GetString2(479890) & balance & ResourceStrings2.GetString2(35428)
            ' IssuedOn is formatted with the same format resource as the second fragment, so both
            ' dates read alike.
            values(3) = ResourceStrings2.GetString2(758449) & balance & ResourceStrings2.GetString2(758727) & Format(report.IssuedOn, ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(35428)

            _resultCode = AppStartup.ExecuteCommand("", CommandKind.DbConnection.fisBaslik, "", 0, "", Nothing, "amounts", values)
            If _resultCode < 0 Then Return False
        Catch ex As Exception
            ' Error handling matches ExecuteWithLogging: log first, then either hata_goster or the
            ' message box, then return False.
            ManuelErrorLogKaydiOlustur(ResourceStrings2.GetString2(751467) & report.Subject, accountKind, ExportContext.AuthCredentials.Modul, ExportContext.AuthCredentials.Tumu, Nothing, ErrorHolder.Error)
            If İşlemİptalmi() Then
                hata_goster()
            Else
                MsgBox("Fiţ başlık yazýmý sýrasýnda bir hata oluţtu." &
                     vbNewLine & "Hata tekrar ederse programcý ile irtibata geçin.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, SessionSettings.Value)
            End If
            Return False
        End Try

        Return True
    End Function

End Class
