Partial NotInheritable Class DataEntryForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ConfirmButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResetButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CustomerLookup As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents QuantityColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DatePicker As DevExpress.XtraEditors.DateEdit
    Friend WithEvents StatusComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NameLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NotesLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ActiveCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CustomerLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ProductLookup As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProductLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents QuantityLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents QuantitySpin As DevExpress.XtraEditors.SpinEdit
End Class
