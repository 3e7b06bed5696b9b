Partial Class ControlSamplesForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents NameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FormatComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents EnabledCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PathTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FilterTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ModeRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FormatLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ExportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ButtonGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameRepositoryEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
End Class
