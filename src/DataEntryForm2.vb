' Form for editing one task record. The constructor builds the controls, keeps the caller's
' arguments in fields, and then sets which editors can be used. The Save and Delete buttons first
' take the result of ExportContext.IsAllowed for the Task kind. After that, a record id below 3
' forces Save off and sets the date editor from the current credentials. Dispose releases the
' designer's component container and then the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DataEntryForm2
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent creates and places these controls, and WithEvents lets event handlers
    ''' attach to them through Handles clauses.
    ''' </summary>
    Friend WithEvents _groupControlAlt As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _deleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _exitButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _saveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _mainGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _yibfLookUpEdit As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents _lookUpGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _lookUpColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _lookUpColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _lookUpColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _lookUpColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _lookUpColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _descriptionMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents _dateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _taskTypeComboBox2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _completedCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _label9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _assigneeLookUpEdit As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents _assigneeGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _idLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _daySpinEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _commentGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents _commentGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _commentColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _commentColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _commentColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _commentColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _newCommentButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _commentMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents _commentLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _taskTypeComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _assigneeRoleLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents _roleGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _commentRepositoryItem As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents _roleColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _eleventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _assignmentDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _assignmentDateCaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _createdByLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label8 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' The caller's arguments are kept for the form's lifetime, and the constructor only stores
    ''' them without reading them back.
    ''' </summary>
    Dim _recordId As Integer
    Dim _filterText As String
    Dim _optionFlags As Integer
    Dim _mode As Integer
    Dim _ownerName As String
    Dim _dueDate As Date


    ''' <summary>
    ''' Every argument after recordId is optional. dueDate defaults to midnight of the default Date
    ''' value, and the other defaults are empty text or zero.
    ''' </summary>
    Sub New(recordId As Integer, Optional filterText As String = "", Optional optionFlags As Integer = 0, Optional mode As Integer = 0, Optional ownerName As String = "", Optional dueDate As Date = #12:00:00 AM#)

        InitializeComponent()

        _recordId = recordId
        _optionFlags = optionFlags
        _filterText = filterText
        _mode = mode
        _ownerName = ownerName
        _dueDate = dueDate

        ' InitializeComponent must run before these lines, because the button fields are Nothing
        ' until it creates the controls.
        _saveButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Save, ExportContext.IconKind.Task)
        _deleteButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Delete, ExportContext.IconKind.Task)

        _groupControlAlt.BackColor = MUH.ClsGlobal.renk

        ' This check runs after the permission lines, so it overrides them. With recordId 2, Save
        ' ends up disabled even when IsAllowed returned True, while with recordId 3 it keeps the
        ' permission result. Delete always keeps the value its permission check gave it.
        If _recordId < 3 Then
            _saveButton.Enabled = False
            ' The date editor is only changed here, so for ids of 3 or more it keeps whatever
            ' state InitializeComponent gave it.
            _dateEdit.Enabled = ExportContext.AuthCredentials.moduserdate
        End If

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The container is disposed only on an explicit Dispose call, not during finalization,
            ' and only if the designer created it.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
            ' The base form then disposes its own resources in both cases.
            MyBase.Dispose(disposing)
        Catch ex As Exception
            Throw
        End Try
    End Sub
End Class
