' Stands in for DevExpress.XtraGrid.GridControl: shows the rows of its DataSource in a hosted DataGridView through its MainView.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid
    Public Class GridControl
        Inherits UserControl
        Implements ISupportInitialize
        Public Const NewItemRowHandle As Integer = -2147483647
        Public Const InvalidRowHandle As Integer = -2147483648
        Friend ReadOnly Grid As New DataGridView()
        Friend ReadOnly Source As New BindingSource()
        Friend ReadOnly CaptionLabel As New Label()
        Friend ReadOnly FooterLabel As New Label()
        Private _mainView As BaseView
        Private _dataSource As Object
        Private _dataMember As String = ""
        Public ReadOnly Property ViewCollection As New Repository.ViewRepositoryCollection()
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection()
        Public ReadOnly Property LevelTree As New GridLevelNode()
        Public Property UseEmbeddedNavigator As Boolean

        Public Sub New()
            Grid.Dock = DockStyle.Fill
            Grid.AutoGenerateColumns = False
            Grid.AllowUserToAddRows = False
            Grid.AllowUserToDeleteRows = False
            Grid.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            Grid.DataSource = Source
            CaptionLabel.Dock = DockStyle.Top
            CaptionLabel.TextAlign = ContentAlignment.MiddleCenter
            CaptionLabel.Visible = False
            FooterLabel.Dock = DockStyle.Bottom
            FooterLabel.Visible = False
            Controls.Add(Grid)
            Controls.Add(CaptionLabel)
            Controls.Add(FooterLabel)
            AddHandler Grid.DataError, Sub(s, e) e.ThrowException = False
            AddHandler Grid.Click, Sub(s, e) OnClick(e)
            AddHandler Grid.DoubleClick, Sub(s, e) View?.RaiseDoubleClick(e)
            AddHandler Grid.MouseUp, Sub(s, e) View?.OnGridMouseUp(e)
            AddHandler Grid.CellValueChanged, Sub(s, e) View?.OnGridCellValueChanged(e)
            AddHandler Grid.RowLeave, Sub(s, e) View?.OnGridRowLeave(e)
            AddHandler Grid.KeyDown, Sub(s, e) View?.OnGridKeyDown(e)
            AddHandler Grid.CellBeginEdit, Sub(s, e) View?.OnGridCellBeginEdit(e)
            AddHandler Source.PositionChanged, Sub(s, e) View?.OnPositionChanged()
            AddHandler Source.ListChanged, Sub(s, e) View?.RequestFooter()
        End Sub

        Private ReadOnly Property View As GridView
            Get
                Return TryCast(_mainView, GridView)
            End Get
        End Property

        Public Property MainView As BaseView
            Get
                Return _mainView
            End Get
            Set(value As BaseView)
                _mainView = value
                If value IsNot Nothing Then value.GridControl = Me
                Bind()
            End Set
        End Property

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                Bind()
            End Set
        End Property

        Public Property DataMember As String
            Get
                Return _dataMember
            End Get
            Set(value As String)
                _dataMember = If(value, "")
                Bind()
            End Set
        End Property

        Private Sub Bind()
            Dim list As Object = _dataSource
            If TypeOf list Is DataSet AndAlso CType(list, DataSet).Tables.Count > 0 Then list = If(_dataMember = "", CType(list, DataSet).Tables(0), CType(list, DataSet).Tables(_dataMember))
            If Source.DataSource IsNot list Then Source.DataSource = list
            View?.OnBound()
        End Sub

        Public ReadOnly Property Views As Repository.ViewRepositoryCollection
            Get
                Dim list As New Repository.ViewRepositoryCollection()
                If _mainView IsNot Nothing Then list.Add(_mainView)
                For Each v In ViewCollection
                    If v IsNot _mainView Then list.Add(v)
                Next
                Return list
            End Get
        End Property

        Public Sub ForceInitialize()
            Bind()
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            View?.SyncColumns()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Bind()
        End Sub
    End Class

    Public Class GridLevelNode
        Public Property LevelTemplate As BaseView
        Public Property RelationName As String = ""
        Public ReadOnly Property Nodes As New GridLevelNodeCollection()
    End Class

    Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)
        Public Overloads Function Add(relationName As String, template As BaseView) As GridLevelNode
            Dim n As New GridLevelNode() With {.RelationName = relationName, .LevelTemplate = template}
            Add(n)
            Return n
        End Function
        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Repository
    Public Class ViewRepositoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)
        Public Sub AddRange(views As BaseView())
            For Each v In views
                Add(v)
            Next
        End Sub
    End Class
End Namespace
