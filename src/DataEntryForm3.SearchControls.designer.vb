Partial Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ResultsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SearchButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ExportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents QuantitySpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ActiveCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ShowDetailsCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents StatusCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AmountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OwnerColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TagsRepository As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TagsCombo As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents HintLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IncludeArchivedCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents FolderButtonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents Behaviors As DevExpress.Utils.Behaviors.BehaviorManager
End Class
