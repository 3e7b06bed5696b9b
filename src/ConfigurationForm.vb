' Edits one record, identified by the id passed to the constructor, on a DevExpress form. The
' constructor must run InitializeComponent first, because every later step reads or changes the
' designer controls. It then sets the delete and save buttons' visibility from
' ExportContext.IsAllowed checks and fills _makamCombo from a queried table. Dispose releases the
' component container only when a flag allows it, and it reports and rethrows any failure.
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public NotInheritable Class ConfigurationForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Disposed only when Dispose is called with disposing true, this container is not Nothing, and
    ''' the low byte of the chosen flag is nonzero.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _groupAlternative As GroupControl
    Friend WithEvents _deleteButton As SimpleButton
    Friend WithEvents _exitButton As SimpleButton
    Friend WithEvents _saveButton As SimpleButton
    Friend WithEvents _dockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents _mainGroup As GroupControl
    Friend WithEvents _yibfLookup As SearchLookUpEdit
    Friend WithEvents _gridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _column4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _column7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _column8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _column9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _column10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _descriptionMemo As MemoEdit
    Friend WithEvents _dateEdit As DateEdit
    Friend WithEvents _label4 As LabelControl
    Friend WithEvents _label1 As LabelControl
    Friend WithEvents _label2 As LabelControl
    Friend WithEvents _subjectEdit As TextEdit
    Friend WithEvents _label5 As LabelControl
    Friend WithEvents _countEdit As TextEdit
    Friend WithEvents _label3 As LabelControl
    Friend WithEvents _senderCombo As ComboBoxEdit
    Friend WithEvents _label6 As LabelControl
    Friend WithEvents _label7 As LabelControl
    Friend WithEvents _filePathEdit As ButtonEdit
    Friend WithEvents _label8 As LabelControl
    Friend WithEvents _checkGorevolustur As CheckEdit
    Friend WithEvents _cmdGoreviGoster As SimpleButton
    Friend WithEvents _openFileDialog As XtraOpenFileDialog
    Friend WithEvents _makamCombo As ComboBoxEdit
    Friend WithEvents _cmdDosyayiAc As SimpleButton

    ''' <summary>
    ''' Holds the constructor's recordId, which is compared against an embedded threshold to decide
    ''' delete visibility.
    ''' </summary>
    Dim _recordId As Integer
    Dim _initialMode As Integer
    Dim _ownerId As Integer

    ''' <summary>
    ''' An omitted ownerId is stored as 0.
    ''' </summary>
    Public Sub New(ByVal recordId As Integer, Optional ownerId As Integer = 0)

        ' Bu çağrı tasarımcı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra başlangıç bildirimlerinizi ekleyin.
        _recordId = recordId
        _ownerId = ownerId
        ' Sets the first delete visibility, which the record-id check below can override.
        ProtectedHolder125.SetVisible(_deleteButton, ExportContext.IsAllowed(EmbeddedData.ReadInt32(79452), EmbeddedData.ReadInt32(79456)))
        SlotHolder072.Invoke(_checkGorevolustur, BrambleHolder.Invoke(_saveButton))
        Orbit.Invoke(_dateEdit, Atoll.Run(ThistleHolder.Run()))
        Dim table As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(366884), EmbeddedData.ReadInt32(79460), "", EmbeddedData.ReadInt32(79464))
        ' Start, offset and step all come from embedded values, and the end is derived from the
        ' table and the offset; if the end is below the start, no items are added.
        For index As Integer = EmbeddedData.ReadInt32(79468) To PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) - EmbeddedData.ReadInt32(79472) Step EmbeddedData.ReadInt32(79480)
            ' Each pass reads the row at index, converts the cell in the column given by an
            ' embedded value, and adds it to _makamCombo's items.
            ListPopulator.Invoke(PhotoHolder015.Invoke(Gorse.Invoke(_makamCombo)), ValueConverter.Run(PrintSettings.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), index), EmbeddedData.ReadInt32(79476))))
        Next
        ' For ids below the threshold, delete visibility is whatever this embedded value's nonzero
        ' test gives, replacing the permission result.
        If _recordId < EmbeddedData.ReadInt32(79484) Then ProtectedHolder125.SetVisible(_deleteButton, EmbeddedData.ReadInt32(79488) <> 0)
        ProtectedHolder125.SetVisible(_saveButton, ExportContext.IsAllowed(EmbeddedData.ReadInt32(79492), EmbeddedData.ReadInt32(79496)))
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            Dim disposeComponents As Integer
            If disposing AndAlso _components IsNot Nothing Then
                disposeComponents = EmbeddedData.ReadInt32(77936)
            Else
                disposeComponents = EmbeddedData.ReadInt32(77932)
            End If
            ' Only the low byte counts; a flag of &H100 gives 0, so the container is left alone.
            If (disposeComponents And &HFF) <> 0 Then TypeHolder16.Invoke(_components)
            MyBase.Dispose(disposing)
        Catch ex As Exception
            ErrorReporter.HandleFormError(ex, Me, disposing)
            ' Rethrows after reporting, so callers still see the original exception.
            Throw
        End Try
    End Sub
End Class
