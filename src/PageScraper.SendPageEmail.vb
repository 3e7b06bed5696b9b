Imports System.Data.SqlClient
Imports HtmlAgilityPack
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Partial Public NotInheritable Class PageScraper
    Public Shared Function SendPageEmail(html As String) As Boolean


        Try

            Sable.Write("Email Gönderiliyor")
            html = DragHandlers.Normalize(html)

            Dim doc As HtmlDocument = New HtmlDocument()

            doc.LoadHtml(SharedHolder151.GetContent(html))

            Dim Kime As String = doc.GetElementbyId("confirm-email").Attributes("value").Value
            Dim baslik As String = doc.GetElementbyId("confirm-subject").Attributes("value").Value
            Dim Icerik As String = doc.GetElementbyId("confirm-content").Attributes("value").Value


            If Kime = "" Then
                CommandKind.WriteLog("", "" & html, ExportContext.AuthCredentials.Mail, ExportContext.AuthCredentials.Warning, Nothing, ErrorHolder.Error)
                ShowBalloonTip("", "E-Mail hesap adresi boş olamaz." & vbNewLine & "Kullanıcı İşlemlerinden detayları girilmeli.", ToolTipIcon.Info, 5000, Nothing, ErrorNotificationHolder.ErrorNotification)
                Return False
            End If


            Dim sonuc As Integer = AppStartup.ExecuteCommand("" & baslik.Replace("'", "''") & "" & Icerik.Replace("'", "''") & "" & Kime.Replace("'", "''") & "", CommandKind.DbConnection.Main, "", 0, "", Nothing, "", DefaultOptions.Value)

            If sonuc < 1 Then
                MsgBox("İşlem Hatalı Oldu. Mesaj Gönderilemedi.", MsgBoxStyle.Exclamation, SessionSettings.Value)
                Return False
            End If

        Catch ex As Exception

            If PhotoHolder046.IsDebuggerAttached() Then
                CommandKind.SetErrorCode(999)
                InstanceHolder12.Run()
            End If
            If html Like "Error in email address" Then
                Return False
            Else
                Return False
            End If


        End Try

        Return True

    End Function

End Class
