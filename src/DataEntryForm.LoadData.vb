' Part of the data entry form: it loads the category choices from a database query into a combo
' box and declares the form's editor repository items and buttons, which are wired up through
' WithEvents.
Imports DevExpress.Utils
Imports DevExpress.Utils.Paint
Imports DevExpress.Utils.Skins
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers

Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository


Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control

Imports DevExpress.Spreadsheet

Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraSpreadsheet.Commands

Partial Public NotInheritable Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents RepositoryTextEdit1 As RepositoryItemTextEdit
    Friend WithEvents RepositoryComboBox1 As RepositoryItemComboBox
    Friend WithEvents RepositoryDateEdit1 As RepositoryItemDateEdit
    Friend WithEvents RepositoryCheckEdit1 As RepositoryItemCheckEdit
    Friend WithEvents RepositoryTextEdit2 As RepositoryItemTextEdit

    Friend WithEvents SaveButton2 As SimpleButton
    Friend WithEvents CancelButton2 As SimpleButton

    ''' <summary>
    ''' Builds the query text from two string-table pieces joined around an embedded number, runs it
    ''' through AppStartup.QueryTable, and copies one column of the returned table into the combo
    ''' box.
    ''' </summary>
    Private Sub LoadData()
        Dim table As DataTable = AppStartup.QueryTable(StringTable.GetString2(371235) & EmbeddedData.ReadInt32(83432) & StringTable.GetString2(371340), CType(EmbeddedData.ReadInt32(83436), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(83440))

        ' Clearing first makes a repeated call replace the list rather than append duplicate
        ' entries.
        Me.CategoryComboEdit.Properties.Items.Clear()
        ' Both loop bounds come from embedded values, so which rows get read depends on them; each
        ' row in range adds its named column's value in row order.
        For i As Integer = EmbeddedData.ReadInt32(83444) To table.Rows.Count - EmbeddedData.ReadInt32(83448)
            Me.CategoryComboEdit.Properties.Items.Add(table.Rows(i)(StringTable.GetString2(20632)))
        Next
    End Sub
End Class
