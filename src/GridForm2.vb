' Declares the designer half of GridForm2, a DevExpress XtraForm that holds two grid controls,
' their many columns, two memo-edit repository items, two buttons, a check box and a right-click
' menu. Every field is created and laid out by InitializeComponent, which the constructor runs
' before LoadProgressData. Most fields are declared WithEvents, so the form's handler methods can
' attach to them with Handles clauses. Dispose releases the designer's component container and
' then lets the base form dispose its controls.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.DataAccess.Sql
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class GridForm2
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents makes VB rewire any Handles-clause handlers whenever one of these fields is
    ''' assigned. So the designer's assignment of each new instance is what connects the form's
    ''' event code to the live controls.
    ''' </summary>
    Friend WithEvents GridControlAna As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnInsaatAlani As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnKismi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnHakedisSeviye As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnFotografSeviye As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnYapilabilecekHakedis As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnYapılabilecekHakedisTutari As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnSeviyeSubasman As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnSeviyeTasiyici As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnHakedisinInsaatSeviyesiKarsiligi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CmdYazdir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' The strip and its items show up only once the designer adds the items to its Items
    ''' collection and attaches the strip to a control's ContextMenuStrip property.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SütunÖzellikleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabloÖzellikleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnTemel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnSubasmanVize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnKatVize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCatiVize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnToplamOdenen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnOdemeBekleyen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnBankadakiTutar As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnHakedisNot As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is only an editor template. A column shows multi-line note text through it
    ''' only when the item is set as that column's ColumnEdit and registered in the grid's
    ''' RepositoryItems.
    ''' </summary>
    Friend WithEvents RepositoryItemHakedisNot As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumnElektrik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnMekanik As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' GridControl1 is a second grid beside GridControlAna, with its own numbered columns declared
    ''' below.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A second memo-edit template, kept separate from RepositoryItemHakedisNot so the two can be
    ''' configured independently.
    ''' </summary>
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Unlike the other controls, this field has no WithEvents, so a Handles clause cannot name it.
    ''' Any event handling for this CheckEdit must be wired with AddHandler.
    ''' </summary>
    Friend SecimleFiltreleToolStripMenuItem As DevExpress.XtraEditors.CheckEdit

    ''' <summary>
    ''' Until InitializeComponent assigns them, all control fields above are Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        ' Runs after InitializeComponent, so every control field is already assigned when it
        ' executes. Swapping the two calls would leave the fields Nothing at that point.
        LoadProgressData()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not on finalization, so managed
        ' components are released only then. components stays Nothing when the designer registered
        ' no non-visual components, hence the check.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Called unconditionally so the base form still disposes its child controls and window
        ' handle, even when components is Nothing or disposing is False.
        MyBase.Dispose(disposing)
    End Sub

End Class
