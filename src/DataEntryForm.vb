' Declares the controls of a DevExpress data-entry window: a dock manager with its panels and
' containers, three grid controls with their views and columns, search lookup editors, text,
' combo, date, spin and check editors, a picture editor, an image slider, an open-file dialog, a
' vertical grid and in-place editor repository items. The DesignerGenerated attribute marks this
' part of the partial class as owned by the Windows Forms designer, so hand edits here can be lost
' when the designer regenerates it. Every control field is Friend WithEvents, so a method with a
' Handles clause on one of them is attached to whatever instance the field holds and detached from
' the old one on reassignment. After the controls, four private fields hold per-form state, each
' starting at its type's default.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The dock manager arranges the DockPanel fields below it. Each panel's ControlContainer is
    ''' the surface its child controls sit on, so controls added to a panel belong to that container
    ''' rather than to the panel itself.
    ''' </summary>
    Friend WithEvents _dockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents _dockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _dockPanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    ''' <summary>
    ''' A GridControl renders only through a view. The paired GridView owns the GridColumn objects,
    ''' so a new column has to be added to this view's Columns, not to the control.
    ''' </summary>
    Friend WithEvents _structureGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _structureGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _structureColumn67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn72 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are editor templates rather than live controls. A grid column or
    ''' vertical-grid row that references one gets an in-place editor built from its settings
    ''' whenever a cell is edited, so a single item can serve many cells.
    ''' </summary>
    Friend WithEvents _textEditRepository2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _structureColumn91 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _pictureEditRepository1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents _structureColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn85 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn86 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn87 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn88 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn89 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _structureColumn90 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _memoEditRepository1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents _groupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _labelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _labelControl16 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' A DevExpress dock panel can itself host other panels as tabs or a split group. Unlike the
    ''' panels that hold controls, this one has no ControlContainer field of its own.
    ''' </summary>
    Friend WithEvents _panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _documentCreatePanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _dockPanel3Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents _extraInfoPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _dockPanel4Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents _simpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _groupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _deleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _filesGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _filesGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _filesColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _filesColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _filesColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A SearchLookUpEdit shows its choices in a popup grid driven by its own GridView, and the
    ''' chosen row's value-member field becomes EditValue. The GridView fields declared without a
    ''' GridControl of their own can only be displayed through editors like this.
    ''' </summary>
    Friend WithEvents _yibfLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents _gridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _gridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _additiveText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _weatherText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _sampleQuantityText As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _sampleTypeCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _concreteClassCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _manufactureplaceCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _castCheckDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _moldCheckDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _imageSlider As DevExpress.XtraEditors.Controls.ImageSlider
    ''' <summary>
    ''' SpinEdit.Value is a Decimal, so numbers read from the spin editors arrive as Decimal and
    ''' must be converted before use as Integer or Double.
    ''' </summary>
    Friend WithEvents _sampleNumberSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _labResultGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _labGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _labGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _labColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _labColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _labColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _labColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _labLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents _gridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _concreteCompanyLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents _gridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _gridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' ShowDialog on this dialog returns DialogResult.OK only when the user picks a file. FileName
    ''' and FileNames are meaningful only after that result.
    ''' </summary>
    Friend WithEvents _openFileDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents _temperatureSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _labelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _slumpSpin As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' CheckEdit.Checked reports a Boolean, while EditValue carries the underlying bound value,
    ''' which need not be a Boolean.
    ''' </summary>
    Friend WithEvents _reportTaskCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _deletePhotoButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _addPhotoButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _textEditRepository1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' EditValue on a DateEdit is Nothing while the editor is empty, so reading it as a date has to
    ''' handle the cleared case.
    ''' </summary>
    Friend WithEvents _manufactureDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _monthEndCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _photoPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _labelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _levelSpin As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' A VGridControl lays records out vertically. Its rows, not columns, carry the editors, so the
    ''' repository items declared after it take effect only when assigned to a row's edit settings.
    ''' </summary>
    Friend WithEvents _extraInfoVGrid As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents _nameEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _categoryRepository As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents _dateRepository As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents _activeRepository As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents _noteRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    ''' <summary>
    ''' Integer fields start at 0, so before any assignment this reads 0 and cannot be told apart
    ''' from an explicitly stored 0.
    ''' </summary>
    Private _columnIndex As Integer
    ''' <summary>
    ''' Also starts at 0 until assigned. Code that treats 0 as "no record" relies on that default.
    ''' </summary>
    Private _currentRecordId As Integer
    ''' <summary>
    ''' Starts as Nothing, not an empty string. String.IsNullOrEmpty covers both cases when checking
    ''' it.
    ''' </summary>
    Private _lastMessage As String

    ''' <summary>
    ''' Decimal stores base-10 digits exactly, so adding amounts such as 0.1 and 0.2 gives exactly
    ''' 0.3 with no binary rounding drift. It starts at 0D and throws OverflowException beyond about
    ''' 7.9E28 instead of wrapping.
    ''' </summary>
    Private _totalAmount As Decimal

End Class
