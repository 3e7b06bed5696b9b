' Stands in for DevExpress: DevExpress.XtraEditors.Controls.RadioGroupItem and its collection.
Namespace DevExpress.XtraEditors.Controls
    Public Class RadioGroupItem
        Public Sub New()
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Property Value As Object
        Public Property Description As String = ""
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
    End Class
    Public Class RadioGroupItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RadioGroupItem)
        Friend Event Changed As EventHandler
        Public Sub AddRange(items As RadioGroupItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Function IndexOfValue(value As Object) As Integer
            For i = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) OrElse (value IsNot Nothing AndAlso Convert.ToString(Me(i).Value) = Convert.ToString(value)) Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub InsertItem(index As Integer, item As RadioGroupItem)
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
