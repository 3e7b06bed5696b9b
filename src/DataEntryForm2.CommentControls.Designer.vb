Partial Class DataEntryForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CommentGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents CommentGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NewCommentButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CommentMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CommentLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TaskTypeComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents AssigneeRoleLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SecondGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CommentRepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AssignmentDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AssignmentDateCaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CreatedByLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NoteLabel As DevExpress.XtraEditors.LabelControl
End Class
