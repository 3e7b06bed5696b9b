' Fetches the current user's steel test reports from a report web service and passes each report,
' as an array of text rows, to a database command for analysis. SendSteelReport first builds the
' request user. It then opens a service client, reads the report list and closes the client before
' any rows are built. The Boolean result tells the caller whether at least one report was
' accepted.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Drawing.Text
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Windows.Forms
Imports DevExpress.LookAndFeel
Imports DevExpress.Spreadsheet
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.Utils.Serialization
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Localization
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit.Crypto
Imports DevExpress.XtraRichEdit.Fields
Imports DevExpress.XtraSplashScreen
Imports DURU_Helper
Imports HtmlAgilityPack
Imports SelroTor.Servis_brirador

Partial Public NotInheritable Class BuildingReportSender

    Private Shared Function SendSteelReport() As Boolean

        Try

            ' Becomes True once any report's analysis command returns below 1, so a single
            ' accepted report makes the whole call succeed, unless an exception ends the loop.
            Dim _baglantiyapilabildimi As Boolean = False

            Dim kullanici As New YapDenRaporKullanici
            kullanici = BuildReportUser()
            ' Returning Nothing from a Boolean function yields False, so a missing user reads as
            ' nothing sent.
            If IsNothing(kullanici) = True Then Return Nothing

            Dim binding As New System.ServiceModel.BasicHttpBinding()
            ' Receive and send timeouts of one hour thirty minutes, and the Int32.MaxValue size
            ' limits, let a long call return a large report list without the binding cutting it
            ' off.
            binding.ReceiveTimeout = New TimeSpan(1, 30, 0)
            binding.MaxBufferSize = Int32.MaxValue
            binding.MaxBufferPoolSize = Int32.MaxValue
            binding.MaxReceivedMessageSize = Int32.MaxValue
            binding.SendTimeout = New TimeSpan(1, 30, 0)

            Dim endpoint As System.ServiceModel.EndpointAddress = New System.ServiceModel.EndpointAddress(_serviceAddress)
            Dim istemciCelik As ReportServicesClient = New ReportServicesClient(binding, endpoint)

            Dim _celikSonuc As New SonucOfArrayOfYapDenRaporCelikD3WTrpqc
            Try
                _celikSonuc = istemciCelik.CelikListesi(kullanici)
            Finally
                ' Closing in Finally releases the client even when CelikListesi throws; that
                ' exception then reaches the outer handler.
                SiteNoteSync.CloseClient(istemciCelik)
            End Try

            ' The note is logged and shown in a message box only when the call succeeded and
            ' Aciklama is non-empty.
            If (_celikSonuc.Aciklama = "") = False And _celikSonuc.Basarili = True Then
                PageScraper.RunGuarded(StringTable.GetString2(766448), StringTable.GetString2(763541) & _celikSonuc.Aciklama, Nothing, ErrorHolder.Error)
                Dim soru = MsgBox(StringTable.GetString2(501382) & _celikSonuc.Aciklama, MsgBoxStyle.Information, SessionSettings.Value)
            End If
            ' An exception here ends the loop for the remaining reports and counts as not sent,
            ' so the saved time stays and the next run covers them again.
            Try

                For Each _celik In _celikSonuc.Deger

                    ' An upper bound of Count + 1 gives Count + 2 slots. Index 0 holds the header,
                    ' samples fill 2 through Count + 1, and index 1 stays Nothing. For three
                    ' samples the array runs 0 to 4, with sample rows at 2, 3 and 4.
                    Dim satirBirlestir(_celik.Numuneler.Count() + 1) As String

                    Dim _sira As Integer = 1

                    satirBirlestir(0) = "ANALİZ 2" & _celik.Lab & "NUMNO:" & _celik.AnaNumuneNo & "^"


                    For Each _numune In _celik.Numuneler
                        ' The progress text uses _sira before it is incremented, so the first
                        ' sample shows 1, next to the number of reports in Deger.
                        SplashScreenManager.Default.SetWaitFormDescription(StringTable.GetString2(766574) & _sira & StringTable.GetString2(272940) & _celikSonuc.Deger.Length & StringTable.GetString2(43269))

                        _sira += 1
                        ' Each row repeats the report fields Uretici, YerKullanim, Ihzarat,
                        ' Irsaliye and Lab beside the sample's own values, joined by the same
                        ' table string. Kutle, Cekme, Akma and Kopuz pass through Bicimlendir with
                        ' the "0.000" and "0,000" patterns, and a missing Cap leaves an empty
                        ' field. If CDec fails on Ihzarat, the inner handler ends the loop.
                        satirBirlestir(_sira) = StringTable.GetString2(766631) & _numune.AnaNumuneNo &
                            StringTable.GetString2(40244) & _celik.Uretici &
                            StringTable.GetString2(40244) & _celik.YerKullanim &
                            StringTable.GetString2(40244) & CDec(_celik.Ihzarat) &
                            StringTable.GetString2(40244) & _celik.Irsaliye &
                            StringTable.GetString2(40244) & If(_numune.Cap IsNot Nothing, CStr(_numune.Cap), Nothing) &
                            StringTable.GetString2(40244) & _numune.Tip &
                            StringTable.GetString2(40244) & _numune.Kutle.ToString.Bicimlendir("0.000", "0,000") &
                            StringTable.GetString2(40244) & _numune.Cekme.ToString.Bicimlendir("0.000", "0,000") &
                            StringTable.GetString2(40244) & _numune.Akma.ToString.Bicimlendir("0.000", "0,000") &
                            StringTable.GetString2(40244) & _numune.Kopuz.ToString.Bicimlendir("0.000", "0,000") &
                            StringTable.GetString2(40244) & _numune.Sinif &
                            StringTable.GetString2(40244) & _celik.Lab & StringTable.GetString2(18070)

                    Next

                    ' The header and sample rows for one report go to ExecuteCommand in a single
                    ' call.
                    Dim sonuc = AppStartup.ExecuteCommand("", CommandKind.DbConnection.Text, "", 1, "", Nothing, StringTable.GetString2(140730), satirBirlestir)

                    If sonuc < 1 Then
                        _baglantiyapilabildimi = True
                        ' The log entry carries the rows just sent together with the report's
                        ' AnaNumuneNo.
                        Dim soru = PageScraper.RunGuarded(StringTable.GetString2(766448), "Analiz işlemine gönderildi. Parti No: " & _celik.AnaNumuneNo, satirBirlestir, ErrorHolder.Error)
                    End If

                Next

            Catch ex As Exception
                ' Resetting the flag makes the call return False even when earlier reports were
                ' already accepted.
                _baglantiyapilabildimi = False
                PageScraper.RunGuarded(StringTable.GetString2(766448), "", Nothing, ex)
            End Try


            Return _baglantiyapilabildimi

        Catch ex As Exception
            ' After this handler the function reaches End Function without a Return, so it yields
            ' the Boolean default False.
            PageScraper.RunGuarded(StringTable.GetString2(766448), "", Nothing, ex)
        End Try


    End Function

End Class
