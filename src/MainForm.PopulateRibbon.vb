' Builds ribbon buttons from database rows for the current user. PopulateRibbon runs one of two
' queries, both keyed on the user's id, and walks the returned rows. Each row names a ribbon page,
' a group, a caption, a tooltip and an optional image. A row is added only when the
' ExportContext.IsAllowed check for its page passes. New groups are created on demand, and every
' button is wired to the shared OpenRecordItemClick handler.
Imports System.Data.SqlClient
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports
Imports System.Runtime.InteropServices
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.API.Native
Imports DevExpress.XtraSpreadsheet.Utils

Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' A type of 1 selects a dedicated query; any other value, including the default 0, is inserted
    ''' into the second query's text.
    ''' </summary>
    Public Sub PopulateRibbon(Optional ByVal type As Integer = 0)

        Dim islemizindurumu As Boolean
        Dim dt As DataTable

        If type = 1 Then
            ' The user id is concatenated into four places in the query text, and EmbeddedData
            ' supplies the connection kind and final argument.
            dt = AppStartup.QueryTable(StringTable.GetString2(20654) & ExportContext.AuthCredentials.Current.UserId & StringTable.GetString2(20792) & ExportContext.AuthCredentials.Current.UserId & StringTable.GetString2(20859) & ExportContext.AuthCredentials.Current.UserId & StringTable.GetString2(20934) & ExportContext.AuthCredentials.Current.UserId & StringTable.GetString2(21005), CType(EmbeddedData.ReadInt32(2636), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(2640))
        Else
            dt = AppStartup.QueryTable(StringTable.GetString2(21046) & ExportContext.AuthCredentials.Current.UserId & StringTable.GetString2(20792) & ExportContext.AuthCredentials.Current.UserId & StringTable.GetString2(20859) & ExportContext.AuthCredentials.Current.UserId & StringTable.GetString2(20934) & ExportContext.AuthCredentials.Current.UserId & StringTable.GetString2(21186) & type & StringTable.GetString2(21211), CType(EmbeddedData.ReadInt32(2692), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(2696))
        End If

        ' Each row adds at most one button, so calling this again on the same ribbon adds another
        ' button per row while reusing groups with matching text.
        For i As Integer = 0 To dt.Rows.Count - 1
            Dim RibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage
            Dim RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
            Dim RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup


            Dim bubaslikgoster As Boolean = False
            Dim ImageX As System.Drawing.Image = Nothing
            ' In VB a Dim without an initializer inside a loop keeps its value across iterations,
            ' so sayac starts at 0 and keeps counting from row to row: the first new group gets
            ' suffix 0, the next 1, and so on.
            Dim sayac As Integer
            ' This reset is required because the flag is declared outside the loop; without it, a
            ' row whose page matches no branch would inherit the previous row's permission.
            islemizindurumu = False

            ' The image column may be null, in which case ImageX stays Nothing and the default
            ' icon is used later.
            If Not dt.Rows(i)(StringTable.GetString2(21246)) Is DBNull.Value Then
                ImageX = CType(CommandKind.ByteArrayToImage(CType(dt.Rows(i)(StringTable.GetString2(21246)), Byte())), System.Drawing.Image)
            End If

            Dim sayfa As String = CStr(dt.Rows(i)(StringTable.GetString2(17442)))
            ' Two different page values both map to RibbonPage1, each with its own permission
            ' check. A value matching no branch leaves the flag False, so that row is skipped.
            If sayfa = StringTable.GetString2(21255) Then
                RibbonPage = RibbonPage1
                islemizindurumu = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(2720), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(2724), ExportContext.IconKind))
            ElseIf sayfa = StringTable.GetString2(21258) Then
                RibbonPage = RibbonPage2
                islemizindurumu = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(2736), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(2740), ExportContext.IconKind))
            ElseIf sayfa = StringTable.GetString2(21261) Then
                RibbonPage = RibbonPage3
                islemizindurumu = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(2752), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(2756), ExportContext.IconKind))
            ElseIf sayfa = StringTable.GetString2(21264) Then
                RibbonPage = RibbonPage4
                islemizindurumu = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(2768), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(2772), ExportContext.IconKind))
            ElseIf sayfa = StringTable.GetString2(21267) Then
                RibbonPage = RibbonPage1
                islemizindurumu = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(2784), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(2788), ExportContext.IconKind))
            End If

            If islemizindurumu Then
                ' The first existing group whose Text equals the row's group column is reused.
                ' Later groups with the same text are never reached.
                For Each RibbonPageGroup2 In RibbonPage.Groups
                    bubaslikgoster = False
                    If RibbonPageGroup2.Text = CStr(dt.Rows(i)(StringTable.GetString2(21270))) Then
                        bubaslikgoster = True
                        RibbonPageGroup1 = RibbonPageGroup2
                        Exit For
                    End If
                Next

                ' No match was found, so a group is created and given a unique name from the
                ' running counter.
                If bubaslikgoster = False Then
                    RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
                    RibbonPageGroup1.Text = CStr(dt.Rows(i)(StringTable.GetString2(21270)))
                    RibbonPageGroup1.Name = StringTable.GetString2(21332) & sayac
                    sayac += 1
                    RibbonPage.Groups.Add(RibbonPageGroup1)
                End If

                Dim BarButtonItem1 As DevExpress.XtraBars.BarButtonItem = New DevExpress.XtraBars.BarButtonItem()
                BarButtonItem1.Caption = CStr(dt.Rows(i)(StringTable.GetString2(21345)))
                BarButtonItem1.Tag = CStr(dt.Rows(i)(StringTable.GetString2(20649)))
                If ImageX Is Nothing Then
                    BarButtonItem1.ImageOptions.LargeImage = AppResources.tableofcontent_32x32
                Else
                    BarButtonItem1.ImageOptions.LargeImage = ImageX
                End If

                Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
                ToolTipItem1.Text = CStr(dt.Rows(i)(StringTable.GetString2(20632)))
                Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
                SuperToolTip1.Items.Add(ToolTipItem1)
                BarButtonItem1.SuperTip = SuperToolTip1

                RibbonPageGroup1.ItemLinks.Add(BarButtonItem1)
                ' All buttons share one handler, so the Tag set above and the caption are what
                ' distinguish one button's click from another's.
                AddHandler BarButtonItem1.ItemClick, AddressOf OpenRecordItemClick
            End If
        Next
    End Sub

End Class
