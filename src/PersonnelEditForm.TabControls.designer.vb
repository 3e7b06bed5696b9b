Partial Class PersonnelEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GeneralCategory As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents AddressRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents PhoneRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents MobileRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EmailRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MainTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents FirstTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SecondTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ThirdTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents FirstGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents FirstGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SecondGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SecondRepositoryTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PasswordRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ManualRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents PrintButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateRepositoryEdit As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents IdentityRepositoryEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DeleteButton As System.Windows.Forms.ToolStripMenuItem

End Class
