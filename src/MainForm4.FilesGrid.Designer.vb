Partial Public NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirstEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents SecondEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ThirdEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents FourthEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents FifthEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents SixthEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents SeventhEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EighthEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents NinthEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents TenthEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EleventhEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents FilesGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FirstGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesMemoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FirstLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SecondLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ThirdLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FourthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FifthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FirstButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SecondButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InputTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DateInputEdit As DevExpress.XtraEditors.DateEdit
End Class
