' Holds this form's DevExpress controls (a main grid and view, a memo box, a history grid with
' five columns and a multi-line repository editor, group boxes, auto-hide dock containers with a
' detail dock panel, and several buttons), plus a WinForms timer, a splash-screen manager and a
' PageScraper document reference. Each control appears under two names. The only logic is a
' closing handler that writes a note and then returns attention to another window or control,
' depending on the multi-user setting.
Partial Public NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RightHideContainer As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents MemoText As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DetailGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LeftHideContainer As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DetailDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DetailDockContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents ExitButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HistoryGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents HistoryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents HistoryColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HistoryColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HistoryColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HistoryColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HistoryColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is a shared editor definition that grid columns can reference, so one memo
    ''' editor can show multi-line cell text wherever it is assigned.
    ''' </summary>
    Friend WithEvents DetailMemoEditor As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents HistoryGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PrintHistoryButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Declared WithEvents, so a method can take its Tick event through a Handles clause; the timer
    ''' fires only while it is enabled.
    ''' </summary>
    Public WithEvents WebBrowserTimer As Timer
    Public WithEvents SplashManager As DevExpress.XtraSplashScreen.SplashScreenManager
    ' The same controls under InitializeComponent's names (New joins the names above to them).
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AutoHideContainer1 As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Public WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents AutoHideContainer2 As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItem1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton17 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents Timer4 As Timer
    Public WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    ''' <summary>
    ''' Not WithEvents, so its events cannot be handled through Handles clauses; it stays Nothing
    ''' until some code assigns it.
    ''' </summary>
    Public Navigator As PageScraper.Document

    ''' <summary>
    ''' There is no Handles clause, so this runs only after AddHandler attaches it to an event. It
    ''' never sets e.Cancel, so it cannot stop the form from closing.
    ''' </summary>
    Private Sub HandleFormClosing(sender As Object, e As FormClosingEventArgs)
        Try
            ' Writes the fixed caption text through AppendNote before the branch, so it is
            ' recorded in both modes.
            AppendNote("HATA GÖNDERİM PENCERESİ")
            ' Only the value 1 counts as multi-user and restores FrmKntrl to its normal size; any
            ' other value, including 0, moves focus to ButtonEdit1 instead.
            If GenelParam.MultiUser = 1 Then
                FrmKntrl.WindowState = FormWindowState.Normal
            Else
                ButtonEdit1.Focus()
            End If
        Catch ex As Exception
            HATAMESAJ(ex, Me, sender, e)
            ErrorMessageDurum = 1
        End Try
    End Sub
End Class
