' Declares the form's DevExpress controls as Friend WithEvents fields, so event handlers in the
' rest of the partial class can attach to them with Handles clauses. This part only names the
' controls and holds no logic of its own.
Partial Public NotInheritable Class ConfigurationForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each field is Nothing until a control is assigned to it, so using one before the form's
    ''' initialization has run raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents MainGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Shadows hides the inherited Form.CancelButton property, so inside this class CancelButton
    ''' means this button field, not the form's Escape-key setting. Code that needs the base
    ''' property must use MyBase.CancelButton.
    ''' </summary>
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents CustomerLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents ItemsGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents QuantityColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DatePicker As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CustomerLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NotesLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ReferenceEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ReferenceLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TitleEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StatusCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AmountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FileSearchEdit As DevExpress.XtraEditors.ButtonEdit
End Class
