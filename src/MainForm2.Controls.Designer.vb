Partial Public NotInheritable Class MainForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FirstButton As DevExpress.XtraEditors.SimpleButton
    Friend DockManager As DevExpress.XtraBars.Docking.DockManager
    Friend DockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents PanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SecondButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ThirdButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FourthButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PreviewBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NotesMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CommentsMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents FifthButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SixthButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OptionCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
