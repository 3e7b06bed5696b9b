' Stands in for DevExpress.XtraBars.BarItemLink (DevExpress): one place where an item is shown.
Namespace DevExpress.XtraBars
    Public Class BarItemLink
        Friend Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean

        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
    End Class
End Namespace
