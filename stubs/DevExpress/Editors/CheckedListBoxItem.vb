' Stands in for DevExpress: DevExpress.XtraEditors.Controls.CheckedListBoxItem and its collection.
Namespace DevExpress.XtraEditors.Controls
    Public Class CheckedListBoxItem
        Private _state As CheckState
        Friend Owner As CheckedListBoxItemCollection
        Public Sub New()
        End Sub
        Public Sub New(value As Object)
            Me.Value = value
        End Sub
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub
        Public Sub New(value As Object, description As String, checkState As CheckState)
            Me.New(value, description)
            _state = checkState
        End Sub
        Public Property Value As Object
        Public Property Description As String
        Public Property Enabled As Boolean = True
        Public Property Tag As Object
        Public Property CheckState As CheckState
            Get
                Return _state
            End Get
            Set(value As CheckState)
                _state = value
                If Owner IsNot Nothing Then Owner.ShowState(Me)
            End Set
        End Property
        Public Overrides Function ToString() As String
            If Description IsNot Nothing Then Return Description
            Return Convert.ToString(Value)
        End Function
    End Class
    Public Class CheckedListBoxItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of CheckedListBoxItem)
        Friend Target As CheckedListBox
        Public Overloads Function Add(value As Object) As Integer
            Dim item = TryCast(value, CheckedListBoxItem)
            If item Is Nothing Then item = New CheckedListBoxItem(value)
            MyBase.Add(item)
            Return Count - 1
        End Function
        Public Overloads Function Add(item As CheckedListBoxItem) As Integer
            MyBase.Add(item)
            Return Count - 1
        End Function
        Public Sub AddRange(items As CheckedListBoxItem())
            For Each i In items
                MyBase.Add(i)
            Next
        End Sub
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        Friend Sub ShowState(item As CheckedListBoxItem)
            Dim i = IndexOf(item)
            If Target IsNot Nothing AndAlso i >= 0 Then Target.SetItemCheckState(i, item.CheckState)
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As CheckedListBoxItem)
            MyBase.InsertItem(index, item)
            item.Owner = Me
            If Target IsNot Nothing Then Target.Items.Insert(index, item) : ShowState(item)
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If Target IsNot Nothing Then Target.Items.RemoveAt(index)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            If Target IsNot Nothing Then Target.Items.Clear()
        End Sub
    End Class
End Namespace
