Partial Class ImageImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ProductSearch As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents ItemsGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StockColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SupplierColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SubtitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CategoryComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents NoteLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HintLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NotesMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents QuantitySpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ApplyButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BannerSlider As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ResetButton As DevExpress.XtraEditors.SimpleButton
End Class
