' Stands in for DevExpress.XtraGrid.Columns.GridColumn: maps a FieldName of the source to a shown column.
Imports DevExpress.Utils

Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumn
        Inherits Component
        Private _fieldName As String = ""
        Private _caption As String = ""
        Private _visible As Boolean
        Private _visibleIndex As Integer = -1
        Private _width As Integer = 75
        Public Property Name As String = ""
        Public Property Tag As Object
        Public Property View As Views.Grid.GridView
        Public ReadOnly Property OptionsColumn As New OptionsColumn()
        Public ReadOnly Property AppearanceCell As New AppearanceObject()
        Public ReadOnly Property AppearanceHeader As New AppearanceObject()
        Public ReadOnly Property DisplayFormat As New FormatInfo()
        Public ReadOnly Property Summary As New GridSummaryItemCollection()
        Public Property ColumnEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property UnboundType As DevExpress.Data.UnboundColumnType
        Public Property UnboundExpression As String = ""
        Public Property Fixed As FixedStyle

        Public Property FieldName As String
            Get
                Return _fieldName
            End Get
            Set(value As String)
                _fieldName = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                Changed()
            End Set
        End Property

        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                If value AndAlso _visibleIndex < 0 Then _visibleIndex = If(View Is Nothing, 0, View.VisibleColumnCount())
                If Not value Then _visibleIndex = -1
                Changed()
            End Set
        End Property

        Public Property VisibleIndex As Integer
            Get
                Return _visibleIndex
            End Get
            Set(value As Integer)
                _visibleIndex = value
                _visible = value >= 0
                Changed()
            End Set
        End Property

        Public Property Width As Integer
            Get
                Return _width
            End Get
            Set(value As Integer)
                _width = value
                Changed()
            End Set
        End Property

        Public ReadOnly Property SummaryItem As GridColumnSummaryItem
            Get
                If Summary.Count = 0 Then Summary.Add(New GridColumnSummaryItem())
                Return TryCast(Summary(0), GridColumnSummaryItem)
            End Get
        End Property

        Public Function GetCaption() As String
            Return If(_caption <> "", _caption, _fieldName)
        End Function

        Private Sub Changed()
            If View IsNot Nothing Then View.SyncColumns()
        End Sub
    End Class

    Public Class GridColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumn)
        Private ReadOnly _view As Views.Grid.GridView

        Public Sub New(view As Views.Grid.GridView)
            _view = view
        End Sub

        Default Public Overloads ReadOnly Property Item(fieldName As String) As GridColumn
            Get
                Return ColumnByFieldName(fieldName)
            End Get
        End Property

        Public Function ColumnByFieldName(fieldName As String) As GridColumn
            For Each c In Me
                If String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public Function ColumnByName(name As String) As GridColumn
            For Each c In Me
                If c.Name = name Then Return c
            Next
            Return Nothing
        End Function

        Public Sub AddRange(columns As GridColumn())
            For Each c In columns
                Add(c)
            Next
        End Sub

        Public Function AddField(fieldName As String) As GridColumn
            Dim c As New GridColumn() With {.FieldName = fieldName}
            Add(c)
            Return c
        End Function

        Public Function AddVisible(fieldName As String, caption As String) As GridColumn
            Dim c = AddField(fieldName)
            c.Caption = caption
            c.Visible = True
            Return c
        End Function

        Protected Overrides Sub InsertItem(index As Integer, item As GridColumn)
            MyBase.InsertItem(index, item)
            item.View = _view
            _view.SyncColumns()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Me(index).View = Nothing
            MyBase.RemoveItem(index)
            _view.SyncColumns()
        End Sub

        Protected Overrides Sub ClearItems()
            For Each c In Me
                c.View = Nothing
            Next
            MyBase.ClearItems()
            _view.SyncColumns()
        End Sub
    End Class
End Namespace
