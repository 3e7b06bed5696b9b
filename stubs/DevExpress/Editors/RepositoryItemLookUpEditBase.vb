' Stands in for DevExpress: DevExpress.XtraEditors.Repository.RepositoryItemLookUpEditBase and its kinds (LookUp, GridLookUp, SearchLookUp).
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemButtonEdit
        Private _source As Object
        Private _display As String = ""
        Private _valueMember As String = ""
        Public Property DataSource As Object
            Get
                Return _source
            End Get
            Set(value As Object)
                _source = value
                Bind()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _display
            End Get
            Set(value As String)
                _display = value
                Bind()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = value
                Bind()
            End Set
        End Property
        Private Sub Bind()
            If TypeOf OwnerEdit Is LookUpEditBase Then DirectCast(OwnerEdit, LookUpEditBase).Bind()
        End Sub
        Public Overrides Function GetDisplayText(editValue As Object) As String
            Dim list = TryCast(ListBindingHelper.GetList(_source), IList)
            If list IsNot Nothing AndAlso _valueMember <> "" Then
                Dim props = ListBindingHelper.GetListItemProperties(_source)
                Dim vp = props.Find(_valueMember, True)
                Dim dp = props.Find(If(_display <> "", _display, _valueMember), True)
                If vp IsNot Nothing AndAlso dp IsNot Nothing Then
                    For Each row In list
                        If editValue IsNot Nothing AndAlso Convert.ToString(vp.GetValue(row)) = Convert.ToString(editValue) Then Return Convert.ToString(dp.GetValue(row))
                    Next
                End If
            End If
            If editValue Is Nothing OrElse TypeOf editValue Is DBNull Then Return NullText
            Return MyBase.GetDisplayText(editValue)
        End Function
    End Class
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
    End Class
    Public Class RepositoryItemGridLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public Property View As DevExpress.XtraGrid.Views.Grid.GridView
    End Class
    Public Class RepositoryItemSearchLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public Property PopupView As DevExpress.XtraGrid.Views.Grid.GridView
        Public Property View As DevExpress.XtraGrid.Views.Grid.GridView
            Get
                Return PopupView
            End Get
            Set(value As DevExpress.XtraGrid.Views.Grid.GridView)
                PopupView = value
            End Set
        End Property
    End Class
End Namespace
