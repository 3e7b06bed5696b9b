' Stands in for DevExpress.XtraBars.ListItemClickEventArgs and ListItemClickEventHandler (DevExpress).
Namespace DevExpress.XtraBars
    Public Delegate Sub ListItemClickEventHandler(sender As Object, e As ListItemClickEventArgs)

    Public Class ListItemClickEventArgs
        Inherits EventArgs

        Public Sub New(item As BarListItem, index As Integer)
            Me.Item = item
            Me.Index = index
        End Sub

        Public ReadOnly Property Item As BarListItem
        Public ReadOnly Property Index As Integer
    End Class
End Namespace
