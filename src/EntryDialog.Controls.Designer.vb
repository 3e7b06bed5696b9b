Public Partial NotInheritable Class EntryDialog
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents StartDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EndDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CustomerLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CustomerLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents CustomerGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SearchTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents StatusComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ReferenceTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SearchButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ClearButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TotalLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AmountTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ErrorLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProductLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents ProductGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents QuantityColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TotalColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
