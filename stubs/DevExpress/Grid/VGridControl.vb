' Stands in for DevExpress.XtraVerticalGrid.VGridControl: shows each row's caption and value (of the DataSource record or its own) and writes edits back.
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraVerticalGrid.Events

Namespace DevExpress.XtraVerticalGrid
    Public Enum ScrollVisibility
        Never
        Both
        Horizontal
        Vertical
        Auto
    End Enum

    Public Class VGridControl
        Inherits UserControl
        Implements ISupportInitialize
        Private ReadOnly _view As New DataGridView()
        Private ReadOnly _source As New BindingSource()
        Private _dataSource As Object
        Private _pending As Boolean
        Private _filling As Boolean
        Private _modified As Boolean
        Public ReadOnly Property Rows As VGridRows
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property Appearance As New VGridAppearanceCollection()
        Public ReadOnly Property OptionsFilter As New VGridOptionsFilter()
        Public ReadOnly Property OptionsView As New VGridOptionsView()
        Public ReadOnly Property OptionsBehavior As New VGridOptionsBehavior()
        Public Property FocusedRecord As Integer
        Public Property RecordWidth As Integer = 100
        Public Property RowHeaderWidth As Integer = 100
        Public Property ScrollVisibility As ScrollVisibility = ScrollVisibility.Auto
        Public Event CellValueChanged As EventHandler(Of CellValueChangedEventArgs)
        Public Event ValidatingEditor As EventHandler(Of DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Public Event ValidateRecord As EventHandler(Of ValidateRecordEventArgs)

        Public Sub New()
            Rows = New VGridRows(Me, Nothing)
            OptionsBehavior.Owner = Me
            _view.Dock = DockStyle.Fill
            _view.AllowUserToAddRows = False
            _view.AllowUserToDeleteRows = False
            _view.ColumnHeadersVisible = False
            _view.RowHeadersVisible = False
            _view.Columns.Add("Caption", "")
            _view.Columns.Add("Value", "")
            _view.Columns(0).ReadOnly = True
            _view.Columns(1).AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
            Controls.Add(_view)
            AddHandler _view.DataError, Sub(s, e) e.ThrowException = False
            AddHandler _view.CellValidating, AddressOf OnCellValidating
            AddHandler _view.CellValueChanged, AddressOf OnCellValueChanged
            AddHandler _view.Leave, AddressOf OnViewLeave
        End Sub

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                _source.DataSource = value
                RequestRebuild()
            End Set
        End Property

        Public Property FocusedRow As BaseRow
            Get
                Return If(_view.CurrentRow Is Nothing, Nothing, TryCast(_view.CurrentRow.Tag, BaseRow))
            End Get
            Set(value As BaseRow)
                For Each r As DataGridViewRow In _view.Rows
                    If r.Tag Is value Then _view.CurrentCell = r.Cells(1)
                Next
            End Set
        End Property

        Friend Function FindField(fieldName As String, Optional record As Integer = -1) As PropertyDescriptor
            If fieldName = "" OrElse If(record < 0, FocusedRecord, record) >= _source.Count Then Return Nothing
            Return _source.GetItemProperties(Nothing).Find(fieldName, True)
        End Function

        Friend Function ReadValue(fieldName As String) As Object
            Return FindField(fieldName).GetValue(_source(FocusedRecord))
        End Function

        Public Sub SetCellValue(row As BaseRow, recordIndex As Integer, value As Object)
            If recordIndex = FocusedRecord OrElse FindField(row.Properties.FieldName, recordIndex) Is Nothing Then
                row.Properties.Value = value
            Else
                WriteValue(row.Properties.FieldName, value, recordIndex)
            End If
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(row, recordIndex, value))
        End Sub

        Friend Sub WriteValue(fieldName As String, value As Object, Optional record As Integer = -1)
            If record < 0 Then record = FocusedRecord
            Dim p = FindField(fieldName, record)
            Dim t = If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType)
            If value Is Nothing OrElse IsDBNull(value) OrElse (TypeOf value Is String AndAlso CStr(value) = "" AndAlso t IsNot GetType(String)) Then
                value = If(TypeOf _source(record) Is DataRowView, DBNull.Value, Nothing)
            ElseIf t IsNot GetType(Object) AndAlso Not t.IsInstanceOfType(value) AndAlso TypeOf value Is IConvertible Then
                value = Convert.ChangeType(value, t)
            End If
            p.SetValue(_source(record), value)
        End Sub

        Friend Sub RequestRebuild()
            If _pending OrElse _filling OrElse Not IsHandleCreated Then Return
            _pending = True
            BeginInvoke(New MethodInvoker(AddressOf Rebuild))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Rebuild()
        End Sub

        Private Sub Rebuild()
            _pending = False
            _filling = True
            _view.Rows.Clear()
            _view.Columns(0).Width = RowHeaderWidth
            If Rows.Count = 0 AndAlso _dataSource IsNot Nothing Then
                For Each p As PropertyDescriptor In _source.GetItemProperties(Nothing)
                    Dim row As New EditorRow()
                    row.Properties.FieldName = p.Name
                    row.Properties.Caption = p.Name
                    Rows.Add(row)
                Next
            End If
            AddRows(Rows)
            _filling = False
        End Sub

        Private Sub AddRows(list As VGridRows)
            For Each row In list.Where(Function(r) r.Visible)
                Dim i = _view.Rows.Add(row.Properties.Caption)
                Dim r = _view.Rows(i)
                r.Tag = row
                If row.Height > 0 Then r.Height = row.Height
                If TypeOf row Is CategoryRow Then
                    r.DefaultCellStyle.Font = New Font(_view.Font, FontStyle.Bold)
                    r.ReadOnly = True
                Else
                    Dim v = row.Properties.Value
                    If TypeOf v Is Boolean Then r.Cells(1) = New DataGridViewCheckBoxCell()
                    r.Cells(1).Value = If(TypeOf v Is Byte(), Nothing, v)
                    r.Cells(1).ReadOnly = Not OptionsBehavior.Editable OrElse Not row.Enabled OrElse Not row.Properties.AllowEdit OrElse row.Properties.ReadOnly
                End If
                AddRows(row.ChildRows)
            Next
        End Sub

        Private Sub OnCellValidating(sender As Object, e As DataGridViewCellValidatingEventArgs)
            If _filling OrElse e.ColumnIndex <> 1 OrElse CStr(e.FormattedValue) = CStr(_view(1, e.RowIndex).FormattedValue) Then Return
            Dim args As New DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs(e.FormattedValue)
            RaiseEvent ValidatingEditor(Me, args)
            If Not args.Valid Then
                e.Cancel = True
                MessageBox.Show(args.ErrorText, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        Private Sub OnCellValueChanged(sender As Object, e As DataGridViewCellEventArgs)
            If _filling OrElse e.RowIndex < 0 OrElse e.ColumnIndex <> 1 Then Return
            Dim row = TryCast(_view.Rows(e.RowIndex).Tag, BaseRow)
            If row Is Nothing Then Return
            _filling = True
            row.Properties.Value = _view(1, e.RowIndex).Value
            _filling = False
            _modified = True
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(row, FocusedRecord, row.Properties.Value))
        End Sub

        Private Sub OnViewLeave(sender As Object, e As EventArgs)
            If Not _modified Then Return
            _modified = False
            RaiseEvent ValidateRecord(Me, New ValidateRecordEventArgs(FocusedRecord))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            RequestRebuild()
        End Sub
    End Class

    Public Class VGridRows
        Inherits System.Collections.ObjectModel.Collection(Of BaseRow)
        Private ReadOnly _grid As VGridControl
        Private ReadOnly _parent As BaseRow

        Friend Sub New(grid As VGridControl, parent As BaseRow)
            _grid = grid
            _parent = parent
        End Sub

        Friend ReadOnly Property Grid As VGridControl
            Get
                Return If(_grid, _parent?.Grid)
            End Get
        End Property

        Friend ReadOnly Property Parent As BaseRow
            Get
                Return _parent
            End Get
        End Property

        Public Sub AddRange(rows As BaseRow())
            For Each r In rows
                Add(r)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BaseRow)
            MyBase.InsertItem(index, item)
            item.Owner = Me
            Grid?.RequestRebuild()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Grid?.RequestRebuild()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Grid?.RequestRebuild()
        End Sub
    End Class

    Public Class VGridAppearanceCollection
        Public ReadOnly Property RowHeaderPanel As New DevExpress.Utils.AppearanceObject()
    End Class

    Public Class VGridOptionsFilter
        Public Property AllowFilter As Boolean = True
        Public Property AllowFilterEditor As Boolean = True
    End Class

    Public Class VGridOptionsBehavior
        Friend Owner As VGridControl
        Private _editable As Boolean = True
        Public Property Editable As Boolean
            Get
                Return _editable
            End Get
            Set(value As Boolean)
                _editable = value
                Owner?.RequestRebuild()
            End Set
        End Property
    End Class

    Public Class VGridOptionsView
        Public Property FixedLineWidth As Integer = 2
    End Class
End Namespace

Namespace DevExpress.XtraVerticalGrid.Events
    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(row As BaseRow, recordIndex As Integer, value As Object)
            Me.Row = row
            Me.RecordIndex = recordIndex
            Me.Value = value
        End Sub
        Public ReadOnly Property Row As BaseRow
        Public ReadOnly Property RecordIndex As Integer
        Public ReadOnly Property Value As Object
    End Class

    Public Class ValidateRecordEventArgs
        Inherits EventArgs
        Public Sub New(recordIndex As Integer)
            Me.RecordIndex = recordIndex
        End Sub
        Public ReadOnly Property RecordIndex As Integer
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class
End Namespace
