' Stands in for DevExpress: DevExpress.XtraEditors.Controls.ComboBoxItemCollection, mirrored into the owner ComboBox.
Namespace DevExpress.XtraEditors.Controls
    Public Class ComboBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of Object)
        Friend Target As IList
        Public Overloads Function Add(item As Object) As Integer
            MyBase.Add(item)
            Return Count - 1
        End Function
        Public Sub AddRange(items As Object())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Object)
            MyBase.InsertItem(index, item)
            If Target IsNot Nothing Then Target.Insert(index, item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Target IsNot Nothing Then Target.RemoveAt(index)
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As Object)
            MyBase.SetItem(index, item)
            If Target IsNot Nothing Then Target(index) = item
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Target IsNot Nothing Then Target.Clear()
        End Sub
    End Class
End Namespace
