' Stands in for DevExpress.XtraVerticalGrid.Rows: the rows of a vertical grid and their properties.
Namespace DevExpress.XtraVerticalGrid.Rows
    Public Class BaseRow
        Inherits Component
        Friend Owner As VGridRows

        Public Sub New()
            ChildRows = New VGridRows(Nothing, Me)
            Properties = New RowProperties(Me)
        End Sub

        Public ReadOnly Property ChildRows As VGridRows
        Public ReadOnly Property Properties As RowProperties
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Property Enabled As Boolean = True
        Public Property Height As Integer = -1
        Public Property Tag As Object
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()

        Public ReadOnly Property ParentRow As BaseRow
            Get
                Return Owner?.Parent
            End Get
        End Property

        Public ReadOnly Property HasChildren As Boolean
            Get
                Return ChildRows.Count > 0
            End Get
        End Property

        Friend ReadOnly Property Grid As VGridControl
            Get
                Return Owner?.Grid
            End Get
        End Property
    End Class

    Public Class EditorRow
        Inherits BaseRow
    End Class

    Public Class CategoryRow
        Inherits BaseRow
    End Class

    Public Class RowProperties
        Private ReadOnly _row As BaseRow
        Private _value As Object

        Public Sub New(row As BaseRow)
            _row = row
        End Sub

        Public Property Caption As String = ""
        Public Property FieldName As String = ""
        Public Property RowEdit As DevExpress.XtraEditors.Repository.RepositoryItem
        Public Property AllowEdit As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property UnboundType As DevExpress.Data.UnboundColumnType

        Public Property Value As Object
            Get
                Dim g = _row?.Grid
                Return If(g?.FindField(FieldName) Is Nothing, _value, g.ReadValue(FieldName))
            End Get
            Set(value As Object)
                Dim g = _row?.Grid
                If g?.FindField(FieldName) Is Nothing Then _value = value Else g.WriteValue(FieldName, value)
                g?.RequestRebuild()
            End Set
        End Property
    End Class

    Public Class MultiEditorRowProperties
        Inherits RowProperties
        Public Sub New()
            MyBase.New(Nothing)
        End Sub
        Public Property Width As Integer
    End Class
End Namespace
