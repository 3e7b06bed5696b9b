' Stands in for DevExpress (the collections of DevExpress.XtraBars): a list that reports its changes.
Imports System.Collections.ObjectModel

Namespace DevExpress.XtraBars
    Public Class BarCollection(Of T)
        Inherits Collection(Of T)

        Public Event Changed As EventHandler

        Public Sub AddRange(items As T())
            For Each i As T In items
                Add(i)
            Next
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            If Contains(item) Then Return
            MyBase.InsertItem(index, item)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class
End Namespace
