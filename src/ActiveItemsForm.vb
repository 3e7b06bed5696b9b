' Declares the controls of a DevExpress XtraForm as the designer-generated half of a partial
' class: text and memo editors, buttons, a list box, a context menu with two items, a grid with
' its view and columns, and check editors. Every control is declared Friend WithEvents, so
' handlers in the other half of the class can attach through Handles clauses; the form also keeps
' one integer field of its own.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class ActiveItemsForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtRolAdi As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAciklama As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CmdKaydet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdRolSil As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListRolleYetkiliKullanicilar As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents BelgeTipiEkleToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BelgeTipiSilToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents GridControlYetkiler As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' In DevExpress grids a view such as this GridView lays out the rows that the GridControl
    ''' shows, and grid columns are defined on a view rather than on the control itself.
    ''' </summary>
    Friend WithEvents GridYetkiler As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckYonetici As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CheckRaporSihirbazi As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckUYDS As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckAktif As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Dim at class level makes this field Private, and as an Integer it holds 0 until code assigns
    ''' it a value.
    ''' </summary>
    Dim _currentRoleId As Integer
End Class
