' Stands in for DevExpress.XtraBars.BarListItem (DevExpress): its Strings are shown as a sub-menu.
Namespace DevExpress.XtraBars
    Public Class BarListItem
        Inherits BarItem

        Public Event ListItemClick As ListItemClickEventHandler

        Public ReadOnly Property Strings As New Strings
        Public Property DataIndex As Integer = -1

        Friend Sub ClickString(index As Integer)
            DataIndex = index
            RaiseEvent ListItemClick(Me, New ListItemClickEventArgs(Me, index))
        End Sub
    End Class
End Namespace
