' Adds one export entry for a named column to a DevExpress popup menu: it builds a bar button,
' stores the linked table and column names on it, routes its click to the form's shared handler,
' and then passes the menu to MostYazılacakKolonAdresleriListele.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets Handles clauses receive these controls' events.
    ''' </summary>
    Friend WithEvents FirstDataColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondDataColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdDataColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnContextMenu As ContextMenuStrip
    Friend WithEvents TablePropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents ColumnPropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents FourthDataColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthDataColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthDataColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MaxLengthTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents CarrierSystemComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents SeventhDataColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesMemoEdit As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents ContextColumnPropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents ContextTablePropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents DateEdit As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents ExtraTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    Private Sub AddExportMenuItem(Ekleme As PopupMenu, KolonAdi As String, BağlıTabloAdi As String, BağlıKolonAdi As String, Optional Word As Boolean = True)

        Try
            ' DropDownOwner is cleared first, so the button is constructed with a Nothing manager
            ' and reaches the menu only through the link added next.
            DropDownOwner = Nothing
            Dim ItemNormal As BarButtonItem = New BarButtonItem(DropDownOwner, KolonAdi)
            Ekleme.ItemLinks.Add(ItemNormal)

            ItemNormal.Caption = KolonAdi
            ' Tag holds the linked column name and Hint holds the linked table name, so both can
            ' be read back from the clicked item.
            ItemNormal.Tag = BağlıKolonAdi
            ItemNormal.Hint = BağlıTabloAdi
            ItemNormal.Description = KolonAdi
            ItemNormal.Enabled = True
            ' Word defaults to True and selects the Word icon, while False selects the Excel icon;
            ' IIf reads both resources either way.
            ItemNormal.ImageOptions.Image = IIf(Word = True, AppResources.Word_2_icon, AppResources.Excel_2_icon)
            AddHandler ItemNormal.ItemClick, AddressOf OnBarItemClick

            MostYazılacakKolonAdresleriListele(Ekleme)

        Catch ex As Exception
            ' The exception is not rethrown, so an item that was already linked stays in the menu.
            HataKaydet(ex)
            SessionHatasiGizle()
        End Try

    End Sub

End Class
