Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NameTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents StatusEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents SearchTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PathTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents OpenItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SaveDialog As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents InfoStaticItem As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ZoomEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents TypeComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents FilterEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents SortComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents FileGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ColumnEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BrowseButtonEdit As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents ViewGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RefreshItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ThemeEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ClearButtonEdit As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents LanguageEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents KeywordTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DepthEditItem As DevExpress.XtraBars.BarEditItem
    Friend WithEvents NoteTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ExportItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents PrintItem As DevExpress.XtraBars.BarButtonItem
End Class
