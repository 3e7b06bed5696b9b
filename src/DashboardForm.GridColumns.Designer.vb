Partial Class DashboardForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirstGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteEditor As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents MenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NinthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwelfthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventeenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckedFilterBox As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EighteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NineteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwentiethGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwentyFirstGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwentySecondGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwentyThirdGridColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
