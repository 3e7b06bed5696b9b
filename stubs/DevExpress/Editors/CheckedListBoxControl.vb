' Stands in for DevExpress: DevExpress.XtraEditors.CheckedListBoxControl, a CheckedListBox of CheckedListBoxItem.
Imports DevExpress.XtraEditors.Controls
Namespace DevExpress.XtraEditors
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize
        Private ReadOnly _items As New CheckedListBoxItemCollection()
        Private _mode As CheckMode = CheckMode.Multiple
        Public Sub New()
            _items.Target = Me
            CheckOnClick = True
        End Sub
        Public Shadows ReadOnly Property Items As CheckedListBoxItemCollection
            Get
                Return _items
            End Get
        End Property
        Public Property CheckMode As CheckMode
            Get
                Return _mode
            End Get
            Set(value As CheckMode)
                _mode = value
            End Set
        End Property
        Protected Overrides Sub OnItemCheck(e As ItemCheckEventArgs)
            MyBase.OnItemCheck(e)
            If _mode = CheckMode.Single AndAlso e.NewValue = CheckState.Checked Then
                For i = 0 To MyBase.Items.Count - 1
                    If i <> e.Index AndAlso GetItemChecked(i) Then SetItemChecked(i, False)
                Next
            End If
            If e.Index < _items.Count Then
                _items(e.Index).Owner = Nothing
                _items(e.Index).CheckState = e.NewValue
                _items(e.Index).Owner = _items
            End If
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
