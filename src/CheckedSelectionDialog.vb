Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class CheckedSelectionDialog
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach through Handles clauses, and assigning a new control
    ''' to one of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents _svgImageCollection As DevExpress.Utils.SvgImageCollection
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls directly.
    ''' Because each is declared WithEvents, a handler written with a Handles clause on one of these
    ''' fields follows whichever control is currently assigned to it.
    ''' </summary>
    Friend WithEvents _nameLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _listNameEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _contentLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _groupLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _contentComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _roleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _groupNameComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _columnsLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _deleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _saveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _closeButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _descriptionLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _descriptionMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents _roleIdCheckedComboBox As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents _columnsCheckedComboBox As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents _idLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _groupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _simpleButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _iconLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _openFileDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents _pictureEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents _gridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _descriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _filterEditor As DevExpress.DataAccess.UI.FilterEditorControl
    ''' <summary>
    ''' These WithEvents fields use the same DevExpress control types as the underscore-prefixed
    ''' fields above. Each one is still a separate field that can hold its own control instance, and
    ''' each carries its own Handles-bound handlers.
    ''' </summary>
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboloaihang As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtDienGiai As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CheckedComboBoxEdit1 As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents CheckedComboBoxEdit2 As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraOpenFileDialog1 As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents grList As DevExpress.XtraGrid.GridControl
    Friend WithEvents grvList As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents filterEdit As DevExpress.DataAccess.UI.FilterEditorControl
    ''' <summary>
    ''' A BindingSource sits between a data source and the controls bound to it. Controls bound
    ''' through it follow its current position instead of binding to the data source directly.
    ''' </summary>
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The fields from here down have no WithEvents modifier, so a Handles clause cannot name them.
    ''' Their events have to be wired with AddHandler instead, and a handler attached that way stays
    ''' on the old control when a new control is assigned to the field.
    ''' </summary>
    Friend GroupsCheckedCombo As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend ImageFileDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend NameEdit As DevExpress.XtraEditors.TextEdit
    Friend KindComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend ListEdit As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend DescriptionEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend NoteEdit As DevExpress.XtraEditors.MemoEdit
    Friend PictureEdit As DevExpress.XtraEditors.PictureEdit
    Friend IdEdit As DevExpress.XtraEditors.LabelControl
    Friend PreviewPicture As DevExpress.XtraEditors.PictureEdit
    Friend GroupCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend ListLookup As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend TitleEdit As DevExpress.XtraEditors.TextEdit
    Friend RatioEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend CheckedItemsEdit As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend ConfirmButton As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' This field is set from the constructor's ListeIdi argument. It is assigned only after
    ''' InitializeComponent returns, so any code that runs during InitializeComponent still sees the
    ''' Integer default of 0 rather than the requested id.
    ''' </summary>
    Dim _recordId As Integer
    ''' <summary>
    ''' The field initializer runs as part of the constructor before InitializeComponent, so this
    ''' dictionary is never Nothing once construction starts. With the default comparer, keys are
    ''' matched ordinally and case-sensitively, so "Name" and "name" are separate entries.
    ''' Dictionary.Add throws ArgumentException on a duplicate key, while assigning through the
    ''' indexer replaces the existing value.
    ''' </summary>
    Dim _fieldTitles As New Dictionary(Of String, String)
    ''' <summary>
    ''' This String field has no initializer, so it holds Nothing until some code assigns it.
    ''' Comparing it with "" using the VB = operator treats Nothing as equal to "", but calling an
    ''' instance method on it raises NullReferenceException.
    ''' </summary>
    Dim _currentListName As String
    Dim _currentGroupName As String


    ''' <summary>
    ''' Stores the list id for the record this dialog edits. Any integer is accepted; the
    ''' constructor does not check that such a record exists.
    ''' </summary>
    Public Sub New(ByVal ListeIdi As Integer)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        _recordId = ListeIdi
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' _components stays Nothing when the designer adds no components to the container, so this
        ' check avoids a NullReferenceException.
        If disposing AndAlso _components Is Nothing = False Then
            ' Disposing the container disposes every component that was added to it. This runs
            ' only on the explicit disposing path, because during finalization those managed
            ' objects may already have been finalized.
            _components.Dispose()
        End If
        ' Runs whether disposing is True or False, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
