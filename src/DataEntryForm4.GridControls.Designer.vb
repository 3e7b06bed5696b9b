Partial NotInheritable Class DataEntryForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SecondGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ThirdGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FourthColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEditor2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents NinthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AddButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TenthColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DeleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ActiveCheckBox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
