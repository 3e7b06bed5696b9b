Partial NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents StartDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NameEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DueDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DueDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NameRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents DateRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents MainGrid As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DetailGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PropertyGrid As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents TextRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ComboRepository As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DateRepository As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents CheckRepository As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents NoteRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents CategoryRow As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents ValueRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
End Class
