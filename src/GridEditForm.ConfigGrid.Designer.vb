Partial NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ConfigGrid As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents TitleEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ComboEditor As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DateEditor As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents CheckEditor As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents DescriptionEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ApplyButton As DevExpress.XtraEditors.SimpleButton
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents KeyColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ValueColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TypeColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OrderColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondaryGrid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondaryView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ExtraColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SummaryColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
