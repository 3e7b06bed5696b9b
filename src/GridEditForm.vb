' Builds an editing window for one record chosen by integer id: the constructor loads that
' record's row, binds it to two vertical grids and several editors, fills two choice lists from
' further queries, prepares the detail and summary grids, and adds nine entries to an export popup
' menu. If the record query's row-count check takes the message-box branch, none of this binding
' or menu setup happens, and the form keeps only its title and id. The remaining private helpers
' validate child controls, pass exceptions to the error log, clear the Visual Basic Err object,
' and read back the Tag of every export menu item in menu order.
Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each of these three row lists starts empty, so rows can be added without a Nothing check.
    ''' </summary>
    Private _detailRows As List(Of DevExpress.XtraVerticalGrid.Rows.EditorRow) = New List(Of DevExpress.XtraVerticalGrid.Rows.EditorRow)
    Private _editorRowsB As List(Of DevExpress.XtraVerticalGrid.Rows.EditorRow) = New List(Of DevExpress.XtraVerticalGrid.Rows.EditorRow)
    Private _editorRowsC As List(Of DevExpress.XtraVerticalGrid.Rows.EditorRow) = New List(Of DevExpress.XtraVerticalGrid.Rows.EditorRow)

    Public Sub New(ByVal id As Integer)
        InitializeComponent()
        ' The title is the id's text followed by a stored string.
        Me.Text = CStr(id) & StringTable.GetString(21956)
        _recordId = id
        ' The record is fetched by appending the id's text to a stored query string, so the id has
        ' to be set before any later step uses it.
        Dim recordTable As DataTable = AppStartup.QueryTable(StringTable.GetString(428747) & CStr(id), CType(EmbeddedData.ReadInt32(114128), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(114132))
        Dim firstListTable, secondListTable As DataTable
        Dim startDate As Date
        ' The row-count test becomes a 0 or 1 flag that is compared with a stored integer; one
        ' branch only shows a message, the other fills the whole form.
        If If(recordTable.Rows.Count = EmbeddedData.ReadInt32(114136), 1, 0) = EmbeddedData.ReadInt32(114140) Then
            MsgBox(StringTable.GetString(428826), CType(EmbeddedData.ReadInt32(114144), MsgBoxStyle), SessionSettings.Value)
        Else
            startDate = CDate(StringTable.GetString(321979))
            If If(recordTable.Rows(EmbeddedData.ReadInt32(114148))(StringTable.GetString(428867)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(114152) Then startDate = CDate(recordTable.Rows(EmbeddedData.ReadInt32(114156))(StringTable.GetString(428867)))
            If If(recordTable.Rows(EmbeddedData.ReadInt32(114160))(StringTable.GetString(89925)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(114164) Then _intValueB = CInt(recordTable.Rows(EmbeddedData.ReadInt32(114168))(StringTable.GetString(89925)))
            If If(ExportContext.AuthCredentials.LoginCredentials.UserName = "", 1, 0) = EmbeddedData.ReadInt32(114180) Then
                ProtectedHolder125.SetVisible(relatedRecordEdit, EmbeddedData.ReadInt32(114184) <> 0)
                ' IIf evaluates both arms, then shows either the number or an empty string,
                ' depending on whether the number is above a stored threshold.
                relatedRecordEdit.EditValue = IIf(_intValueB > EmbeddedData.ReadInt32(114188), _intValueB, "")
                InstanceHolder683.SetValue(relatedRecordEdit, StringTable.GetString(428908) & CStr(_intValueB))
            End If
            ' Both vertical grids get the same DataTable, so they show the same rows.
            recordVerticalGrid.DataSource = recordTable
            summaryVerticalGrid.DataSource = recordTable
            Orbit.SetValue(firstNoteEdit, CStr(recordTable.Rows(EmbeddedData.ReadInt32(114208))(StringTable.GetString(79344))))
            ' The note editor first receives the column text through Orbit.SetValue, and then its
            ' EditValue is cleared.
            firstNoteEdit.EditValue = ""
            Orbit.SetValue(secondNoteEdit, CStr(recordTable.Rows(EmbeddedData.ReadInt32(114212))(StringTable.GetString(79386))))
            secondNoteEdit.EditValue = ""
            firstListTable = AppStartup.QueryTable(StringTable.GetString(428929), CType(EmbeddedData.ReadInt32(114216), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(114220))
            ' The loop start, end offset, step and column index are all stored integers; CStr
            ' throws on a DBNull cell.
            For i As Integer = EmbeddedData.ReadInt32(114224) To firstListTable.Rows.Count - EmbeddedData.ReadInt32(114228) Step EmbeddedData.ReadInt32(114236)
                firstChoiceList.Items.Add(CStr(firstListTable.Rows(i)(EmbeddedData.ReadInt32(114232))))
            Next
            secondListTable = AppStartup.QueryTable(StringTable.GetString(429042), CType(EmbeddedData.ReadInt32(114240), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(114244))
            For j As Integer = EmbeddedData.ReadInt32(114248) To secondListTable.Rows.Count - EmbeddedData.ReadInt32(114252) Step EmbeddedData.ReadInt32(114260)
                secondChoiceList.Items.Add(CStr(secondListTable.Rows(j)(EmbeddedData.ReadInt32(114256))))
            Next
            PageScraper.ExportToSpreadsheet(detailGridControl, _recordId)
            PageScraper.SetupGrid(summaryGridControl, EmbeddedData.ReadInt32(114264) <> 0)
            ControlEnabler.SetValue(actionButton, EmbeddedData.ReadInt32(114268) <> 0)
            SlotHolder085.Execute(SharedInstanceHolder057.GetValue(mainLayoutControl))
            ' Each call passes three stored strings and a flag derived from a stored integer, and
            ' adds one item to the export menu.
            AddExportMenuItem(exportPopupMenu, StringTable.GetString(384588), StringTable.GetString(384631), StringTable.GetString(270743), EmbeddedData.ReadInt32(114272) <> 0)
            AddExportMenuItem(exportPopupMenu, StringTable.GetString(384543), StringTable.GetString(381831), StringTable.GetString(273530), EmbeddedData.ReadInt32(114276) <> 0)
            AddExportMenuItem(exportPopupMenu, StringTable.GetString(384670), StringTable.GetString(262636), StringTable.GetString(274961), EmbeddedData.ReadInt32(114280) <> 0)
            AddExportMenuItem(exportPopupMenu, StringTable.GetString(384701), StringTable.GetString(384746), StringTable.GetString(274922), EmbeddedData.ReadInt32(114284) <> 0)
            AddExportMenuItem(exportPopupMenu, StringTable.GetString(384813), StringTable.GetString(384854), StringTable.GetString(22836), EmbeddedData.ReadInt32(114288) <> 0)
            AddExportMenuItem(exportPopupMenu, StringTable.GetString(384937), StringTable.GetString(384968), StringTable.GetString(269592), EmbeddedData.ReadInt32(114292) <> 0)
            AddExportMenuItem(exportPopupMenu, StringTable.GetString(384997), StringTable.GetString(385030), StringTable.GetString(385071), EmbeddedData.ReadInt32(114296) <> 0)
            AddExportMenuItem(exportPopupMenu, StringTable.GetString(385096), StringTable.GetString(385127), StringTable.GetString(385186), EmbeddedData.ReadInt32(114300) <> 0)
            AddExportMenuItem(exportPopupMenu, StringTable.GetString(429236), StringTable.GetString(429253), StringTable.GetString(428653), EmbeddedData.ReadInt32(114304) <> 0)
            ' The image is applied to the menu item at a stored index, so that item must already
            ' exist from the calls above.
            ApplyButtonImage(exportPopupMenu.ItemLinks(EmbeddedData.ReadInt32(114308)).Item)
        End If
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only managed components are disposed, and only when called from Dispose, not from a
        ' finalizer.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Private Function ValidateEntries(Optional ByVal showErrors As Boolean = True) As Boolean
        ' The optional argument does not change the result, which is the value of ValidateChildren
        ' for the form's child controls.
        Return ValidateChildren()
    End Function

    Private Sub HataKaydet(ByVal ex As Exception)
        ErrorLog.Write(ex)
    End Sub

    Private Sub SessionHatasiGizle()
        ' This resets the Err object, so any error it held can no longer be read afterwards.
        Err.Clear()
    End Sub

    Private Function MostYazılacakKolonAdresleriListele(ByVal menu As DevExpress.XtraBars.PopupMenu) As List(Of String)
        ' The result keeps the menu's link order and holds one entry per link.
        Return menu.ItemLinks.Cast(Of DevExpress.XtraBars.BarItemLink)().Select(Function(l) CStr(l.Item.Tag)).ToList()
    End Function
End Class
