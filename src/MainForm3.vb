Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    ''' <summary>
    ''' These fields are filled in by the Windows Forms designer, which rewrites this file when the
    ''' form is edited in it. Hand edits to the declarations can be lost that way. Each control is
    ''' Friend WithEvents so that Handles clauses in any part of this partial class can bind to it.
    ''' VB wires those handlers through the field, so assigning a new control to one of these fields
    ''' moves the handlers to the new instance and drops them from the old one. A
    ''' CheckedComboBoxEdit lets several items be checked at once, so its value can stand for more
    ''' than one state.
    ''' </summary>
    Friend WithEvents ComboDurum As DevExpress.XtraEditors.CheckedComboBoxEdit
    ''' <summary>
    ''' Columns belong to a view, not to the GridControl. A column shows only in the view whose
    ''' Columns collection holds it.
    ''' </summary>
    Friend WithEvents GridControlAna As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAna As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' The numbers in these column names say nothing about position. A column's place on screen
    ''' comes from its VisibleIndex, and the order of declaration here has no effect on layout.
    ''' </summary>
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A column shows data only when its FieldName matches a field in the grid's data source. A
    ''' bound column whose FieldName matches nothing stays empty and raises no error, so renaming a
    ''' source field means changing the matching FieldName too.
    ''' </summary>
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A column with Visible set to False or VisibleIndex set to -1 stays in the Columns collection
    ''' and keeps its FieldName. Code can still read its value with GetRowCellValue while the column
    ''' is hidden.
    ''' </summary>
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Code that reaches this column through the field, not through a FieldName string, keeps
    ''' working when the column's caption or position changes. Renaming the field breaks every
    ''' reference and Handles clause that uses the old name until each one is changed.
    ''' </summary>
    Friend WithEvents GridColumnSozlesmeT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Each content container appears inside the accordion element that owns it. Elements and
    ''' containers are linked through the element's ContentContainer property, not by the numbers in
    ''' their names.
    ''' </summary>
    Friend WithEvents AccordionControl1 As DevExpress.XtraBars.Navigation.AccordionControl
    ''' <summary>
    ''' An AccordionContentContainer is a panel, and its child controls appear under the element
    ''' that owns it. Controls placed in it show only while that element is expanded.
    ''' </summary>
    Friend WithEvents AccordionContentContainer2 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    ''' <summary>
    ''' A GridControl shows rows only after its DataSource is set. Until then it shows the column
    ''' headers of its main view and no rows.
    ''' </summary>
    Friend WithEvents GridControlMuellif As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' Sorting, filtering and grouping in a GridView change only which rows are shown, not the data
    ''' source. Once rows are sorted or filtered, a row handle from the view no longer equals the
    ''' row's index in the source list, so code must convert between them.
    ''' </summary>
    Friend WithEvents GridViewMuellif As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AccordionContentContainer3 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    ''' <summary>
    ''' In a vertical grid each EditorRow shows one field as a row. The date rows below are ordered
    ''' top to bottom by their place in the control's Rows collection, not by the order they are
    ''' declared here.
    ''' </summary>
    Friend WithEvents VGridTarihler As DevExpress.XtraVerticalGrid.VGridControl
    ''' <summary>
    ''' An EditorRow binds through Properties.FieldName when the vertical grid has a data source.
    ''' Without one, the row keeps its value in Properties.Value, which starts as Nothing.
    ''' </summary>
    Friend WithEvents RowDagitim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    ''' <summary>
    ''' Code that reads a date from one of these rows must allow for an empty cell. CDate throws on
    ''' DBNull, and Nothing converts to the default Date rather than to an empty value, so a blank
    ''' row would read as year one.
    ''' </summary>
    Friend WithEvents RowRuhsat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowSozlesme As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowKabaInsaat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowIsyeriTeslim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    ''' <summary>
    ''' The editor used to change a row's value comes from Properties.RowEdit. A row with no RowEdit
    ''' gets a default editor chosen from the bound field's type.
    ''' </summary>
    Friend WithEvents RowToprak As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowTemel As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowZemin As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowBodrum As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowSubasman As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowKat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowCati As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowIsiyalitim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowKanalizasyon As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents AccordionContentContainer4 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GridControlAyrilanlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAyrilanlar As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A Handles clause on one element's Click runs for that element alone. A handler for
    ''' AccordionControl1's ElementClick runs for every element and must test e.Element to tell them
    ''' apart.
    ''' </summary>
    Friend WithEvents AccordionControlElementAktifPersoneller As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementAyrilanPersoneller As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementMuellif As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementTarihler As DevExpress.XtraBars.Navigation.AccordionControlElement
    ''' <summary>
    ''' Setting an element's Visible to False hides it on screen. It stays in the control's Elements
    ''' collection, so code can still reach it and change it through this field.
    ''' </summary>
    Friend WithEvents AccordionControlElementRehber As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementHakedis As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementBanka As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementCari As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementYazismalar As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementNotlar As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementTutanakDoldur As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElementImalatlar As DevExpress.XtraBars.Navigation.AccordionControlElement
    ''' <summary>
    ''' The DockManager owns its dock panels. A panel switched to auto-hide is moved into an
    ''' AutoHideContainer on its form edge, such as HideContainerRight.
    ''' </summary>
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    ''' <summary>
    ''' Controls hosted by a dock panel live in its ControlContainer. Child controls must be added
    ''' to DockPanel1Container, not to DockPanel1 itself.
    ''' </summary>
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents AccordionControlElementTarihce As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionContentContainer5 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GridControlTarihce As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewTarihce As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A grid can own several views, but only the one set as its MainView shows rows at the top
    ''' level. The others show only where the grid's LevelTree uses them as detail views.
    ''' </summary>
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AccordionControlElement14 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionControlElement15 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents AccordionContentContainer1 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GridControlPersonel As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' Switching a GridControl's MainView to another view keeps the same DataSource. The grid then
    ''' shows the same rows in the new view's columns, so one grid can show one source in more than
    ''' one layout.
    ''' </summary>
    Friend WithEvents GridViewAktifPersonel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RowSuyalitim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowMekanik As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowElektrik As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowFesih As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowIsBitim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    ''' <summary>
    ''' An EditorRow hidden with Visible set to False keeps its value and its binding. Its field
    ''' still loads and saves with the rest of the record, even though the user cannot see or edit
    ''' it.
    ''' </summary>
    Friend WithEvents RowIskan As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowYDSGuncelleme As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowRuhsatRed As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RowDagitimIptal As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents GridControlYDSSorunlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewYDSSorunlar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A column's Caption is separate from its FieldName. The header text the user sees can change
    ''' without touching the binding, and code that looks a column up by FieldName is unaffected.
    ''' </summary>
    Friend WithEvents GridColumnSorun As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These ToolStripMenuItem objects are WinForms menu items, not DevExpress bar items. They
    ''' raise Click rather than ItemClick, and they show only inside a ToolStrip such as a
    ''' ContextMenuStrip.
    ''' </summary>
    Friend WithEvents MnUyDsHazirBetonDokum As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A ToolStripItem has only one owner at a time. Adding it to a second strip's Items collection
    ''' removes it from the first.
    ''' </summary>
    Friend WithEvents MnUyDsIslemTarihcesi As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A separator does nothing when clicked; it only splits a menu into groups. Its place among
    ''' the items in the owner's Items collection decides where the divider falls.
    ''' </summary>
    Friend WithEvents MnUyDsAra2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MnUyDsSeviyeHakedisler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsAylikSeviyeBilgisi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsAra3 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A menu item with Enabled set to False still shows but raises no Click. Setting Visible to
    ''' False removes it from the drop-down, but any separator beside it stays, which can leave two
    ''' dividers next to each other.
    ''' </summary>
    Friend WithEvents MnUyDsYibfYazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsSozlesmeYazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnUyDsTaahhutname As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AccordionContentContainer8 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionContentContainer9 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionContentContainer10 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GridRehber As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRehber As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AccordionContentContainer11 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionContentContainer12 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionContentContainer13 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionContentContainer16 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GridLaboratuvar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewLaboratuvar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AccordionContentContainer17 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents GridControlDosyalar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewDosyalar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn193 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn212 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn222 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A column with UnboundType set takes its values from UnboundExpression or the grid's
    ''' CustomUnboundColumnData event, not from the data source. Its FieldName must then be unique
    ''' and must not match any source field, or the grid treats it as bound.
    ''' </summary>
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn242 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn252 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A footer summary on a column counts only the rows that pass the view's filter. For example,
    ''' a sum over ten rows covers only three if the user filters down to three.
    ''' </summary>
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AccordionContentContainerOzet As DevExpress.XtraBars.Navigation.AccordionContentContainer
    ''' <summary>
    ''' A GroupControl moves, hides and disposes its child controls with itself. Any labels or
    ''' picture placed in it follow its visibility and layout.
    ''' </summary>
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents AccordionControlElementOzet As DevExpress.XtraBars.Navigation.AccordionControlElement
    ''' <summary>
    ''' LabelControl.Text is a String, so numeric amounts must be converted before they are shown.
    ''' ToString without a format uses the current culture, so the decimal separator and digit
    ''' grouping follow the machine's regional settings.
    ''' </summary>
    Friend WithEvents LblOdenenTutar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblOdemeBekleyenTutar As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblFotoSeviye As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblOnayliSeviye As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A ContextMenuStrip opens on a right-click over any control whose ContextMenuStrip property
    ''' points to it, or when code calls Show. Its items raise Click only while they belong to its
    ''' Items collection.
    ''' </summary>
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' When CheckOnClick is True, a click flips Checked before the Click event is raised. A Click
    ''' handler therefore reads the new check state, not the old one.
    ''' </summary>
    Friend WithEvents MnCalisanPersoneller As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnAyrilanPersoneller As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnMuellifler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnTelefonlar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnTarihler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnCariIslemler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnHakedisler As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnMalmudurlugu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnBetonImalat As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnLaboratuvarSonuclari As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnYazismalar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnNotlar As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnBelgeOlustur As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MnTarihce As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' A PictureEdit takes its picture from EditValue, which can hold an Image or a byte array of
    ''' an encoded image. Nothing or DBNull shows an empty box, and Properties.SizeMode decides
    ''' whether large images are clipped, stretched or scaled.
    ''' </summary>
    Friend WithEvents PictureSonFoto As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents GridCari As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCari As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Sorting by a date column compares the stored DateTime values, not the shown text. A
    ''' DisplayFormat that drops the time still leaves rows from the same day ordered by their
    ''' hidden times.
    ''' </summary>
    Friend WithEvents GridColumnCariTarih As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn72 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is a shared editor template. Every column whose ColumnEdit points at it
    ''' uses the same settings, so changing its properties changes all of those columns at once.
    ''' </summary>
    Friend WithEvents RepositoryItemCariFirma As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn86 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A RepositoryItemComboBox stores the text the user picks or types. Its Items list only fills
    ''' the drop-down, so any typed text is accepted unless TextEditStyle is DisableTextEditor.
    ''' </summary>
    Friend WithEvents RepositoryItemGelirGider As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumnCariAciklama As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCariIslemKalem As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A search lookup keeps the chosen row's ValueMember value as the cell value and shows that
    ''' row's DisplayMember text. The text appears only when the editor's DataSource holds a row
    ''' with that key.
    ''' </summary>
    Friend WithEvents RepositoryCariIslemKalem As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    ''' <summary>
    ''' A search lookup shows its drop-down list through a GridView. The columns of that list are
    ''' set on the view, not on the repository item.
    ''' </summary>
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn87 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn88 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn89 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn90 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Arithmetic across amount columns in code must allow for DBNull cells. DBNull cannot be
    ''' converted to Decimal, so such a row must be skipped or counted as zero.
    ''' </summary>
    Friend WithEvents GridColumnCariGelir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCariGider As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn91 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridYazisma As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewYazisma As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn94 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn95 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn96 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn97 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn98 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn99 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridNotlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewNotlar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridImalatlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewImalatlar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn107 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Picture columns make rows as tall as the view's RowHeight or, with RowAutoHeight on, as tall
    ''' as each image needs. Large images in many rows can make scrolling slow.
    ''' </summary>
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This editor is also a shared repository item, so display settings such as size mode apply to
    ''' every column that uses it.
    ''' </summary>
    Friend WithEvents RepositoryItemPictureEditImalatlar As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AccordionContentContainer6 As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents AccordionControlElementSantiyeKontrol As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents GridSantiyeKontrol As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSantiyeKontrol As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This second picture repository item keeps its own settings. A column that uses it is not
    ''' affected by changes made to RepositoryItemPictureEditImalatlar.
    ''' </summary>
    Friend WithEvents RepositoryItemPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn100 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This item's place in a menu comes from the order of its owner's Items collection, not from
    ''' where it is declared in this class.
    ''' </summary>
    Friend WithEvents MnSantiyeKontrol As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridBanka As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewBanka As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Mask settings on a text edit repository item limit what can be typed while a cell is being
    ''' edited. DisplayFormat only changes how a stored value is drawn; it does not round the value
    ''' itself.
    ''' </summary>
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumnYatan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn92 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCekilen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn93 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridHakedis As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewHakedis As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn103 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' BarManager1 draws its bars inside these dock controls, one for each edge of the form.
    ''' </summary>
    Friend WithEvents HideContainerRight As DevExpress.XtraBars.Docking.AutoHideContainer
    ''' <summary>
    ''' Each BarDockControl sits on one form edge for BarManager1. Bars docked to that edge are
    ''' drawn inside it, so without it a bar has nowhere to dock on that side.
    ''' </summary>
    Friend WithEvents BarDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControlRight As DevExpress.XtraBars.BarDockControl
    ''' <summary>
    ''' PopupMenu and RadialMenu show bar items only through a BarManager, so the Cmd, Mn and
    ''' SubMenu bar items below must stay in BarManager1's Items collection to appear.
    ''' </summary>
    Friend WithEvents RadialMenu1 As DevExpress.XtraBars.Ribbon.RadialMenu
    ''' <summary>
    ''' A PopupMenu shows the links in its ItemLinks when ShowPopup is called with a screen point.
    ''' One bar item can have links in several menus and raises a single ItemClick for all of them,
    ''' with e.Link telling which link was clicked.
    ''' </summary>
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' A BarSubItem only opens its list of children. The BarButtonItem entries are the ones that
    ''' raise ItemClick.
    ''' </summary>
    Friend WithEvents SubMenuItemOzellikler As DevExpress.XtraBars.BarSubItem
    Friend WithEvents SubMenuItemYDS As DevExpress.XtraBars.BarSubItem
    Friend WithEvents SubMenuItemBelgeOlustur As DevExpress.XtraBars.BarSubItem
    ''' <summary>
    ''' A Handles clause on a BarButtonItem's ItemClick runs no matter which menu the item was
    ''' opened from. A handler that must act differently per menu has to check e.Link.
    ''' </summary>
    Friend WithEvents MnTabloozellikleri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MnSutunozellikleri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuTaahhutnameYazdir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' The popup list of RepositoryItemSearchLookUpEdit1 is a separate GridView. Its search box
    ''' filters that view's rows, not the rows of the outer grid.
    ''' </summary>
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridViewSozlesme As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnYibfNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn106 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn85 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn101 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1022 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn119 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn104 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn105 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn109 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn110 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn111 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn112 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn108 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn113 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn114 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn115 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn116 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Amount columns sort and total correctly only when the source delivers numbers. If the values
    ''' arrive as strings, sorting compares text, so "100" sorts before "20", and numeric summaries
    ''' cannot add them.
    ''' </summary>
    Friend WithEvents GridColumnSozlesmeBedeli As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnKalanSozlesmeBedel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn120 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A user can filter each of these columns on its own. The view joins all column filters with
    ''' AND, so setting filters on two columns at once keeps only the rows that match both.
    ''' </summary>
    Friend WithEvents GridColumnOnayBekliyor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnOdemeBekliyor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnOdendi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' If this view is used as a detail pattern in a LevelTree, the grid shows a clone of it for
    ''' each expanded master row. Events are then raised on the clone, so handlers must read rows
    ''' through sender rather than through this field.
    ''' </summary>
    Friend WithEvents GridViewBaglisantiyeler As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn117 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn118 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn121 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn123 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn127 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn124 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn125 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn126 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Child links added to a BarSubItem at run time stay until they are removed. Code that refills
    ''' it must clear ItemLinks first, or each refill adds another copy of every entry.
    ''' </summary>
    Friend WithEvents BarSubItemDigerBelgeler As DevExpress.XtraBars.BarSubItem
    Friend WithEvents GridColumn122 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn128 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn129 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn131 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn132 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' With the view's ColumnAutoWidth on, column widths are scaled so the visible columns fill the
    ''' grid. For example, two columns set to 100 and 300 pixels in an 800-pixel grid are drawn at
    ''' about 200 and 600, so a set Width acts as a proportion.
    ''' </summary>
    Friend WithEvents GridColumn130 As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' This field is private to the class but shared across all its partial files. It stays Nothing
    ''' until some code assigns it, so anything that reads it must allow for Nothing.
    ''' </summary>
    Private SelectedKey As String

    ''' <summary>
    ''' The list is declared without New, so it is Nothing until assigned. Adding to it before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents DisplayElementMenus As List(Of ToolStripMenuItem)

End Class
