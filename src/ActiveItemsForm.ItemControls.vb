' Declares the form's control references (DevExpress editors, labels, buttons, a list box, a grid
' with its view and columns, and a WinForms context menu); WithEvents lets event handlers
' elsewhere in the class attach to them through Handles clauses.
Partial Class ActiveItemsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents HeaderLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents InputTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NotesMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Shadows is needed because Form already has a CancelButton property; inside this class the
    ''' name now means this button, so the inherited Escape-key property must be reached through
    ''' MyBase.
    ''' </summary>
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BrowseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ItemListBox As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents CountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RowContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopyMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' The GridControl only hosts views, so row display and column settings are reached through
    ''' this GridView.
    ''' </summary>
    Friend WithEvents RecordsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AmountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ActiveCheckBox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ErrorLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EnabledCheckBox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents VisibleCheckBox As DevExpress.XtraEditors.CheckEdit
End Class
