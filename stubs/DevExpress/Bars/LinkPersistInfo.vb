' Stands in for DevExpress.XtraBars.LinkPersistInfo (DevExpress): a link as the designer writes it.
Namespace DevExpress.XtraBars
    Public Class LinkPersistInfo
        Public Sub New(item As BarItem)
            Me.New(item, False)
        End Sub

        Public Sub New(item As BarItem, beginGroup As Boolean)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub

        Public Property Item As BarItem
        Public Property BeginGroup As Boolean
    End Class
End Namespace
