' Stands in for DevExpress.XtraBars.BarItems (DevExpress): the items a BarManager owns.
Namespace DevExpress.XtraBars
    Public Class BarItems
        Inherits BarCollection(Of BarItem)

        Private ReadOnly _manager As BarManager

        Friend Sub New(manager As BarManager)
            _manager = manager
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            MyBase.InsertItem(index, item)
            If _manager IsNot Nothing Then item.Manager = _manager
        End Sub
    End Class
End Namespace
