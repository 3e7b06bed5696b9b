' Holds the DevExpress editors, grid, grid views and grid columns of the form's detail area as
' Friend WithEvents fields, so any method in DataEntryForm can handle their events through Handles
' clauses and other code in the same assembly can reach them. The form derives from XtraForm and
' is NotInheritable, so no form can subclass it.
Partial Public NotInheritable Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Because each field is WithEvents, assigning a new control to it detaches Handles-bound
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents NameColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CustomerLookup As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents QuantityColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents NameTextBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CodeTextBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents AddressTextBox As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CountryCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents StateCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CategoryCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ImageGallery As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents AmountSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DetailsGroup As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' ItemsGrid is the only GridControl declared here, while DetailGridView and ItemsGridView are
    ''' both GridView fields.
    ''' </summary>
    Friend WithEvents ItemsGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ItemsGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NotesColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
