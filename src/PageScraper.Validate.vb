#Region " Imports "


Imports System

Imports System.Data
Imports System.Data.SqlClient

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraDataLayout
Imports DevExpress.XtraReports.UI
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet.API.Native

#End Region

Partial Public NotInheritable Class PageScraper
    ''' <summary>
    ''' Gathers identifying data from the main database into a Lisans_Bilgileri object and passes it
    ''' to AccessFlags.CheckLicense. A date read from the first cell of the first query serves as
    ''' the server identifier. If that query returns no rows, the two commands in hSQL are passed to
    ''' ExecuteCommand and the query is repeated once. Later single-row queries fill the activation
    ''' and company fields, and each field is copied only when its column is not null. The function
    ''' returns False when the commands fail, when the date is still missing, or when any step
    ''' throws, and True otherwise.
    ''' </summary>
    Public Shared Function Validate() As Boolean
        Try
            Dim Lisans As New DURU_Helper.YapDenWebServis.Lisans_Bilgileri
            Dim sonuc As New DURU_Helper.YapDenWebServis.lisans_sonuc
            Dim iSonuc As Integer
            Dim hSQL(), sSQL As String

            ' ReDim hSQL(1) gives two slots, at indexes 0 and 1, for the two commands filled
            ' below.
            ReDim hSQL(1)

            Dim DtSrc As DataTable = AppStartup.QueryTable(StringTable.GetString2(829981), CommandKind.DbConnection.Main, "", 0)

            If DtSrc.Rows.Count = 0 Then
                hSQL(0) = StringTable.GetString2(830127)
                hSQL(1) = StringTable.GetString2(830383)

                iSonuc = AppStartup.ExecuteCommand("", CommandKind.DbConnection.Main, "", 0, "", Nothing, StringTable.GetString2(696620), hSQL)

                ' A result below 1 counts as failure, so the method stops before querying again.
                If iSonuc < 1 Then
                    Return False
                End If


                ' Runs the same query again after the commands. A table that is still empty ends
                ' the check with False instead of reading a row that does not exist.
                DtSrc = AppStartup.QueryTable(StringTable.GetString2(829981), CommandKind.DbConnection.Main, "", 0)
                If DtSrc.Rows.Count = 0 Then
                    Return False
                End If

            End If

            ' CDate throws if the first cell is DBNull or not a date, and the Catch turns that
            ' into False.
            Dim b As DateTime = CDate(DtSrc.Rows(0)(0))

            Dim a(5) As String

            ' Year is padded to four digits, and month, day, minute and second to two, so month 3
            ' becomes "03". The hour is taken with Mid from its unpadded text, so hour 9 stays
            ' "9".
            a(0) = b.Year.ToString.PadLeft(4, "0"c)
            a(1) = b.Month.ToString.PadLeft(2, "0"c)
            a(2) = b.Day.ToString.PadLeft(2, "0"c)
            a(3) = Mid(b.Hour.ToString, 1, 2)
            a(4) = b.Minute.ToString.PadLeft(2, "0"c)
            a(5) = b.Second.ToString.PadLeft(2, "0"c)

            ' Joins the six parts in order with no separators.
            sSQL = String.Concat(a)

            ' Server_ID holds the date as CStr formats it, which follows the current culture, not
            ' the concatenated sSQL text.
            Lisans.Server_ID = CStr(b)
            Lisans.YDS_versiyon = My.Application.Info.Version.ToString

            DtSrc = AppStartup.QueryTable(StringTable.GetString2(830547), CommandKind.DbConnection.Main, "", 0)

            ' Only a result of exactly one row is used. Zero or several rows leave YDS_Aktivasyon
            ' unset.
            If DtSrc.Rows.Count = 1 Then
                If (DtSrc.Rows(0)(StringTable.GetString2(100784)) Is DBNull.Value) = False Then
                    Lisans.YDS_Aktivasyon = CStr(DtSrc.Rows(0)(StringTable.GetString2(100784)))
                End If
            End If

            DtSrc = AppStartup.QueryTable(StringTable.GetString2(830630), CommandKind.DbConnection.Main, "", 0)

            ' The same single-row rule applies here. Each non-null column is copied to its field,
            ' and a null column leaves that field at its default.
            If DtSrc.Rows.Count = 1 Then
                If (DtSrc.Rows(0)(StringTable.GetString2(23002)) Is DBNull.Value) = False Then
                    Lisans.Adres = CStr(DtSrc.Rows(0)(StringTable.GetString2(23002)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(85392)) Is DBNull.Value) = False Then
                    Lisans.Izin_no = CStr(DtSrc.Rows(0)(StringTable.GetString2(85392)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(30106)) Is DBNull.Value) = False Then
                    Lisans.FirmaMail = CStr(DtSrc.Rows(0)(StringTable.GetString2(30106)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(830988)) Is DBNull.Value) = False Then
                    Lisans.Firma_turu = CStr(DtSrc.Rows(0)(StringTable.GetString2(830988)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(80983)) Is DBNull.Value) = False Then
                    Lisans.Il = CStr(DtSrc.Rows(0)(StringTable.GetString2(80983)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(831005)) Is DBNull.Value) = False Then
                    Lisans.FirmaCep = CStr(DtSrc.Rows(0)(StringTable.GetString2(831005)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(53922)) Is DBNull.Value) = False Then
                    Lisans.Unvan = CStr(DtSrc.Rows(0)(StringTable.GetString2(53922)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(831012)) Is DBNull.Value) = False Then
                    Lisans.Urun_tanim = CStr(DtSrc.Rows(0)(StringTable.GetString2(831012)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(357504)) Is DBNull.Value) = False Then
                    Lisans.Vdaire = CStr(DtSrc.Rows(0)(StringTable.GetString2(357504)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(357529)) Is DBNull.Value) = False Then
                    Lisans.Vno = CStr(DtSrc.Rows(0)(StringTable.GetString2(357529)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(90008)) Is DBNull.Value) = False Then
                    Lisans.FirmaYetkili = CStr(DtSrc.Rows(0)(StringTable.GetString2(90008)))
                End If
                If (DtSrc.Rows(0)(StringTable.GetString2(696633)) Is DBNull.Value) = False Then
                    Lisans.Bak_Kul_Adi = CStr(DtSrc.Rows(0)(StringTable.GetString2(696633)))
                End If
            End If
            ' The returned lisans_sonuc is stored in sonuc, but the function's result depends only
            ' on reaching the next line without an exception.
            sonuc = AccessFlags.CheckLicense(Lisans)

            Return True
        Catch ex As Exception
            ' Any exception from the queries, the conversions or the CheckLicense call yields
            ' False.
            Return False
        End Try
    End Function
End Class
