' Defines the constructor and designer fields of a DevExpress form for one project record's
' entries and photos. The constructor applies grid settings to the project lookup and locks the
' lookup to a passed record id. It compares the edit mode with a threshold to decide whether
' photos can be added or deleted. Per-action permission checks then set which buttons are shown or
' enabled, and the task rows are loaded. Only after loading is the task button's visibility set
' from the check box.
Imports System.ComponentModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class ImageImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Dim _recordId As Integer
    Dim _editMode As Integer
    ''' <summary>
    ''' Read once per form instance from EmbeddedData and used only as the threshold for _editMode
    ''' in the constructor.
    ''' </summary>
    Dim _defaultValue As Integer = EmbeddedData.ReadInt32(89516)
    Dim _photoPath As String


    Dim _balance As Decimal

    ''' <summary>
    ''' The default of -1 means no record was passed.
    ''' </summary>
    Sub New(ByVal mode As Integer, Optional ByVal recordId As Integer = -1)
        InitializeControls()

        _recordId = recordId
        TxtKullanici.Text = "" & KUL_ADI & ""

        _editMode = mode

        ' Runs whether or not a record id was passed; the -1 default is handed on unchanged.
        Dim al = PageScraper.ApplyGridSettings(_projectLookUp, recordId)

        ' Any id of 0 or more counts as a record: the lookup is preset to it and disabled, so the
        ' form stays tied to that project.
        If recordId > -1 Then
            _projectLookUp.EditValue = _recordId

            _projectLookUp.Enabled = False
        End If

        ' The test is strictly less than, so a mode equal to the threshold takes the Else branch.
        ' There the delete-photo button keeps its designer Enabled state, and only its visibility
        ' is set below.
        If _editMode < _defaultValue Then
            _deletePhotoButton.Enabled = False

            _addPhotoButton.Enabled = False

        Else
            ' Adding photos still depends on the Photo/Add permission, even when the mode allows
            ' editing.
            _addPhotoButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Photo, ExportContext.IconKind.Add)
        End If

        ' These visibility settings apply in every mode, independent of the Enabled changes above.
        _deleteButton.Visible = ExportContext.IsAllowed(ExportContext.ButtonKind.Record, ExportContext.IconKind.Delete)
        _deletePhotoButton.Visible = ExportContext.IsAllowed(ExportContext.ButtonKind.Photo, ExportContext.IconKind.Delete)

        LoadTaskRows()

        ' Read once here, after LoadTaskRows. Nothing in this file updates it when the check box
        ' changes later.
        _showTaskButton.Visible = _createTaskCheck.Checked
        _createTaskCheck.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Task, ExportContext.IconKind.Add)

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The designer container is disposed only on explicit disposal and only if it was created.
        ' Base disposal always runs.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach with Handles clauses.
    ''' </summary>
    Friend WithEvents _projectLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents _gridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _titleColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _dateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _noteColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _levelColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _photoColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _descriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _nameLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _developmentsComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _levelLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _noteLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _noteMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents _photoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _levelSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _photoGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _deletePhotoButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _addPhotoButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _photoSlider As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents _deleteGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _deleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _closeButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _saveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _dateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _dateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _createTaskCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _showTaskButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _monthEndCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _picture As DevExpress.XtraEditors.PictureEdit
End Class
