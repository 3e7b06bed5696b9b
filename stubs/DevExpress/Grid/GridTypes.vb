' Stands in for DevExpress.XtraGrid: the small enums, event data and hit info of the grid views.
Namespace DevExpress.XtraGrid.Columns
    Public Enum FixedStyle
        None
        Left
        Right
    End Enum
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
    Public Enum ScrollVisibility
        Never
        Always
        Auto
    End Enum

    Public Enum ShowFilterPanelMode
        [Default]
        ShowAlways
        Never
    End Enum

    Public Class RowObjectEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object
    End Class

    Public Class ValidateRowEventArgs
        Inherits RowObjectEventArgs
        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle, row)
        End Sub
        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs
        Public Sub New(rowHandle As Integer, column As Columns.GridColumn, value As Object)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.Value = value
        End Sub
        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As Columns.GridColumn
        Public ReadOnly Property Value As Object
    End Class

    Public Class FocusedRowChangedEventArgs
        Inherits EventArgs
        Public Sub New(prevFocusedRowHandle As Integer, focusedRowHandle As Integer)
            Me.PrevFocusedRowHandle = prevFocusedRowHandle
            Me.FocusedRowHandle = focusedRowHandle
        End Sub
        Public ReadOnly Property PrevFocusedRowHandle As Integer
        Public ReadOnly Property FocusedRowHandle As Integer
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
    Public Enum DrawFocusRectStyle
        None
        CellFocus
        RowFocus
        RowFullFocus
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum GridMultiSelectMode
        RowSelect
        CellSelect
        CheckBoxRowSelect
    End Enum

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs
        Public Sub New(point As Point, hitInfo As ViewInfo.GridHitInfo)
            Me.Point = point
            Me.HitInfo = hitInfo
        End Sub
        Public ReadOnly Property Point As Point
        Public ReadOnly Property HitInfo As ViewInfo.GridHitInfo
        Public Property Allow As Boolean = True
    End Class

    Public Class CellMergeEventArgs
        Inherits EventArgs
        Public Property RowHandle1 As Integer
        Public Property RowHandle2 As Integer
        Public Property Column As Columns.GridColumn
        Public Property Merge As Boolean
        Public Property Handled As Boolean
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    Public Class GridHitInfo
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As Columns.GridColumn
        Public Property InColumnPanel As Boolean
        Public ReadOnly Property InRow As Boolean
            Get
                Return RowHandle <> GridControl.InvalidRowHandle
            End Get
        End Property
        Public ReadOnly Property InRowCell As Boolean
            Get
                Return InRow AndAlso Column IsNot Nothing
            End Get
        End Property
    End Class
End Namespace
