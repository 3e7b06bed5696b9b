' Shows the change-log rows from BILGI_DEGISIKLIK for one chosen month and one personnel selection
' in a DevExpress grid, and opens other forms for the focused row. The constructor fills the
' period list, and setting its index fires the period handler. That handler refreshes the
' personnel lookup for that month and then calls LoadReport. Changing the personnel, the period or
' the names checkbox all lead to LoadReport, which rebuilds the SQL and rebinds the grid. Menu and
' double-click actions read the focused row's ID, and the modal dialogs reload the report when
' they return OK.
Option Compare Text

Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Public NotInheritable Class PersonnelSignatureForm

    Public Sub New()
        InitializeComponent()
        ' Adds 25 entries, newest first, so an item's index equals how many months back it is:
        ' index 3 is the month three months before today.
        For ay As Integer = 0 To -24 Step -1
            PeriodCombo.Properties.Items.Add(System.Globalization.DateTimeFormatInfo.CurrentInfo.GetMonthName(DateAdd(DateInterval.Month, ay, Today).Month) & " " & DateAdd(DateInterval.Month, ay, Today).Year)
        Next
        ' Defaults to the previous month, and this fires PeriodCombo_SelectedIndexChanged, which
        ' fills the personnel lookup and loads the first report.
        PeriodCombo.SelectedIndex = 1
    End Sub

#Region " = GENEL FONKSİYONLAR = "

    Private Sub LoadReport()
        Dim table As DataTable
        Dim personnelFilter As String
        Dim sql As String
        Dim periodStart As Date
        Dim periodEnd As Date

        ' With no personnel chosen, the method returns before any query, and the grid keeps
        ' whatever it showed before.
        If PersonnelLookup.EditValue = "" Then Exit Sub

        ' Builds the first day of the selected month as a dotted day.month.year string for CDate
        ' to parse with the current culture. In March, index 2 gives "01.1." plus the year, the
        ' first of January.
        periodStart = CDate("01." & DateAdd(DateInterval.Month, PeriodCombo.SelectedIndex * -1, Today).Month & "." & DateAdd(DateInterval.Month, PeriodCombo.SelectedIndex * -1, Today).Year)
        ' Only the year and month of periodEnd reach the query, so any day inside the month would
        ' give the same filter.
        periodEnd = periodStart.AddMonths(1).AddDays(-1)

        ' Option Compare Text makes these captions match regardless of case. Any other text is
        ' taken as a single person and filtered by the lookup's ID, with single quotes doubled.
        Select Case PersonnelLookup.Text
            Case "TÜM PERSONEL"
                personnelFilter = "1 = 1"
                ReportView.ViewCaption = "Tüm Personel - Bilgi Giriş Değişiklikleri"
            Case "ÇALIŞAN PERSONEL"
                personnelFilter = "P.ISTENAYRILMA IS NULL"
                ReportView.ViewCaption = "Çalışan Personel - Bilgi Giriş Değişiklikleri"
            Case "AYRILAN PERSONEL"
                personnelFilter = "P.ISTENAYRILMA IS NOT NULL"
                ReportView.ViewCaption = "Ayrılan Personel - Bilgi Giriş Değişiklikleri"
            Case Else
                personnelFilter = "P.ID = '" & CStr(PersonnelLookup.EditValue).Replace("'", "''") & "'"
                ReportView.ViewCaption = PersonnelLookup.Text & " - Bilgi Giriş Değişiklikleri"
        End Select

        ' The SQL takes two shapes. With names shown, it joins PERSONEL and appends the personnel
        ' filter after the month test. Without names, it restricts users through a subquery.
        ' "WHERE 1 = 1" lets the month clause always begin with AND. Style 120 turns TARIH into
        ' yyyy-MM text for comparison.
        sql = "SELECT L.ID, L.TARIH, L.SANTIYE, L.ISLEM, L.ACIKLAMA, L.ESKI_DEGER, L.YENI_DEGER, L.KULLANICI, L.KAYIT_ZAMANI" &
            IIf(ShowNamesCheck.Checked, ", P.ISIM, P.GOREV, P.ONAYLAYAN", "") &
            " FROM BILGI_DEGISIKLIK L" &
            IIf(ShowNamesCheck.Checked, " INNER JOIN PERSONEL P ON P.KULLANICI = L.KULLANICI WHERE 1 = 1", " WHERE L.KULLANICI IN (SELECT P.KULLANICI FROM PERSONEL P WHERE " & personnelFilter & ")") &
            " AND CONVERT(varchar(7), L.TARIH, 120) = '" & CommandKind.FormatDate(periodEnd, "yyyy-MM") & "'" &
            IIf(ShowNamesCheck.Checked, " AND " & personnelFilter, "") &
            " ORDER BY L.TARIH, L.ID"

        table = AppStartup.QueryTable(sql, CommandKind.DbConnection.Main, "", 0)
        ReportGrid.DataSource = table
        ' These columns are shown only when the join supplies ISIM, GOREV and ONAYLAYAN.
        PersonnelColumn.Visible = ShowNamesCheck.Checked
        TaskColumn.Visible = ShowNamesCheck.Checked
        SignatureColumn.Visible = ShowNamesCheck.Checked
    End Sub

#End Region

#Region " INS FORMS "

    Private Sub PersonnelLookup_EditValueChanged(sender As Object, e As EventArgs) Handles PersonnelLookup.EditValueChanged
        LoadReport()
    End Sub

    Private Sub PeriodCombo_SelectedIndexChanged() Handles PeriodCombo.SelectedIndexChanged
        Dim period As Date
        ' An index of -1 occurs when the selection is cleared, and no period can be derived from
        ' it.
        If PeriodCombo.SelectedIndex = -1 Then Exit Sub

        period = DateAdd(DateInterval.Month, PeriodCombo.SelectedIndex * -1, Today)
        ' The lookup is refreshed with the selected month and year before LoadReport, so the
        ' personnel choices match the period being reported.
        PageScraper.ExecuteProcedure(PersonnelLookup, True, period.Month, period.Year, False, False, "", False)
        LoadReport()
    End Sub

    Private Sub PrintButton_Click(sender As Object, e As EventArgs) Handles PrintButton.Click
        AccessChecker.PrintGrid(ReportView, "")
    End Sub

    Private Sub ShowNamesCheck_CheckedChanged(sender As Object, e As EventArgs) Handles ShowNamesCheck.CheckedChanged
        LoadReport()
    End Sub

#End Region

#Region " INS GridView1 "

    Private Sub ReportView_CellMerge(sender As Object, e As CellMergeEventArgs) Handles ReportView.CellMerge
        ' Marking the event handled replaces the grid's default merging. For ESKI_DEGER and
        ' YENI_DEGER, e.Merge is left as it arrived.
        e.Handled = True
        If e.Column.FieldName <> "ESKI_DEGER" And e.Column.FieldName <> "YENI_DEGER" Then
            ' Adjacent rows merge only when they share the same log ID, so cells never span
            ' separate records.
            If ReportView.GetRowCellValue(e.RowHandle1, "ID") = ReportView.GetRowCellValue(e.RowHandle2, "ID") Then
                e.Merge = True
            Else
                e.Merge = False
            End If
        End If
    End Sub

    Private Sub ReportView_DoubleClick(sender As Object, e As EventArgs) Handles ReportView.DoubleClick
        Dim editForm As GridEditForm
        Dim recordId As Integer
        ' Opens a non-modal editor for the focused row inside this form's MDI parent.
        ' OpenSiteMenuItem_Click does the same.
        recordId = CInt(ReportView.GetFocusedRowCellValue("ID"))
        editForm = New GridEditForm(recordId)
        editForm.MdiParent = Me.MdiParent
        editForm.Show()
    End Sub

    Private Sub ReportView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles ReportView.PopupMenuShowing
        Dim hitInfo As GridHitInfo
        Dim view As GridView
        Try
            view = CType(sender, GridView)
            hitInfo = view.CalcHitInfo(e.Point)
            ' The menu items' enabled state is recalculated only when the click hits a row, but
            ' the menu is shown in every case.
            If hitInfo.InRow Then
                NewWorkMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.NewWork, ExportContext.IconKind.Add)
                NewControlMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.NewControl, ExportContext.IconKind.Add)
            End If
            RowContextMenu.Show(view.GridControl, e.Point)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " INS MENÜ "

    Private Sub NewWorkMenuItem_Click(sender As Object, e As EventArgs) Handles NewWorkMenuItem.Click
        Dim entryForm As DataEntryForm
        Dim recordId As Integer
        recordId = CInt(ReportView.GetFocusedRowCellValue("ID"))
        ' The form opens modally for the focused ID, and the grid reloads only when the dialog
        ' returns OK.
        entryForm = New DataEntryForm(1, recordId)
        entryForm.ShowDialog(Me)
        If entryForm.DialogResult = System.Windows.Forms.DialogResult.OK Then
            LoadReport()
        End If
    End Sub

    Private Sub NewControlMenuItem_Click(sender As Object, e As EventArgs) Handles NewControlMenuItem.Click
        Dim importForm As ImageImportForm
        Dim recordId As Integer
        recordId = CInt(ReportView.GetFocusedRowCellValue("ID"))
        ' Same pattern as NewWorkMenuItem_Click, but with the image import form.
        importForm = New ImageImportForm(1, recordId)
        importForm.ShowDialog(Me)
        If importForm.DialogResult = System.Windows.Forms.DialogResult.OK Then
            LoadReport()
        End If
    End Sub

    Private Sub OpenSiteMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSiteMenuItem.Click
        Dim editForm As GridEditForm
        Dim recordId As Integer
        recordId = CInt(ReportView.GetFocusedRowCellValue("ID"))
        editForm = New GridEditForm(recordId)
        editForm.MdiParent = Me.MdiParent
        editForm.Show()
    End Sub

#End Region

End Class
