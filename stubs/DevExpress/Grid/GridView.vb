' Stands in for DevExpress.XtraGrid.Views.Grid.GridView: reads and writes the bound rows by row handle, raises the view's events and exports the rows in the spreadsheet stand-in's file form.
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Grid
    Public Class GridView
        Inherits ColumnView
        Private Const NewItem As Integer = XtraGrid.GridControl.NewItemRowHandle
        Private Const Invalid As Integer = XtraGrid.GridControl.InvalidRowHandle
        Private _lastFocused As Integer = Invalid
        Private _dirty As Boolean
        Private _setting As Boolean
        Private _syncPending As Boolean
        Private _footerPending As Boolean
        Private _filter As String = ""
        Private _reverting As Boolean

        Public Sub New()
            Columns = New GridColumnCollection(Me)
            ActiveFilter = New ViewFilter(Me)
        End Sub

        Public ReadOnly Property Columns As GridColumnCollection
        Public ReadOnly Property ActiveFilter As ViewFilter
        Public ReadOnly Property OptionsView As New GridOptionsView()
        Public ReadOnly Property OptionsBehavior As New GridOptionsBehavior()
        Public ReadOnly Property OptionsSelection As New GridOptionsSelection()
        Public ReadOnly Property OptionsFind As New GridOptionsFind()
        Public ReadOnly Property OptionsCustomization As New GridOptionsCustomization()
        Public ReadOnly Property OptionsDetail As New GridOptionsDetail()
        Public ReadOnly Property OptionsPrint As New GridOptionsPrint()
        Public ReadOnly Property OptionsLayout As New GridOptionsLayout()
        Public ReadOnly Property Appearance As New GridViewAppearances()
        Public ReadOnly Property GroupSummary As New GridSummaryItemCollection()
        Public Property GroupCount As Integer
        Public Property RowHeight As Integer = -1
        Public Property ColumnPanelRowHeight As Integer = -1
        Public Property ViewCaptionHeight As Integer = -1
        Public Property RowSeparatorHeight As Integer
        Public Property NewItemRowText As String = ""
        Public Property FocusRectStyle As DrawFocusRectStyle
        Public Property HorzScrollVisibility As ScrollVisibility
        Public Property CustomizationFormBounds As Rectangle

        Public Event FocusedRowChanged As EventHandler(Of FocusedRowChangedEventArgs)
        Public Event CellValueChanged As EventHandler(Of CellValueChangedEventArgs)
        Public Event ValidateRow As EventHandler(Of ValidateRowEventArgs)
        Public Event RowUpdated As EventHandler(Of RowObjectEventArgs)
        Public Event RowDeleted As EventHandler(Of RowDeletedEventArgs)
        Public Event PopupMenuShowing As EventHandler(Of PopupMenuShowingEventArgs)
        Public Event CellMerge As EventHandler(Of CellMergeEventArgs)
        Public Event CustomSummaryCalculate As EventHandler(Of CustomSummaryEventArgs)
        Public Event DoubleClick As EventHandler
        Public Event ShowingEditor As CancelEventHandler

        Private ReadOnly Property Source As BindingSource
            Get
                If GridControl Is Nothing OrElse GridControl.MainView IsNot Me Then Return Nothing
                Return GridControl.Source
            End Get
        End Property

        Private Function IsNewItem(index As Integer) As Boolean
            Dim v = If(index >= 0 AndAlso index < Source.Count, TryCast(Source(index), DataRowView), Nothing)
            Return v IsNot Nothing AndAlso v.IsNew
        End Function

        Private Function IndexOf(rowHandle As Integer) As Integer
            Dim s = Source
            If s Is Nothing Then Return -1
            If rowHandle = NewItem Then Return If(IsNewItem(s.Position), s.Position, -1)
            Return If(rowHandle >= 0 AndAlso rowHandle < s.Count, rowHandle, -1)
        End Function

        Private Function HandleOf(index As Integer) As Integer
            If Source Is Nothing OrElse index < 0 Then Return Invalid
            Return If(index >= Source.Count OrElse IsNewItem(index), NewItem, index)
        End Function

        Public Overrides Property FocusedRowHandle As Integer
            Get
                Return If(Source Is Nothing, Invalid, HandleOf(Source.Position))
            End Get
            Set(value As Integer)
                Dim i = IndexOf(value)
                If i >= 0 AndAlso (i = Source.Position OrElse ValidateFocusedRow(Source.Position)) Then Source.Position = i
            End Set
        End Property

        Public ReadOnly Property RowCount As Integer
            Get
                Return If(Source Is Nothing, 0, Source.Count)
            End Get
        End Property

        Public ReadOnly Property DataRowCount As Integer
            Get
                Return RowCount
            End Get
        End Property

        Public Function IsValidRowHandle(rowHandle As Integer) As Boolean
            Return IndexOf(rowHandle) >= 0
        End Function

        Public Function GetVisibleRowHandle(rowVisibleIndex As Integer) As Integer
            Return If(rowVisibleIndex < RowCount, HandleOf(rowVisibleIndex), Invalid)
        End Function

        Public Function GetRow(rowHandle As Integer) As Object
            Dim i = IndexOf(rowHandle)
            Return If(i < 0, Nothing, Source(i))
        End Function

        Public Function GetDataRow(rowHandle As Integer) As DataRow
            Dim v = TryCast(GetRow(rowHandle), DataRowView)
            Return If(v Is Nothing, Nothing, v.Row)
        End Function

        Public Function GetFocusedDataRow() As DataRow
            Return GetDataRow(FocusedRowHandle)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, fieldName As String) As Object
            Dim i = IndexOf(rowHandle)
            If i < 0 Then Return Nothing
            Dim p = Source.GetItemProperties(Nothing).Find(fieldName, True)
            If p IsNot Nothing Then Return p.GetValue(Source(i))
            Dim cell = UnboundCell(i, fieldName)
            Return If(cell Is Nothing, Nothing, cell.Value)
        End Function

        Public Function GetRowCellValue(rowHandle As Integer, column As GridColumn) As Object
            Return GetRowCellValue(rowHandle, column.FieldName)
        End Function

        Public Function GetFocusedRowCellValue(fieldName As String) As Object
            Return GetRowCellValue(FocusedRowHandle, fieldName)
        End Function

        Public Function GetFocusedRowCellValue(column As GridColumn) As Object
            Return GetRowCellValue(FocusedRowHandle, column.FieldName)
        End Function

        Public Overrides Sub SetRowCellValue(rowHandle As Integer, fieldName As String, value As Object)
            Dim i = IndexOf(rowHandle)
            If i < 0 Then Return
            Dim item = Source(i)
            Dim p = Source.GetItemProperties(Nothing).Find(fieldName, True)
            _setting = True
            Try
                If p IsNot Nothing Then
                    p.SetValue(item, If(value Is Nothing AndAlso TypeOf item Is DataRowView, DBNull.Value, value))
                ElseIf UnboundCell(i, fieldName) IsNot Nothing Then
                    UnboundCell(i, fieldName).Value = value
                End If
            Finally
                _setting = False
            End Try
            If i = Source.Position Then _dirty = True
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(rowHandle, Columns.ColumnByFieldName(fieldName), value))
        End Sub

        Public Overloads Sub SetRowCellValue(rowHandle As Integer, column As GridColumn, value As Object)
            SetRowCellValue(rowHandle, column.FieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(fieldName As String, value As Object)
            SetRowCellValue(FocusedRowHandle, fieldName, value)
        End Sub

        Public Sub SetFocusedRowCellValue(column As GridColumn, value As Object)
            SetRowCellValue(FocusedRowHandle, column.FieldName, value)
        End Sub

        Private Function UnboundCell(index As Integer, fieldName As String) As DataGridViewCell
            Dim g = GridControl.Grid
            If index >= g.Rows.Count Then Return Nothing
            For Each dc As DataGridViewColumn In g.Columns
                Dim c = TryCast(dc.Tag, GridColumn)
                If c IsNot Nothing AndAlso String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return g.Rows(index).Cells(dc.Index)
            Next
            Return Nothing
        End Function

        Public Function LocateByValue(fieldName As String, value As Object) As Integer
            For i = 0 To RowCount - 1
                If Object.Equals(GetRowCellValue(i, fieldName), value) Then Return i
            Next
            Return Invalid
        End Function

        Public Function GetSelectedRows() As Integer()
            If Source Is Nothing Then Return New Integer() {}
            Dim rows = GridControl.Grid.SelectedRows.Cast(Of DataGridViewRow)().Select(Function(r) HandleOf(r.Index)).OrderBy(Function(h) h).ToList()
            If rows.Count = 0 AndAlso FocusedRowHandle <> Invalid Then rows.Add(FocusedRowHandle)
            Return rows.ToArray()
        End Function

        Public Sub DeleteRow(rowHandle As Integer)
            Dim i = IndexOf(rowHandle)
            If i < 0 Then Return
            Dim row = Source(i)
            Source.RemoveAt(i)
            _dirty = False
            RaiseEvent RowDeleted(Me, New RowDeletedEventArgs(rowHandle, row))
        End Sub

        Public Sub AddNewRow()
            If Source Is Nothing OrElse Not ValidateFocusedRow(Source.Position) Then Return
            Source.Position = Source.IndexOf(Source.AddNew())
            _dirty = True
        End Sub

        Public Property ActiveFilterString As String
            Get
                Return _filter
            End Get
            Set(value As String)
                _filter = If(value, "")
                If Source IsNot Nothing Then Source.Filter = If(_filter = "", Nothing, _filter)
            End Set
        End Property

        Public Overrides Property FocusedColumn As GridColumn
            Get
                Dim cell = GridControl?.Grid.CurrentCell
                Return If(cell Is Nothing, Nothing, TryCast(cell.OwningColumn.Tag, GridColumn))
            End Get
            Set(value As GridColumn)
                Dim g = GridControl?.Grid
                If g Is Nothing OrElse g.CurrentRow Is Nothing Then Return
                For Each dc As DataGridViewColumn In g.Columns
                    If dc.Tag Is value Then g.CurrentCell = g.CurrentRow.Cells(dc.Index)
                Next
            End Set
        End Property

        Public Function CalcHitInfo(pt As Point) As GridHitInfo
            Dim info As New GridHitInfo()
            If Source Is Nothing Then Return info
            Dim g = GridControl.Grid
            Dim hit = g.HitTest(pt.X - g.Left, pt.Y - g.Top)
            If hit.RowIndex >= 0 Then info.RowHandle = HandleOf(hit.RowIndex)
            If hit.ColumnIndex >= 0 Then info.Column = TryCast(g.Columns(hit.ColumnIndex).Tag, GridColumn)
            info.InColumnPanel = hit.Type = DataGridViewHitTestType.ColumnHeader
            Return info
        End Function

        Public Sub BestFitColumns()
            GridControl?.Grid.AutoResizeColumns()
        End Sub

        Public Overrides Sub RefreshData()
            Source?.ResetBindings(False)
        End Sub

        Public Sub UpdateTotalSummary()
            For Each c In Columns
                For Each item In c.Summary
                    item.SummaryValue = Summarize(item, If(item.FieldName = "", c.FieldName, item.FieldName))
                Next
            Next
            RequestFooter()
        End Sub

        Public Sub ExportToXlsx(filePath As String)
            Dim book As New DevExpress.Spreadsheet.Workbook()
            Dim sheet = book.Worksheets("Sheet1")
            Dim cols = Columns.Where(Function(c) c.Visible).OrderBy(Function(c) c.VisibleIndex).ToList()
            For i = 0 To cols.Count - 1
                Dim letter = If(i < 26, "", ChrW(64 + i \ 26).ToString()) & ChrW(65 + i Mod 26)
                sheet.Cells(letter & "1").SetValue(cols(i).GetCaption())
                For r = 0 To RowCount - 1
                    sheet.Cells(letter & (r + 2)).SetValue(GetRowCellValue(r, cols(i).FieldName))
                Next
            Next
            Using fs = IO.File.Create(filePath)
                book.SaveDocument(fs)
            End Using
        End Sub

        Public Sub ShowPrintPreview()
            Dim g = GridControl.Grid
            Dim bmp As New Bitmap(g.Width, g.Height)
            g.DrawToBitmap(bmp, New Rectangle(Point.Empty, g.Size))
            Dim doc As New System.Drawing.Printing.PrintDocument()
            AddHandler doc.PrintPage, Sub(s, e) e.Graphics.DrawImage(bmp, e.MarginBounds.Location)
            Using dlg As New PrintPreviewDialog() With {.Document = doc}
                dlg.ShowDialog()
            End Using
        End Sub

        Public Overrides Sub SaveLayoutToStream(stream As IO.Stream)
            Dim t = LayoutTable()
            For Each c In Columns
                t.Rows.Add(c.Name, c.FieldName, c.Caption, c.VisibleIndex, c.Width)
            Next
            t.WriteXml(stream, XmlWriteMode.WriteSchema)
        End Sub

        Public Overrides Sub RestoreLayoutFromStream(stream As IO.Stream)
            Dim t = LayoutTable()
            t.ReadXml(stream)
            For Each r As DataRow In t.Rows
                Dim c = If(CStr(r(0)) = "", Columns.ColumnByFieldName(CStr(r(1))), Columns.ColumnByName(CStr(r(0))))
                If c Is Nothing Then Continue For
                c.Caption = CStr(r(2))
                c.VisibleIndex = CInt(r(3))
                c.Width = CInt(r(4))
            Next
        End Sub

        Private Shared Function LayoutTable() As DataTable
            Dim t As New DataTable("Column")
            t.Columns.Add("Name")
            t.Columns.Add("FieldName")
            t.Columns.Add("Caption")
            t.Columns.Add("VisibleIndex", GetType(Integer))
            t.Columns.Add("Width", GetType(Integer))
            Return t
        End Function

        Public Overrides Sub EndInit()
            SyncColumns()
        End Sub

        Friend Function VisibleColumnCount() As Integer
            Return Columns.Where(Function(c) c.Visible).Count()
        End Function

        Friend Sub OnBound()
            AddAutoColumns()
            ActiveFilterString = _filter
            SyncColumns()
            OnPositionChanged()
        End Sub

        Friend Sub OnPositionChanged()
            Dim h = FocusedRowHandle
            If h = _lastFocused Then Return
            Dim prev = _lastFocused
            _lastFocused = h
            RaiseEvent FocusedRowChanged(Me, New FocusedRowChangedEventArgs(prev, h))
        End Sub

        Friend Sub RaiseDoubleClick(e As EventArgs)
            RaiseEvent DoubleClick(Me, e)
        End Sub

        Friend Sub OnGridCellBeginEdit(e As DataGridViewCellCancelEventArgs)
            Dim a As New CancelEventArgs()
            RaiseEvent ShowingEditor(Me, a)
            e.Cancel = a.Cancel
        End Sub

        Friend Sub OnGridMouseUp(e As MouseEventArgs)
            If e.Button <> MouseButtons.Right Then Return
            Dim g = GridControl.Grid
            Dim pt As New Point(e.X + g.Left, e.Y + g.Top)
            RaiseEvent PopupMenuShowing(Me, New PopupMenuShowingEventArgs(pt, CalcHitInfo(pt)))
        End Sub

        Friend Sub OnGridCellValueChanged(e As DataGridViewCellEventArgs)
            If _setting OrElse e.RowIndex < 0 OrElse e.ColumnIndex < 0 Then Return
            Dim g = GridControl.Grid
            _dirty = True
            RaiseEvent CellValueChanged(Me, New CellValueChangedEventArgs(HandleOf(e.RowIndex), TryCast(g.Columns(e.ColumnIndex).Tag, GridColumn), g(e.ColumnIndex, e.RowIndex).Value))
        End Sub

        Friend Sub OnGridRowLeave(e As DataGridViewCellEventArgs)
            Dim item = GetRow(HandleOf(e.RowIndex))
            If ValidateFocusedRow(e.RowIndex) Then Return
            _reverting = True
            GridControl.BeginInvoke(New MethodInvoker(Sub()
                                                          Source.Position = Source.IndexOf(item)
                                                          _reverting = False
                                                      End Sub))
        End Sub

        Friend Sub OnGridKeyDown(e As KeyEventArgs)
            If GridControl.Grid.ReadOnly OrElse OptionsView.NewItemRowPosition = NewItemRowPosition.None Then Return
            If e.KeyCode = Keys.Insert OrElse (e.KeyCode = Keys.Down AndAlso Source.Position = Source.Count - 1) Then
                AddNewRow()
                e.Handled = True
            End If
        End Sub

        Private Function ValidateFocusedRow(index As Integer) As Boolean
            If Not _dirty OrElse _reverting Then Return True
            Dim h = HandleOf(index)
            Dim args As New ValidateRowEventArgs(h, GetRow(h))
            RaiseEvent ValidateRow(Me, args)
            If Not args.Valid Then
                MessageBox.Show(args.ErrorText, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            _dirty = False
            RaiseEvent RowUpdated(Me, New RowObjectEventArgs(h, args.Row))
            Return True
        End Function

        ''' <summary>A view with no columns gets one per field of its data source as soon as it is bound, as the control does.</summary>
        Private Sub AddAutoColumns()
            If Columns.Count > 0 OrElse GridControl.DataSource Is Nothing Then Return
            For Each p As PropertyDescriptor In GridControl.Source.GetItemProperties(Nothing)
                Columns.AddVisible(p.Name, "")
            Next
        End Sub

        Friend Sub SyncColumns()
            Dim gc = GridControl
            If _syncPending OrElse gc Is Nothing OrElse gc.MainView IsNot Me OrElse Not gc.IsHandleCreated Then Return
            _syncPending = True
            gc.BeginInvoke(New MethodInvoker(AddressOf DoSync))
        End Sub

        Private Sub DoSync()
            Dim gc = GridControl
            If gc Is Nothing OrElse gc.MainView IsNot Me Then Return
            Dim g = gc.Grid
            Dim props = gc.Source.GetItemProperties(Nothing)
            AddAutoColumns()
            g.ReadOnly = False
            g.Columns.Clear()
            For Each c In Columns.Where(Function(x) x.Visible).OrderBy(Function(x) x.VisibleIndex)
                Dim p = props.Find(c.FieldName, True)
                Dim t = If(p Is Nothing, GetType(String), p.PropertyType)
                Dim dc As DataGridViewColumn = New DataGridViewTextBoxColumn()
                If t Is GetType(Boolean) Then dc = New DataGridViewCheckBoxColumn()
                If t Is GetType(Byte()) OrElse GetType(Image).IsAssignableFrom(t) Then dc = New DataGridViewImageColumn()
                dc.DataPropertyName = If(p Is Nothing, "", p.Name)
                dc.HeaderText = c.GetCaption()
                dc.Width = c.Width
                dc.Tag = c
                dc.DefaultCellStyle.Format = c.DisplayFormat.FormatString.Replace("{0:", "").Replace("}", "")
                g.Columns.Add(dc)
                If Not c.OptionsColumn.AllowEdit OrElse c.OptionsColumn.ReadOnly Then dc.ReadOnly = True
            Next
            g.ReadOnly = Not OptionsBehavior.Editable OrElse OptionsBehavior.ReadOnly
            g.MultiSelect = OptionsSelection.MultiSelect
            g.RowHeadersVisible = OptionsView.ShowIndicator
            g.AutoSizeColumnsMode = If(OptionsView.ColumnAutoWidth, DataGridViewAutoSizeColumnsMode.Fill, DataGridViewAutoSizeColumnsMode.None)
            If RowHeight > 0 Then g.RowTemplate.Height = RowHeight
            If ColumnPanelRowHeight > 0 Then g.ColumnHeadersHeight = ColumnPanelRowHeight
            gc.CaptionLabel.Text = ViewCaption
            gc.CaptionLabel.Visible = OptionsView.ShowViewCaption
            If ViewCaptionHeight > 0 Then gc.CaptionLabel.Height = ViewCaptionHeight
            _syncPending = False
            UpdateFooter()
        End Sub

        Friend Sub RequestFooter()
            Dim gc = GridControl
            If _footerPending OrElse Not OptionsView.ShowFooter OrElse gc Is Nothing OrElse Not gc.IsHandleCreated Then Return
            _footerPending = True
            gc.BeginInvoke(New MethodInvoker(AddressOf UpdateFooter))
        End Sub

        Private Sub UpdateFooter()
            _footerPending = False
            Dim parts As New List(Of String)
            For Each c In Columns.Where(Function(x) OptionsView.ShowFooter AndAlso x.Visible)
                For Each item In c.Summary
                    Dim fmt = If(item.DisplayFormat, "")
                    Dim v = Summarize(item, If(item.FieldName = "", c.FieldName, item.FieldName))
                    item.SummaryValue = v
                    parts.Add(c.GetCaption() & ": " & If(fmt.Contains("{"), String.Format(fmt, v), String.Format("{0:" & fmt & "}", v)))
                Next
            Next
            GridControl.FooterLabel.Text = String.Join("    ", parts)
            GridControl.FooterLabel.Visible = parts.Count > 0
        End Sub

        Private Function Summarize(item As GridSummaryItem, fieldName As String) As Object
            Dim vals = Enumerable.Range(0, RowCount).Select(Function(i) GetRowCellValue(i, fieldName)).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)).ToList()
            Select Case item.SummaryType
                Case SummaryItemType.Count
                    Return RowCount
                Case SummaryItemType.Sum
                    Return vals.Sum(Function(v) CDec(v))
                Case SummaryItemType.Average
                    Return If(vals.Count = 0, Nothing, CObj(vals.Average(Function(v) CDec(v))))
                Case SummaryItemType.Min
                    Return If(vals.Count = 0, Nothing, vals.Min())
                Case SummaryItemType.Max
                    Return If(vals.Count = 0, Nothing, vals.Max())
                Case SummaryItemType.Custom
                    Dim e As New CustomSummaryEventArgs() With {.Item = item, .SummaryProcess = CustomSummaryProcess.Start}
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    e.SummaryProcess = CustomSummaryProcess.Calculate
                    For i = 0 To RowCount - 1
                        e.RowHandle = i
                        e.FieldValue = GetRowCellValue(i, fieldName)
                        RaiseEvent CustomSummaryCalculate(Me, e)
                    Next
                    e.SummaryProcess = CustomSummaryProcess.Finalize
                    RaiseEvent CustomSummaryCalculate(Me, e)
                    Return e.TotalValue
            End Select
            Return Nothing
        End Function
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Class ViewFilter
        Private ReadOnly _view As Grid.GridView

        Friend Sub New(view As Grid.GridView)
            _view = view
        End Sub

        Public Sub Clear()
            _view.ActiveFilterString = ""
        End Sub
    End Class
End Namespace
