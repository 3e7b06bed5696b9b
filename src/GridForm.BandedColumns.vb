' Declares the form's grid, editor and menu controls as fields of the GridForm partial class:
' sixteen banded grid columns, two buttons, four labels, a button-edit repository item, a checked
' combo box and a context menu strip with one item. Each field is WithEvents, so any method with a
' Handles clause naming it stays subscribed to whatever object the field currently holds.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Partial Public NotInheritable Class GridForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Friend gives code anywhere in the assembly access, and replacing a WithEvents field detaches
    ''' its handlers from the old column and attaches them to the new one.
    ''' </summary>
    Friend WithEvents FirstBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SecondBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ThirdBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents FourthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents FifthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SixthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SeventhBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents EighthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents NinthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents TenthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents EleventhBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents FirstLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SecondLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ThirdLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TwelfthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ThirteenthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents FourteenthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' This is a repository item, an editor template that grid columns can share, not a control
    ''' placed on the form.
    ''' </summary>
    Friend WithEvents ButtonEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents CheckedComboBox As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents SecondButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FourthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FifteenthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents SixteenthBandedColumn As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' Shadows hides an inherited member named ContextMenu. Code typed as GridForm gets this
    ''' ContextMenuStrip, while code typed as the base class still reaches the inherited member.
    ''' </summary>
    Friend Shadows WithEvents ContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
