' Handles clicks on the grid row popup menu, where each menu button's Tag string selects what
' happens. OnOpenSelectedRow reads the focused row of the main grid view, opens the matching
' editor modally for that row and disposes it when the dialog closes. OnBarItemClicked passes the
' Tag to ApplyFormatByName instead. Both handlers close itemPopupMenu, and AccessMode supplies the
' first constructor argument for several editors.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils.Frames
Imports DevExpress.Utils.Menu
Imports DevExpress.Skins
Imports DevExpress.Utils.Controls
Imports DevExpress.XtraEditors.ButtonsPanelControl
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraReports.Templates
Imports DevExpress.DataAccess.Sql
Imports DevExpress.DataAccess.ConnectionParameters
Imports DevExpress.DataAccess
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraBars.Customization
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.DataProcessing
Imports DevExpress.Utils.Serialization
Imports SelroTor.Yetkilendirme.Helpers
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraEditors.Filtering.Templates
Imports DevExpress.XtraGrid
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraVerticalGrid.Events
Imports DevExpress.Spreadsheet
Imports DevExpress.XtraReports.Design
Imports DevExpress.XtraRichEdit

Partial Public Class MainForm3
    Inherits XtraForm

    ''' <summary>
    ''' The focused row's id is read before the switch, so every branch, including the fallback,
    ''' works on the same row.
    ''' </summary>
    Private Sub OnOpenSelectedRow(sender As Object, e As EventArgs)
        Try
            Dim view As GridView = CType(mainGrid.MainView, GridView)
            ' The popup is hidden before any modal dialog opens, so it does not stay on screen
            ' over the dialog.
            itemPopupMenu.HidePopup()
            ' The clicked item must be a BarButtonItem whose Tag holds the key string; the key is
            ' compared against StringTable entries in the Select Case.
            Dim editorKey As String = CStr(CType(CType(e, ItemClickEventArgs).Item, BarButtonItem).Tag)
            Dim rowId As Integer = CInt(view.GetFocusedRowCellValue(StringTable.GetString2(16747)))
            Select Case editorKey
                Case StringTable.GetString2(383649)
                    Dim rKural As New DataEntryForm(AccessMode.Arayüz_Kuralları, rowId)
                    rKural.ShowDialog(Me)
                    rKural.Dispose()
                Case StringTable.GetString2(383670)
                    Dim rKural As New ImageImportForm(AccessMode.Özel_kural, rowId)
                    rKural.ShowDialog(Me)
                    rKural.Dispose()
                Case StringTable.GetString2(383707)
                    Dim rKural As New SampleReportForm(AccessMode.Tahvil_kuralı, rowId)
                    rKural.ShowDialog(Me)
                    rKural.Dispose()
                Case StringTable.GetString2(383726)
                    ' Only this editor takes three extra values; here they are passed as zeros, an
                    ' empty string and Date.MinValue.
                    Dim rKural As New DataEntryForm2(AccessMode.Tahvil_kuralı, rowId, 0, 0, "", Date.MinValue)
                    rKural.ShowDialog(Me)
                    rKural.Dispose()
                Case StringTable.GetString2(383745)
                    Dim rKural As New NoteEditForm(AccessMode.Fonetik_kurallar, rowId)
                    rKural.ShowDialog(Me)
                    rKural.Dispose()
                Case StringTable.GetString2(383760)
                    ' This branch and the next pass a number read from EmbeddedData as the first
                    ' argument instead of an AccessMode value.
                    Dim rKural As New EntryDialog(EmbeddedData.ReadInt32(123640), rowId)
                    rKural.ShowDialog(Me)
                    rKural.Dispose()
                Case StringTable.GetString2(383777)
                    Dim rKural As New ConfigurationForm(EmbeddedData.ReadInt32(123652), rowId)
                    rKural.ShowDialog(Me)
                    rKural.Dispose()
                Case Else
                    ' Any key without its own case goes here with the id negated, so row 42
                    ' becomes -42. The last argument is True only when another cell of the focused
                    ' row, as text, equals a fixed StringTable entry.
                    PageScraper.ShowDatabaseDialog(rowId * -1, editorKey, Me, view.GetFocusedRowCellValue(StringTable.GetString2(60493)).ToString() = StringTable.GetString2(384121))
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The popup is closed after the format is applied, which is the reverse of the order in
    ''' OnOpenSelectedRow.
    ''' </summary>
    Private Sub OnBarItemClicked(sender As Object, e As ItemClickEventArgs)
        Me.ApplyFormatByName(CStr(CType(e.Item, BarButtonItem).Tag))
        itemPopupMenu.HidePopup()
    End Sub

    ''' <summary>
    ''' The values are fixed integers from 1 to 7, and three of them are passed to the row editors
    ''' above.
    ''' </summary>
    Public Enum AccessMode
        Kural_ekranı = 1
        Sayı_kuralı = 2
        Grok_kuralı = 3
        [Arayüz_Kuralları] = 4
        [Özel_kural] = 5
        Tahvil_kuralı = 6
        Fonetik_kurallar = 7
    End Enum
End Class
